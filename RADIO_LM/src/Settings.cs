/*
 * Holds three per-user settings that are kept through the .NET application settings system and
 * reached through the shared Default instance. Each property reads or writes the settings
 * dictionary under its own name and converts the stored object with the Visual Basic conversion
 * helpers. Changes stay in memory until they are saved through the base class.
 */
using System.Configuration;

using System.Diagnostics;

using System.Runtime.CompilerServices;

using Microsoft.VisualBasic.CompilerServices;

namespace RADIO_LM
{
    [global::System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")]
    internal sealed class Settings : global::System.Configuration.ApplicationSettingsBase
    {

        /// <summary>
        /// SettingsBase.Synchronized wraps this single shared instance so that several threads can
        /// use it.
        /// </summary>
        private static Settings defaultInstance = (Settings)global::System.Configuration.SettingsBase.Synchronized(new Settings());

        [global::System.Diagnostics.DebuggerNonUserCode()]
        public Settings()
        {
        }

        public static Settings Default
        {
            get
            {
                return defaultInstance;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Configuration.UserScopedSetting()]
        public bool FavoritesShowing
        {
            get
            {
                // Unlike LastViewedURL, this setting declares no DefaultSettingValue, so the
                // stored value may be null, and ToBoolean turns null into false.
                return Conversions.ToBoolean(this["FavoritesShowing"]);
            }
            set
            {
                this["FavoritesShowing"] = value;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Configuration.UserScopedSetting()]
        public bool OptionsShowing
        {
            get
            {
                return Conversions.ToBoolean(this["OptionsShowing"]);
            }
            set
            {
                this["OptionsShowing"] = value;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Configuration.UserScopedSetting(), global::System.Configuration.DefaultSettingValue("")]
        public string LastViewedURL
        {
            get
            {
                return Conversions.ToString(this["LastViewedURL"]);
            }
            set
            {
                this["LastViewedURL"] = value;
            }
        }
    }
}
