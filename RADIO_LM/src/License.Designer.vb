Namespace RADIO_LM
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class License
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(License))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 327)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(263, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Pročitao sam licencu i prihvatam uslove korišćenja"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(455, 323)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "OK"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"KORISNIČKI UGOVOR:", "Po instaliranju ovog programa prihvatate uslove programa u UGOVOR O LICENCI ispod.", "Molimo da pažljivo pročitate KORISNIČKI ugovor.Dozvola za upotrebu ovog programa", "uslovljava vas da prihvatate uslove KORISNIČKOG UGOVORA:", "Da bi ste prihvatili uslove kliknite:""Pročitao sam licencu i prihvatam uslove kor" & _
                    "išćenja"".", "Prihvatanjem obavezuje VAS I (ako je to primenjivo) vaši zaposleni moraju isto prihva" & _
                    "-", "titi uslove ovog UGOVORA.", "Klikom na ""Prihvatam..."", znači da ste pažljivo pročitali sve uslove ovog UGOVORA.", "Ako nećete da prihvatite uslove kliknite:""Pročitao sam licencu i odbijam uslove ko" & _
                    "rišćenja"".", "Ako ne prihvatite ove uslove da je PREUZIMANJE i TRANSAKCIJA biti prekinuta.", "USLOVI KORISNIČKOG UGOVORA:", "A. Ovaj program je u vlasništvu ""VALNORO KOMPANIJE™"" i zabranjeno je modilifikovanje ", "ovog programa", "B.Želite koristiti ovaj program", "C.""VALNORO Kompanija LABS"" daje vam neprenosivu neekskluzivnu licencu za ", "korišćenje programa i uslovima ovog ugovora", "ODREDBE LICENCE:", "1.Licenca", "1.1 Sa obzirom na isplate koje su važeće naknade označen sa ""VALNORO KOMPANIJA™""", "sa WEB STRANICE (osim ako je softver je besplatan koji će biti naveden) u pogledu " & _
                    "programa", "„VALNORO KOMPANIJE™"" garantuje vam ne-ekskluzivnu i neprenosivu licencu za:", "(A)" & Global.Microsoft.VisualBasic.ChrW(9) & "Instalirati i koristiti ovaj program i Dokumentaciju za svoj osobni ili inter" & _
                    "ne poslovne ", "svrhe podloženima uslovima ove Licence;", "(B)Čine jednu kopiju softvera i dokumentaciju samo za backup", "    i", "(C)koristiti program i dokumentaciju strogo u skladu sa odredbama ove Licence i b" & _
                    "ilo ", "dokumentacije koju „VALNORO KOMPANIJA™"" za tu svrhu!!!", "„VALNORO KOMPANIJA™"" zadržava sva prava koja nisu izričito odobrena da vam u", "ovoj licenci.", "1.2 Licenciran program može koristi jedna osoba, zavisno na jednom ili ", "više računara. Samo vi možete koristiti ovu kopiju program. Da bi neko ", "drugi mogao da koristi kopiju ovog softvera mora dobiti svoju vlastitu ", "individualnu i posebnu licencu za ovaj program.", "1.3 Vi bi ste trebali poduzeti", "(A) Da nadgledate i kontrolišete korišćenje programa u skladu sa", "uslovima ovog UGOVORA;", "(B)" & Global.Microsoft.VisualBasic.ChrW(9) & "Kako bi se osiguralo da je (ako je primenjivo) kod zaposlenih,", "Proizvođača i drugih agenata koji imaju ovlašćen pristup", "Programu da su upoznati sa uslovima ovog UGOVORA, i", "Pridržavaju se ovog UGOVORA;", "(C)Da program bude dostupan u bilo kojem obliku i na", "Bilo koji način, osim onog što je dozvoljeno u ovom UGOVORU", "(D)Kako bi se osiguralo da bilo koja dozvoljena kopija programa", "I dokumentacija dođe obaveštenje do „VALNORO KOMPANIJA™"" ", "Vlasništvo nad autorskim pravima", "2.Naknadna licenca:", "2.1 Licenca i naknada (ako ih ima) su bez poreza, dužnosti i naknade izrečene ", "   ili naplaćuju u Australiji u vezi sa nabavkom i instalacijom ovog programa. ", "   Bez ograničavanja gore navedenog, te će biti odgovoran za bilo kakve naknadne ", "   poreze, carine ili takse u vezi sa programom.", "   3.Taksa", "   3.1 Svi iznosi plaćanja ili drugih razmatranja koje u pogledu zaliha. ", " ove Licence su bez PDV-a (ako ih ima). Gdje je napajanje je oporezivu isporuku, ", " sve iznose plaćanja ili drugih razmatranja koje mora povećati  iznos za PDV-a pla" & _
                    "ća", " u odnosu na ponude.", "3.2  Svi GST moraju biti plaćeni u to vreme bilo isplate na koje se odnosi plaćanje ", "(pod uslovom porez fakture za napajanje). Gdje nije Referable na stvarnu isplatu ", "bilo PDV plaćanja, onda se mora platiti u roku od deset (10) dana od poreza fakture ", "izdaju stranka čineći ponude.", "4.Modifikacija programa", "4.1 Ne smete menjati Softver ili se spojiti sve ili bilo koji dio softvera s bilo kojim" & _
                    " ", "drugim programom bez „L M KOMPANIJA™"" pismene dozvole. ", "Ako je softver izmenjen:", "(A)" & Global.Microsoft.VisualBasic.ChrW(9) & "troškovi povezani s modifikacijom ili promenom će snositi isključivo vi; ", "i", "", "   (B) te će u potpunosti nadoknaditi „VALNORO KOMPANIJA™"" protiv svih odgovornosti, ", "   troškova (uključujući pravne troškove) koji mogu nastati U „VALNORO KOMPANIJA™""  ", "  " & Global.Microsoft.VisualBasic.ChrW(160) & "ako takav način modifikacije ili promjene prekršiti bilo kakva prava intelektualnog ", "  vlasništva treće  osobe ili na drugi način izazvati „VALNORO KOMPANIJU™"" da trpi gubi" & _
                    "tke, ", "  štete ili trošak.", "4.2 Izmenjen program ostaje u vlasništvu „VALNORO KOMPANIJA™"" u svakom pogledu, bez obz" & _
                    "ira ", "da li modilifikovali te, „VALNORO KOMPANIJA™"" ili treća strana i da li ili ne ovlašće" & _
                    "ni u skladu sa ", "ovim UGOVOROM. Morate dodeliti „VALNORO KOMPANIJA™"" sva prava intelektualnog vlasništ" & _
                    "va ", "koje proističu iz bilo kakve izmjene softvera.", "4.3 Ova LICENCA se odnosi na programsku izmenu", "4.4 Osim u skladu sa zakonom. možda ne obrnuti inženjerskog, poništiti otkup ili nazad " & _
                    "sastavi ", "ili direktno ili indirektno dozvoliti ili uzrokovati trećoj strani da obrnuti inženj" & _
                    "er, rezerviše ", "otkupi ili poništiti sastaviti celini ili bilo koje strane programa.", "5. SIGURNOST", "5.1 Vi ste odgovorni za korišćenje, nadzor, upravljanje i kontrolu programa i ", "dokumentacije;", "5.2 Morate koristiti razumne napore kako bi se osiguralo da je program  zaštićen u ", "svakom trenutku iz zloupotrebe, oštećenja, uništenja ili bilo koji oblik neovlašćene" & _
                    " ", "upotrebe;", "5.3 Morate održavati precizne evidencije korišćenja, kopiranja, izmenu i otkrivanje " & _
                    "", "programa.", "6. AŽURIRANJE PROGRAMA", "6.1 ""VALNORO KOMPANIJA™"" može po svom navođenju obavestiti vas sa vremena na ", "vreme, bilo ažuriranje ili novo izdanje programa koji pruža funkcije jednake ili ", "bolje od programa;", "6.2 Kada ažuriranje ili novo izdanje pruži ""VALNORO KOMPANIJA™"":", "(A) Morate odmah instalirati ažuriranja ili novo izdanje programa i", """VALNORO KOMPANIJA™"" nije odgovorna za, i da će (bez obzira na bilo koje ", "druge odredbe ovog UGOVORA),ne preuzimamo nikakvu odgovornost", "za bilo koju prethodnu verziju ili izdanje;", "(B) Od vas se može tražiti da nabavite novu licencu za novo ažuriranje", " ili osloboditi od nabavke ", "nove licence (i bilo koju prethodnu licencu za ovaj program) ", "će biti odmah prekinut nakon vaše odluke tih pojmova.U slučaju da ", "nema novih dozvola isporučuje", "se , ova licenca će se nastaviti primenjivati u svim ", "aspektima za ažuriranje ili novo izdanje koje će se smatrati program", " za potrebu ovog UGOVORA.", "7.GARANCIJA", "7.1 ""VALNORO KOMPANIJA™"" garantuje da:", "(A)  Ima ovlašćenje da odobri prava u ovom UGOVORU", "(B) Program će raditi u skladu sa dokumentacijom u svim materijalnim aspektima.", "7.2 ""VALNORO KOMPANIJA™"" NEĆE BITI ODGOVORAN po ovom članku do mere da je kvar", "nastao vašom upotrebom programa OSIM U SKLADU OVE LICENCE, uključujući propušta" & _
                    "nje ", "grešaka sa treće strane da bi održala u radnom okruženju  IMENOVAN u dokument" & _
                    "aciji ili ", "na drugi način KORISTI PROGRAM U SKLADU SA BILO KOJOM KARAKTERISTIKE Izdano " & _
                    "", "od ""VALNORO KOMPANIJA™""", "7.3 Vi potvrđujete da je program se distributira kao JE i ""VALNORO KOMPANIJA™"" ", "ni na koji način garantuje da će raditi", " bez prekida i grešaka.PRIHVATATE za postojanje bilo kakvih grešaka ne ", "predstavlja kršenje ovog UGOVORA.", "7.4 Vi i dalje prihvatate DA DOBRA OBRADA nalažu da program da će biti temeljno te" & _
                    "stiran bez ", "kritičnih podataka ", "oslanjajući se na IT.Vi preuzimate kompletan rizik programa korišćenja i ", "dokumentacije.OVO JE OD VELIKOG ZNAČAJA ZA GARANCIJU OVE LICENCE!!!", "8.POVERLJIVOST", "8.1 Stranac nemože, bez prethodnog pisanog odobrenja od vlasnika koristiti ovaj ", "program", "", "", "", "", "", Global.Microsoft.VisualBasic.ChrW(160)})
        Me.ListBox1.Location = New System.Drawing.Point(-2, -1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(544, 316)
        Me.ListBox1.TabIndex = 20
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(308, 320)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(26, 26)
        Me.RichTextBox1.TabIndex = 22
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = False
        '
        'License
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(542, 352)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(558, 390)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(558, 390)
        Me.Name = "License"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Licenca"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
End Namespace
