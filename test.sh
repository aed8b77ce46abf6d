#!/usr/bin/env bash
# Builds every project of RadioLM.sln and runs each part's xunit tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build RadioLM.sln -c Release -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
passed=0 failed=0
for dll in */tests/bin/Release/net48/*.Tests.dll; do
  log=$(mktemp)
  xvfb-run -a mono "$runner" "$dll" -parallel none -noappdomain | tee "$log" || true
  # The runner can exit 0 after a fatal load error, so its summary line decides.
  read -r total bad < <(awk '/Total:/ {gsub(",", ""); print $3, $5 + $7}' "$log")
  if [ -z "${total:-}" ] || [ "$total" -eq 0 ]; then echo "no tests ran in $dll"; failed=$((failed + 1)); continue; fi
  passed=$((passed + total - bad)); failed=$((failed + bad))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
