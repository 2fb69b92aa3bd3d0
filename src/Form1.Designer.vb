Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖffnenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SpeichernToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernunterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DruckenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MesswerteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfigSendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfigurationAuslesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpracheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglischToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InhaltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuchenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Allgemein = New System.Windows.Forms.TabPage()
        Me.Spannung = New System.Windows.Forms.TabPage()
        Me.Strom = New System.Windows.Forms.TabPage()
        Me.Frequenz = New System.Windows.Forms.TabPage()
        Me.Leistung = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_KVARH = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_KWH = New System.Windows.Forms.NumericUpDown()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox_Hostname = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.ComboBox_G2Min = New System.Windows.Forms.ComboBox()
        Me.ComboBox_G1Min = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_G2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_G1 = New System.Windows.Forms.NumericUpDown()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.ComboBox_G2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_G1 = New System.Windows.Forms.ComboBox()
        Me.Label_Info = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Seriennr = New System.Windows.Forms.TextBox()
        Me.TextBox_NächstKal = New System.Windows.Forms.TextBox()
        Me.TextBox_LetzteKal = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_Netzart_Auswahl = New System.Windows.Forms.ComboBox()
        Me.ButtonKonfig_Senden = New System.Windows.Forms.Button()
        Me.ButtonKonfig_Lesen = New System.Windows.Forms.Button()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.RadioButton_L_L = New System.Windows.Forms.RadioButton()
        Me.RadioButton_L_N = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SpgL3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SpgL2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SpgL1 = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Primärspg = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox_Eingangsspg = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA1 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA2 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA2 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA3 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA3 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA3 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA3 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox_StromL3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_StromL2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_StromL1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_StromL3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_StromL2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_StromL1 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Primärstrom = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox_Eingangsstrom = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA4 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA4 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA4 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA5 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA5 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA5 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA6 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA6 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA6 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA6 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.NumericUpDown_EndFreq = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnFreq = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA7 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA7 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA7 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA7 = New System.Windows.Forms.TextBox()
        Me.ComboBox_EinhVA = New System.Windows.Forms.ComboBox()
        Me.ComboBox_EinhVAR = New System.Windows.Forms.ComboBox()
        Me.ComboBox_EinhW = New System.Windows.Forms.ComboBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.NumericUpDown_EndCos = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnCos = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EndVA = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnVA = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EndVAR = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnVAR = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EndWatt = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnWatt = New System.Windows.Forms.NumericUpDown()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA8 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA8 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA8 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA8 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.RadioButton_A8_eins = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A8_zwei = New System.Windows.Forms.RadioButton()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA9 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA9 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA9 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA9 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.RadioButton_A9_eins = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A9_zwei = New System.Windows.Forms.RadioButton()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA10 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA10 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA10 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA10 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.RadioButton_A10_eins = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A10_zwei = New System.Windows.Forms.RadioButton()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.NumericUpDown_AnMAA11 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_AnVoltA11 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA11 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_EndVoltA11 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.RadioButton_A11_eins = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A11_zwei = New System.Windows.Forms.RadioButton()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        CType(Me.NumericUpDown_KVARH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_KWH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Primärspg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Primärstrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndVAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnVAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndWatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnWatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA11, System.ComponentModel.ISupportInitialize).BeginInit()
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.MesswerteToolStripMenuItem, Me.KonfigSendenToolStripMenuItem, Me.KonfigurationAuslesenToolStripMenuItem, Me.SpracheToolStripMenuItem, Me.HilfeToolStripMenuItem})
        'DateiToolStripMenuItem
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffnenToolStripMenuItem1, Me.toolStripSeparator, Me.SpeichernToolStripMenuItem1, Me.SpeichernunterToolStripMenuItem1, Me.toolStripSeparator1, Me.DruckenToolStripMenuItem1, Me.toolStripSeparator2, Me.BeendenToolStripMenuItem1})
        Me.DateiToolStripMenuItem.Text = "Datei"
        'ÖffnenToolStripMenuItem1
        Me.ÖffnenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem1.Text = "Öffnen"
        'toolStripSeparator
        'SpeichernToolStripMenuItem1
        Me.SpeichernToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem1.Text = "Speichern"
        'SpeichernunterToolStripMenuItem1
        Me.SpeichernunterToolStripMenuItem1.Text = "Speichern unter"
        'toolStripSeparator1
        'DruckenToolStripMenuItem1
        Me.DruckenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem1.Text = "Drucken"
        'toolStripSeparator2
        'BeendenToolStripMenuItem1
        Me.BeendenToolStripMenuItem1.Text = "Beenden"
        'MesswerteToolStripMenuItem
        Me.MesswerteToolStripMenuItem.Text = "Messwerte"
        'KonfigSendenToolStripMenuItem
        Me.KonfigSendenToolStripMenuItem.Text = "Konfiguration senden"
        'KonfigurationAuslesenToolStripMenuItem
        Me.KonfigurationAuslesenToolStripMenuItem.Text = "Konfiguration auslesen"
        'SpracheToolStripMenuItem
        Me.SpracheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglischToolStripMenuItem})
        Me.SpracheToolStripMenuItem.Text = "Sprache"
        'EnglischToolStripMenuItem
        Me.EnglischToolStripMenuItem.Text = "englisch"
        'HilfeToolStripMenuItem
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SuchenToolStripMenuItem, Me.toolStripSeparator5, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        'InhaltToolStripMenuItem
        Me.InhaltToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.InhaltToolStripMenuItem.Text = "Hilfe"
        'IndexToolStripMenuItem
        Me.IndexToolStripMenuItem.Text = "Anschlussbilder"
        'SuchenToolStripMenuItem
        Me.SuchenToolStripMenuItem.Text = "Technische Daten"
        'toolStripSeparator5
        'InfoToolStripMenuItem
        Me.InfoToolStripMenuItem.Text = "Info"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.Allgemein)
        Me.TabControl1.Controls.Add(Me.Spannung)
        Me.TabControl1.Controls.Add(Me.Strom)
        Me.TabControl1.Controls.Add(Me.Frequenz)
        Me.TabControl1.Controls.Add(Me.Leistung)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!)
        'Allgemein
        Me.Allgemein.Controls.Add(Me.NumericUpDown_KVARH)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_KWH)
        Me.Allgemein.Controls.Add(Me.Label170)
        Me.Allgemein.Controls.Add(Me.Label157)
        Me.Allgemein.Controls.Add(Me.TextBox_Hostname)
        Me.Allgemein.Controls.Add(Me.Label156)
        Me.Allgemein.Controls.Add(Me.TextBox1)
        Me.Allgemein.Controls.Add(Me.Label154)
        Me.Allgemein.Controls.Add(Me.Label168)
        Me.Allgemein.Controls.Add(Me.Label167)
        Me.Allgemein.Controls.Add(Me.ComboBox_G2Min)
        Me.Allgemein.Controls.Add(Me.ComboBox_G1Min)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_G2)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_G1)
        Me.Allgemein.Controls.Add(Me.Label166)
        Me.Allgemein.Controls.Add(Me.Label165)
        Me.Allgemein.Controls.Add(Me.ComboBox_G2)
        Me.Allgemein.Controls.Add(Me.ComboBox_G1)
        Me.Allgemein.Controls.Add(Me.Label_Info)
        Me.Allgemein.Controls.Add(Me.Label158)
        Me.Allgemein.Controls.Add(Me.Label155)
        Me.Allgemein.Controls.Add(Me.Label5)
        Me.Allgemein.Controls.Add(Me.TextBox_Seriennr)
        Me.Allgemein.Controls.Add(Me.TextBox_NächstKal)
        Me.Allgemein.Controls.Add(Me.TextBox_LetzteKal)
        Me.Allgemein.Controls.Add(Me.Label4)
        Me.Allgemein.Controls.Add(Me.Label3)
        Me.Allgemein.Controls.Add(Me.Label2)
        Me.Allgemein.Controls.Add(Me.Label1)
        Me.Allgemein.Controls.Add(Me.ComboBox_Netzart_Auswahl)
        Me.Allgemein.Controls.Add(Me.ButtonKonfig_Senden)
        Me.Allgemein.Controls.Add(Me.ButtonKonfig_Lesen)
        Me.Allgemein.AutoScroll = True
        Me.Allgemein.Name = "Allgemein"
        Me.Allgemein.Text = "Optionen"
        'Spannung
        Me.Spannung.Controls.Add(Me.Label161)
        Me.Spannung.Controls.Add(Me.Label160)
        Me.Spannung.Controls.Add(Me.Label159)
        Me.Spannung.Controls.Add(Me.RadioButton_L_L)
        Me.Spannung.Controls.Add(Me.RadioButton_L_N)
        Me.Spannung.Controls.Add(Me.Label21)
        Me.Spannung.Controls.Add(Me.NumericUpDown_SpgL3)
        Me.Spannung.Controls.Add(Me.NumericUpDown_SpgL2)
        Me.Spannung.Controls.Add(Me.NumericUpDown_SpgL1)
        Me.Spannung.Controls.Add(Me.Label64)
        Me.Spannung.Controls.Add(Me.Label63)
        Me.Spannung.Controls.Add(Me.Label19)
        Me.Spannung.Controls.Add(Me.Label56)
        Me.Spannung.Controls.Add(Me.NumericUpDown_Primärspg)
        Me.Spannung.Controls.Add(Me.Label55)
        Me.Spannung.Controls.Add(Me.ComboBox_Eingangsspg)
        Me.Spannung.Controls.Add(Me.Label54)
        Me.Spannung.Controls.Add(Me.Label169)
        Me.Spannung.Controls.Add(Me.Label153)
        Me.Spannung.Controls.Add(Me.Label57)
        Me.Spannung.Controls.Add(Me.Label58)
        Me.Spannung.Controls.Add(Me.Label59)
        Me.Spannung.Controls.Add(Me.Label65)
        Me.Spannung.Controls.Add(Me.Label162)
        Me.Spannung.Controls.Add(Me.NumericUpDown_AnMAA1)
        Me.Spannung.Controls.Add(Me.TextBox_AnVoltA1)
        Me.Spannung.Controls.Add(Me.NumericUpDown_EndMAA1)
        Me.Spannung.Controls.Add(Me.TextBox_EndVoltA1)
        Me.Spannung.Controls.Add(Me.Label66)
        Me.Spannung.Controls.Add(Me.Label163)
        Me.Spannung.Controls.Add(Me.NumericUpDown_AnMAA2)
        Me.Spannung.Controls.Add(Me.TextBox_AnVoltA2)
        Me.Spannung.Controls.Add(Me.NumericUpDown_EndMAA2)
        Me.Spannung.Controls.Add(Me.TextBox_EndVoltA2)
        Me.Spannung.Controls.Add(Me.Label72)
        Me.Spannung.Controls.Add(Me.Label164)
        Me.Spannung.Controls.Add(Me.NumericUpDown_AnMAA3)
        Me.Spannung.Controls.Add(Me.TextBox_AnVoltA3)
        Me.Spannung.Controls.Add(Me.NumericUpDown_EndMAA3)
        Me.Spannung.Controls.Add(Me.TextBox_EndVoltA3)
        Me.Spannung.AutoScroll = True
        Me.Spannung.Name = "Spannung"
        Me.Spannung.Text = "Spannung L1, L2, L3"
        'Strom
        Me.Strom.Controls.Add(Me.Label12)
        Me.Strom.Controls.Add(Me.ComboBox_StromL3)
        Me.Strom.Controls.Add(Me.ComboBox_StromL2)
        Me.Strom.Controls.Add(Me.ComboBox_StromL1)
        Me.Strom.Controls.Add(Me.NumericUpDown_StromL3)
        Me.Strom.Controls.Add(Me.NumericUpDown_StromL2)
        Me.Strom.Controls.Add(Me.NumericUpDown_StromL1)
        Me.Strom.Controls.Add(Me.Label15)
        Me.Strom.Controls.Add(Me.Label14)
        Me.Strom.Controls.Add(Me.Label13)
        Me.Strom.Controls.Add(Me.NumericUpDown_Primärstrom)
        Me.Strom.Controls.Add(Me.Label11)
        Me.Strom.Controls.Add(Me.ComboBox_Eingangsstrom)
        Me.Strom.Controls.Add(Me.Label6)
        Me.Strom.Controls.Add(Me.Label7)
        Me.Strom.Controls.Add(Me.Label28)
        Me.Strom.Controls.Add(Me.Label29)
        Me.Strom.Controls.Add(Me.Label8)
        Me.Strom.Controls.Add(Me.NumericUpDown_AnMAA4)
        Me.Strom.Controls.Add(Me.TextBox_AnVoltA4)
        Me.Strom.Controls.Add(Me.NumericUpDown_EndMAA4)
        Me.Strom.Controls.Add(Me.TextBox_EndVoltA4)
        Me.Strom.Controls.Add(Me.Label9)
        Me.Strom.Controls.Add(Me.NumericUpDown_AnMAA5)
        Me.Strom.Controls.Add(Me.TextBox_AnVoltA5)
        Me.Strom.Controls.Add(Me.NumericUpDown_EndMAA5)
        Me.Strom.Controls.Add(Me.TextBox_EndVoltA5)
        Me.Strom.Controls.Add(Me.Label10)
        Me.Strom.Controls.Add(Me.NumericUpDown_AnMAA6)
        Me.Strom.Controls.Add(Me.TextBox_AnVoltA6)
        Me.Strom.Controls.Add(Me.NumericUpDown_EndMAA6)
        Me.Strom.Controls.Add(Me.TextBox_EndVoltA6)
        Me.Strom.AutoScroll = True
        Me.Strom.Name = "Strom"
        Me.Strom.Text = "Strom L1, L2, L3"
        'Frequenz
        Me.Frequenz.Controls.Add(Me.Label111)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_EndFreq)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_AnFreq)
        Me.Frequenz.Controls.Add(Me.Label104)
        Me.Frequenz.Controls.Add(Me.Label103)
        Me.Frequenz.Controls.Add(Me.Label102)
        Me.Frequenz.Controls.Add(Me.Label25)
        Me.Frequenz.Controls.Add(Me.Label61)
        Me.Frequenz.Controls.Add(Me.Label97)
        Me.Frequenz.Controls.Add(Me.Label108)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_AnMAA7)
        Me.Frequenz.Controls.Add(Me.TextBox_AnVoltA7)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_EndMAA7)
        Me.Frequenz.Controls.Add(Me.TextBox_EndVoltA7)
        Me.Frequenz.AutoScroll = True
        Me.Frequenz.Name = "Frequenz"
        Me.Frequenz.Text = "Frequenz"
        'Leistung
        Me.Leistung.Controls.Add(Me.ComboBox_EinhVA)
        Me.Leistung.Controls.Add(Me.ComboBox_EinhVAR)
        Me.Leistung.Controls.Add(Me.ComboBox_EinhW)
        Me.Leistung.Controls.Add(Me.Label148)
        Me.Leistung.Controls.Add(Me.Label147)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndCos)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnCos)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndVA)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnVA)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndVAR)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnVAR)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndWatt)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnWatt)
        Me.Leistung.Controls.Add(Me.Label123)
        Me.Leistung.Controls.Add(Me.Label122)
        Me.Leistung.Controls.Add(Me.Label121)
        Me.Leistung.Controls.Add(Me.Label120)
        Me.Leistung.Controls.Add(Me.Label119)
        Me.Leistung.Controls.Add(Me.Label118)
        Me.Leistung.Controls.Add(Me.Label117)
        Me.Leistung.Controls.Add(Me.Label116)
        Me.Leistung.Controls.Add(Me.Label115)
        Me.Leistung.Controls.Add(Me.Label114)
        Me.Leistung.Controls.Add(Me.Label113)
        Me.Leistung.Controls.Add(Me.Label112)
        Me.Leistung.Controls.Add(Me.Label124)
        Me.Leistung.Controls.Add(Me.Label125)
        Me.Leistung.Controls.Add(Me.Label126)
        Me.Leistung.Controls.Add(Me.Label131)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA8)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA8)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA8)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA8)
        Me.Leistung.Controls.Add(Me.Panel1)
        Me.Leistung.Controls.Add(Me.Label132)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA9)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA9)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA9)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA9)
        Me.Leistung.Controls.Add(Me.Panel2)
        Me.Leistung.Controls.Add(Me.Label133)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA10)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA10)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA10)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA10)
        Me.Leistung.Controls.Add(Me.Panel3)
        Me.Leistung.Controls.Add(Me.Label134)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA11)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA11)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA11)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA11)
        Me.Leistung.Controls.Add(Me.Panel4)
        Me.Leistung.AutoScroll = True
        Me.Leistung.Name = "Leistung"
        Me.Leistung.Text = "Leistung / cos phi"
        'NumericUpDown_KVARH
        Me.NumericUpDown_KVARH.Location = New System.Drawing.Point(691, 264)
        Me.NumericUpDown_KVARH.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown_KVARH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_KVARH.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_KVARH.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_KVARH.Name = "NumericUpDown_KVARH"
        'NumericUpDown_KWH
        Me.NumericUpDown_KWH.Location = New System.Drawing.Point(691, 169)
        Me.NumericUpDown_KWH.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown_KWH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_KWH.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_KWH.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_KWH.Name = "NumericUpDown_KWH"
        'Label170
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(192, 289)
        Me.Label170.Text = "Wird nicht im Messumformer gespeichert!"
        Me.Label170.Name = "Label170"
        'Label157
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(55, 87)
        Me.Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder" & ControlChars.Cr & "Hostname des Multi-E11-MU eingeben!"
        Me.Label157.Name = "Label157"
        'TextBox_Hostname
        Me.TextBox_Hostname.Location = New System.Drawing.Point(54, 53)
        Me.TextBox_Hostname.MaxLength = 20
        Me.TextBox_Hostname.Size = New System.Drawing.Size(200, 28)
        Me.TextBox_Hostname.Name = "TextBox_Hostname"
        'Label156
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(55, 13)
        Me.Label156.Text = "Netzwerk-Setup"
        Me.Label156.Name = "Label156"
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(178, 244)
        Me.TextBox1.Multiline = True
        Me.TextBox1.MaxLength = 500
        Me.TextBox1.Size = New System.Drawing.Size(237, 42)
        Me.TextBox1.Name = "TextBox1"
        'Label154
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(55, 263)
        Me.Label154.Text = "Anlage / Projekt"
        Me.Label154.Name = "Label154"
        'Label168
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(679, 223)
        Me.Label168.Text = "Schaltpunkt bei"
        Me.Label168.Name = "Label168"
        'Label167
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(679, 123)
        Me.Label167.Text = "Schaltpunkt bei"
        Me.Label167.Name = "Label167"
        'ComboBox_G2Min
        Me.ComboBox_G2Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G2Min.Location = New System.Drawing.Point(811, 263)
        Me.ComboBox_G2Min.Size = New System.Drawing.Size(85, 29)
        Me.ComboBox_G2Min.Items.AddRange(New Object() {"Maximum", "Minimum"})
        Me.ComboBox_G2Min.Name = "ComboBox_G2Min"
        'ComboBox_G1Min
        Me.ComboBox_G1Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G1Min.Location = New System.Drawing.Point(811, 168)
        Me.ComboBox_G1Min.Size = New System.Drawing.Size(85, 29)
        Me.ComboBox_G1Min.Items.AddRange(New Object() {"Maximum", "Minimum"})
        Me.ComboBox_G1Min.Name = "ComboBox_G1Min"
        'NumericUpDown_G2
        Me.NumericUpDown_G2.Location = New System.Drawing.Point(691, 264)
        Me.NumericUpDown_G2.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_G2.Name = "NumericUpDown_G2"
        'NumericUpDown_G1
        Me.NumericUpDown_G1.Location = New System.Drawing.Point(691, 169)
        Me.NumericUpDown_G1.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_G1.Name = "NumericUpDown_G1"
        'Label166
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(449, 223)
        Me.Label166.Text = "Grenzwert- und Impulsausgang G2"
        Me.Label166.Name = "Label166"
        'Label165
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(449, 123)
        Me.Label165.Text = "Grenzwert- und Impulsausgang G1"
        Me.Label165.Name = "Label165"
        'ComboBox_G2
        Me.ComboBox_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G2.Location = New System.Drawing.Point(439, 263)
        Me.ComboBox_G2.Size = New System.Drawing.Size(225, 29)
        Me.ComboBox_G2.Items.AddRange(New Object() {"Blindarbeit, induktiv ", "Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe, Bezug", "Wirkleistung Summe, Abgabe", "Blindleistung Summe, induktiv", "Blindleistung Summe, kapazitiv", "Scheinleistung Summe, Bezug", "Scheinleistung Summe, Abgabe", "cos phi Summe, induktiv", "cos phi Summe, kapazitiv"})
        Me.ComboBox_G2.Name = "ComboBox_G2"
        'ComboBox_G1
        Me.ComboBox_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G1.Location = New System.Drawing.Point(439, 168)
        Me.ComboBox_G1.Size = New System.Drawing.Size(225, 29)
        Me.ComboBox_G1.Items.AddRange(New Object() {"Wirkarbeit, Bezug ", "Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe, Bezug", "Wirkleistung Summe, Abgabe", "Blindleistung Summe, induktiv", "Blindleistung Summe, kapazitiv", "Scheinleistung Summe, Bezug", "Scheinleistung Summe, Abgabe", "cos phi Summe, induktiv", "cos phi Summe, kapazitiv"})
        Me.ComboBox_G1.Name = "ComboBox_G1"
        'Label_Info
        Me.Label_Info.AutoSize = True
        Me.Label_Info.Location = New System.Drawing.Point(343, 354)
        Me.Label_Info.Text = "Achtung! Die Hysterese der Grenzwertausgänge beträgt ca. 4% vom Grenzwert." & Environment.NewLine & Environment.NewLine & "Achtung! Die Wertigkeit der Impulse/kWh/kvarh ist durch das Übersetzungsverhältnis (Kn) der" & Environment.NewLine & "verwendeten Strom- und Spannungswandler zu teilen (z. B. Stromwandler 100/5 A => Kn = 20," & Environment.NewLine & "eingestellte Wertigkeit 1000 Impulse / 20 = 50 Impulse/kWh/kvarh)."
        Me.Label_Info.Name = "Label_Info"
        'Label158
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(754, 269)
        Me.Label158.Text = "Impulse / kvarh"
        Me.Label158.Name = "Label158"
        'Label155
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(754, 172)
        Me.Label155.Text = "Impulse / kWh"
        Me.Label155.Name = "Label155"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(448, 13)
        Me.Label5.Text = "Anschluss"
        Me.Label5.Name = "Label5"
        'TextBox_Seriennr
        Me.TextBox_Seriennr.Location = New System.Drawing.Point(178, 321)
        Me.TextBox_Seriennr.ReadOnly = True
        Me.TextBox_Seriennr.Size = New System.Drawing.Size(84, 28)
        Me.TextBox_Seriennr.Name = "TextBox_Seriennr"
        'TextBox_NächstKal
        Me.TextBox_NächstKal.Location = New System.Drawing.Point(178, 429)
        Me.TextBox_NächstKal.ReadOnly = True
        Me.TextBox_NächstKal.Size = New System.Drawing.Size(84, 28)
        Me.TextBox_NächstKal.Name = "TextBox_NächstKal"
        'TextBox_LetzteKal
        Me.TextBox_LetzteKal.Location = New System.Drawing.Point(178, 374)
        Me.TextBox_LetzteKal.ReadOnly = True
        Me.TextBox_LetzteKal.Size = New System.Drawing.Size(84, 28)
        Me.TextBox_LetzteKal.Name = "TextBox_LetzteKal"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 324)
        Me.Label4.Text = "Seriennummer"
        Me.Label4.Name = "Label4"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 432)
        Me.Label3.Text = "nächste Kalibrierung"
        Me.Label3.Name = "Label3"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 377)
        Me.Label2.Text = "letzte Kalibrierung"
        Me.Label2.Name = "Label2"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 222)
        Me.Label1.Text = "Geräte - Fertigungsdaten"
        Me.Label1.Name = "Label1"
        'ComboBox_Netzart_Auswahl
        Me.ComboBox_Netzart_Auswahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Netzart_Auswahl.Location = New System.Drawing.Point(439, 51)
        Me.ComboBox_Netzart_Auswahl.Size = New System.Drawing.Size(339, 29)
        Me.ComboBox_Netzart_Auswahl.Items.AddRange(New Object() {"Wechselstrom", "3-/4 - Leiter Drehstromnetz, unsymmetrische Belastung", "3- Leiter Drehstromnetz, unsymmetrische Belastung", "3-/4 - Leiter Drehstromnetz, symmetrische Belastung"})
        Me.ComboBox_Netzart_Auswahl.Name = "ComboBox_Netzart_Auswahl"
        'ButtonKonfig_Senden
        Me.ButtonKonfig_Senden.Location = New System.Drawing.Point(205, 479)
        Me.ButtonKonfig_Senden.Size = New System.Drawing.Size(112, 45)
        Me.ButtonKonfig_Senden.Text = "Konfiguration" + Chr(10) + "senden"
        Me.ButtonKonfig_Senden.Name = "ButtonKonfig_Senden"
        'ButtonKonfig_Lesen
        Me.ButtonKonfig_Lesen.Location = New System.Drawing.Point(534, 479)
        Me.ButtonKonfig_Lesen.Size = New System.Drawing.Size(112, 45)
        Me.ButtonKonfig_Lesen.Text = "Konfiguration" + Chr(10) + "auslesen"
        Me.ButtonKonfig_Lesen.Name = "ButtonKonfig_Lesen"
        'Label161
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(270, 468)
        Me.Label161.Text = "L3-N"
        Me.Label161.Name = "Label161"
        'Label160
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(270, 389)
        Me.Label160.Text = "L2-N"
        Me.Label160.Name = "Label160"
        'Label159
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(270, 304)
        Me.Label159.Text = "L1-N"
        Me.Label159.Name = "Label159"
        'RadioButton_L_L
        Me.RadioButton_L_L.AutoSize = True
        Me.RadioButton_L_L.Location = New System.Drawing.Point(363, 232)
        Me.RadioButton_L_L.Text = "L1-L2 / L2-L3 / L3-L1"
        Me.RadioButton_L_L.Name = "RadioButton_L_L"
        'RadioButton_L_N
        Me.RadioButton_L_N.AutoSize = True
        Me.RadioButton_L_N.Location = New System.Drawing.Point(201, 232)
        Me.RadioButton_L_N.Checked = True
        Me.RadioButton_L_N.Text = "L1-N / L2-N / L3-N"
        Me.RadioButton_L_N.Name = "RadioButton_L_N"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(200, 194)
        Me.Label21.Text = "Spannungsmessung zwischen"
        Me.Label21.Name = "Label21"
        'NumericUpDown_SpgL3
        Me.NumericUpDown_SpgL3.Location = New System.Drawing.Point(332, 463)
        Me.NumericUpDown_SpgL3.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_SpgL3.Value = New Decimal(New Integer() {230, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Name = "NumericUpDown_SpgL3"
        'NumericUpDown_SpgL2
        Me.NumericUpDown_SpgL2.Location = New System.Drawing.Point(332, 382)
        Me.NumericUpDown_SpgL2.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_SpgL2.Value = New Decimal(New Integer() {230, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Name = "NumericUpDown_SpgL2"
        'NumericUpDown_SpgL1
        Me.NumericUpDown_SpgL1.Location = New System.Drawing.Point(332, 300)
        Me.NumericUpDown_SpgL1.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_SpgL1.Value = New Decimal(New Integer() {230, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Name = "NumericUpDown_SpgL1"
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(200, 468)
        Me.Label64.Text = "Spannung"           '   "L3-N/L3-L1"
        Me.Label64.Name = "Label64"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(200, 389)
        Me.Label63.Text = "Spannung"           '   "L2-N/L2-L3"
        Me.Label63.Name = "Label63"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(201, 304)
        Me.Label19.Text = "Spannung"              '"L1-N/L1-L2"
        Me.Label19.Name = "Label19"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(555, 120)
        Me.Label56.Text = "Achtung! Bei Verwendung von Spannungswandlern, " & Environment.NewLine & "bitte immer die Primärspannung eingeben!"
        Me.Label56.Name = "Label56"
        'NumericUpDown_Primärspg
        Me.NumericUpDown_Primärspg.Location = New System.Drawing.Point(453, 120)
        Me.NumericUpDown_Primärspg.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Size = New System.Drawing.Size(80, 28)
        Me.NumericUpDown_Primärspg.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Name = "NumericUpDown_Primärspg"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(200, 128)
        Me.Label55.Text = "Wandler-Primärspannung in Volt"
        Me.Label55.Name = "Label55"
        'ComboBox_Eingangsspg
        Me.ComboBox_Eingangsspg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Eingangsspg.Location = New System.Drawing.Point(200, 89)
        Me.ComboBox_Eingangsspg.Size = New System.Drawing.Size(333, 29)
        Me.ComboBox_Eingangsspg.Items.AddRange(New Object() {"direkt", "über Spannungswandler, Sekundärspg. 100V", "über Spannungswandler, Sekundärspg. 110V", "über Spannungswandler, Sekundärspg. 120V"})
        Me.ComboBox_Eingangsspg.Name = "ComboBox_Eingangsspg"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(200, 55)
        Me.Label54.Text = "Eingangsspannung"
        Me.Label54.Name = "Label54"
        'Label169
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(127, 527)
        Me.Label169.Visible = False
        Me.Label169.Text = "Achtung! Bei Spannungsmessung zwischen den Phasen müssen die zugehörigen Ausgänge gleich konfiguriert sein!"
        Me.Label169.Name = "Label169"
        'Label153
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(127, 555)
        Me.Label153.Visible = False
        Me.Label153.Text = "Achtung! Bitte Anschluss beachten (2 Stromwandler)!"
        Me.Label153.Name = "Label153"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(450, 268)
        Me.Label57.Text = "Ausgänge 1-3"
        Me.Label57.Name = "Label57"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(735, 268)
        Me.Label58.Text = "von"
        Me.Label58.Name = "Label58"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(831, 268)
        Me.Label59.Text = "bis"
        Me.Label59.Name = "Label59"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(450, 304)
        Me.Label65.Text = "Ausgang 1 / Spannung"
        Me.Label65.Name = "Label65"
        'Label162
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(655, 304)
        Me.Label162.Text = "L1-N"
        Me.Label162.Name = "Label162"
        'NumericUpDown_AnMAA1
        Me.NumericUpDown_AnMAA1.Location = New System.Drawing.Point(710, 300)
        Me.NumericUpDown_AnMAA1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA1.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA1.Name = "NumericUpDown_AnMAA1"
        'TextBox_AnVoltA1
        Me.TextBox_AnVoltA1.Location = New System.Drawing.Point(760, 300)
        Me.TextBox_AnVoltA1.ReadOnly = True
        Me.TextBox_AnVoltA1.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA1.Name = "TextBox_AnVoltA1"
        'NumericUpDown_EndMAA1
        Me.NumericUpDown_EndMAA1.Location = New System.Drawing.Point(806, 300)
        Me.NumericUpDown_EndMAA1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA1.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA1.Name = "NumericUpDown_EndMAA1"
        'TextBox_EndVoltA1
        Me.TextBox_EndVoltA1.Location = New System.Drawing.Point(856, 300)
        Me.TextBox_EndVoltA1.ReadOnly = True
        Me.TextBox_EndVoltA1.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA1.Name = "TextBox_EndVoltA1"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(450, 386)
        Me.Label66.Text = "Ausgang 2 / Spannung"
        Me.Label66.Name = "Label66"
        'Label163
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(655, 386)
        Me.Label163.Text = "L2-N"
        Me.Label163.Name = "Label163"
        'NumericUpDown_AnMAA2
        Me.NumericUpDown_AnMAA2.Location = New System.Drawing.Point(710, 382)
        Me.NumericUpDown_AnMAA2.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA2.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA2.Name = "NumericUpDown_AnMAA2"
        'TextBox_AnVoltA2
        Me.TextBox_AnVoltA2.Location = New System.Drawing.Point(760, 382)
        Me.TextBox_AnVoltA2.ReadOnly = True
        Me.TextBox_AnVoltA2.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA2.Name = "TextBox_AnVoltA2"
        'NumericUpDown_EndMAA2
        Me.NumericUpDown_EndMAA2.Location = New System.Drawing.Point(806, 382)
        Me.NumericUpDown_EndMAA2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA2.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA2.Name = "NumericUpDown_EndMAA2"
        'TextBox_EndVoltA2
        Me.TextBox_EndVoltA2.Location = New System.Drawing.Point(856, 382)
        Me.TextBox_EndVoltA2.ReadOnly = True
        Me.TextBox_EndVoltA2.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA2.Name = "TextBox_EndVoltA2"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(450, 467)
        Me.Label72.Text = "Ausgang 3 / Spannung"
        Me.Label72.Name = "Label72"
        'Label164
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(655, 467)
        Me.Label164.Text = "L3-N"
        Me.Label164.Name = "Label164"
        'NumericUpDown_AnMAA3
        Me.NumericUpDown_AnMAA3.Location = New System.Drawing.Point(710, 463)
        Me.NumericUpDown_AnMAA3.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA3.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA3.Name = "NumericUpDown_AnMAA3"
        'TextBox_AnVoltA3
        Me.TextBox_AnVoltA3.Location = New System.Drawing.Point(760, 463)
        Me.TextBox_AnVoltA3.ReadOnly = True
        Me.TextBox_AnVoltA3.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA3.Name = "TextBox_AnVoltA3"
        'NumericUpDown_EndMAA3
        Me.NumericUpDown_EndMAA3.Location = New System.Drawing.Point(806, 463)
        Me.NumericUpDown_EndMAA3.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA3.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA3.Name = "NumericUpDown_EndMAA3"
        'TextBox_EndVoltA3
        Me.TextBox_EndVoltA3.Location = New System.Drawing.Point(856, 463)
        Me.TextBox_EndVoltA3.ReadOnly = True
        Me.TextBox_EndVoltA3.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA3.Name = "TextBox_EndVoltA3"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(569, 170)
        Me.Label12.Text = "Achtung! Bei der Verwendung von Stromwandlern, " & ControlChars.Lf & "bitte immer den Primärstrom eingeben!"
        Me.Label12.Name = "Label12"
        'ComboBox_StromL3
        Me.ComboBox_StromL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL3.Location = New System.Drawing.Point(386, 451)
        Me.ComboBox_StromL3.Size = New System.Drawing.Size(59, 29)
        Me.ComboBox_StromL3.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL3.Name = "ComboBox_StromL3"
        'ComboBox_StromL2
        Me.ComboBox_StromL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL2.Location = New System.Drawing.Point(385, 351)
        Me.ComboBox_StromL2.Size = New System.Drawing.Size(59, 29)
        Me.ComboBox_StromL2.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL2.Name = "ComboBox_StromL2"
        'ComboBox_StromL1
        Me.ComboBox_StromL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL1.Location = New System.Drawing.Point(386, 254)
        Me.ComboBox_StromL1.Size = New System.Drawing.Size(59, 29)
        Me.ComboBox_StromL1.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL1.Name = "ComboBox_StromL1"
        'NumericUpDown_StromL3
        Me.NumericUpDown_StromL3.Location = New System.Drawing.Point(301, 451)
        Me.NumericUpDown_StromL3.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_StromL3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL3.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_StromL3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_StromL3.Name = "NumericUpDown_StromL3"
        'NumericUpDown_StromL2
        Me.NumericUpDown_StromL2.Location = New System.Drawing.Point(301, 351)
        Me.NumericUpDown_StromL2.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_StromL2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL2.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_StromL2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_StromL2.Name = "NumericUpDown_StromL2"
        'NumericUpDown_StromL1
        Me.NumericUpDown_StromL1.Location = New System.Drawing.Point(301, 254)
        Me.NumericUpDown_StromL1.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_StromL1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL1.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_StromL1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_StromL1.Name = "NumericUpDown_StromL1"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(222, 457)
        Me.Label15.Text = "Strom L3"
        Me.Label15.Name = "Label15"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(222, 359)
        Me.Label14.Text = "Strom L2"
        Me.Label14.Name = "Label14"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(222, 261)
        Me.Label13.Text = "Strom L1"
        Me.Label13.Name = "Label13"
        'NumericUpDown_Primärstrom
        Me.NumericUpDown_Primärstrom.Location = New System.Drawing.Point(458, 176)
        Me.NumericUpDown_Primärstrom.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_Primärstrom.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Name = "NumericUpDown_Primärstrom"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(222, 178)
        Me.Label11.Text = "Wandler-Primärstrom in Ampere"
        Me.Label11.Name = "Label11"
        'ComboBox_Eingangsstrom
        Me.ComboBox_Eingangsstrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Eingangsstrom.Location = New System.Drawing.Point(222, 125)
        Me.ComboBox_Eingangsstrom.Size = New System.Drawing.Size(312, 29)
        Me.ComboBox_Eingangsstrom.Items.AddRange(New Object() {"direkt, max. 2A", "direkt, max. 6A", "über Stromwandler, Sekundärstrom 1A", "über Stromwandler, Sekundärstrom 5A"})
        Me.ComboBox_Eingangsstrom.Name = "ComboBox_Eingangsstrom"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(222, 81)
        Me.Label6.Text = "Eingangsstrom"
        Me.Label6.Name = "Label6"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(450, 222)
        Me.Label7.Text = "Ausgänge 4-6"
        Me.Label7.Name = "Label7"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(735, 222)
        Me.Label28.Text = "von"
        Me.Label28.Name = "Label28"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(831, 222)
        Me.Label29.Text = "bis"
        Me.Label29.Name = "Label29"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(450, 258)
        Me.Label8.Text = "Ausgang 4 / Strom L1"
        Me.Label8.Name = "Label8"
        'NumericUpDown_AnMAA4
        Me.NumericUpDown_AnMAA4.Location = New System.Drawing.Point(710, 254)
        Me.NumericUpDown_AnMAA4.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA4.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA4.Name = "NumericUpDown_AnMAA4"
        'TextBox_AnVoltA4
        Me.TextBox_AnVoltA4.Location = New System.Drawing.Point(760, 254)
        Me.TextBox_AnVoltA4.ReadOnly = True
        Me.TextBox_AnVoltA4.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA4.Name = "TextBox_AnVoltA4"
        'NumericUpDown_EndMAA4
        Me.NumericUpDown_EndMAA4.Location = New System.Drawing.Point(806, 254)
        Me.NumericUpDown_EndMAA4.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA4.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA4.Name = "NumericUpDown_EndMAA4"
        'TextBox_EndVoltA4
        Me.TextBox_EndVoltA4.Location = New System.Drawing.Point(856, 254)
        Me.TextBox_EndVoltA4.ReadOnly = True
        Me.TextBox_EndVoltA4.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA4.Name = "TextBox_EndVoltA4"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(450, 355)
        Me.Label9.Text = "Ausgang 5 / Strom L2"
        Me.Label9.Name = "Label9"
        'NumericUpDown_AnMAA5
        Me.NumericUpDown_AnMAA5.Location = New System.Drawing.Point(710, 351)
        Me.NumericUpDown_AnMAA5.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA5.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA5.Name = "NumericUpDown_AnMAA5"
        'TextBox_AnVoltA5
        Me.TextBox_AnVoltA5.Location = New System.Drawing.Point(760, 351)
        Me.TextBox_AnVoltA5.ReadOnly = True
        Me.TextBox_AnVoltA5.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA5.Name = "TextBox_AnVoltA5"
        'NumericUpDown_EndMAA5
        Me.NumericUpDown_EndMAA5.Location = New System.Drawing.Point(806, 351)
        Me.NumericUpDown_EndMAA5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA5.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA5.Name = "NumericUpDown_EndMAA5"
        'TextBox_EndVoltA5
        Me.TextBox_EndVoltA5.Location = New System.Drawing.Point(856, 351)
        Me.TextBox_EndVoltA5.ReadOnly = True
        Me.TextBox_EndVoltA5.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA5.Name = "TextBox_EndVoltA5"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(450, 455)
        Me.Label10.Text = "Ausgang 6 / Strom L3"
        Me.Label10.Name = "Label10"
        'NumericUpDown_AnMAA6
        Me.NumericUpDown_AnMAA6.Location = New System.Drawing.Point(710, 451)
        Me.NumericUpDown_AnMAA6.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA6.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA6.Name = "NumericUpDown_AnMAA6"
        'TextBox_AnVoltA6
        Me.TextBox_AnVoltA6.Location = New System.Drawing.Point(760, 451)
        Me.TextBox_AnVoltA6.ReadOnly = True
        Me.TextBox_AnVoltA6.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA6.Name = "TextBox_AnVoltA6"
        'NumericUpDown_EndMAA6
        Me.NumericUpDown_EndMAA6.Location = New System.Drawing.Point(806, 451)
        Me.NumericUpDown_EndMAA6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA6.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA6.Name = "NumericUpDown_EndMAA6"
        'TextBox_EndVoltA6
        Me.TextBox_EndVoltA6.Location = New System.Drawing.Point(856, 451)
        Me.TextBox_EndVoltA6.ReadOnly = True
        Me.TextBox_EndVoltA6.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA6.Name = "TextBox_EndVoltA6"
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(380, 106)
        Me.Label111.Text = "Frequenz"
        Me.Label111.Name = "Label111"
        'NumericUpDown_EndFreq
        Me.NumericUpDown_EndFreq.Location = New System.Drawing.Point(457, 185)
        Me.NumericUpDown_EndFreq.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_EndFreq.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndFreq.Value = New Decimal(New Integer() {55, 0, 0, 0})
        Me.NumericUpDown_EndFreq.Name = "NumericUpDown_EndFreq"
        'NumericUpDown_AnFreq
        Me.NumericUpDown_AnFreq.Location = New System.Drawing.Point(314, 185)
        Me.NumericUpDown_AnFreq.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnFreq.Value = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NumericUpDown_AnFreq.Name = "NumericUpDown_AnFreq"
        'Label104
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(265, 255)
        Me.Label104.Text = "Für eine höhere Auflösung der Frequenzmessung" & ControlChars.Lf & "können Teilbereiche (z.B. 45-55 Hz) gewählt werden." & ControlChars.Lf & "Die kleinste Messspanne beträgt 10 Hz."
        Me.Label104.Name = "Label104"
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(466, 145)
        Me.Label103.Text = "bis"
        Me.Label103.Name = "Label103"
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(323, 145)
        Me.Label102.Text = "von"
        Me.Label102.Name = "Label102"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(450, 350)
        Me.Label25.Text = "Ausgang 7"
        Me.Label25.Name = "Label25"
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(735, 350)
        Me.Label61.Text = "von"
        Me.Label61.Name = "Label61"
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(831, 350)
        Me.Label97.Text = "bis"
        Me.Label97.Name = "Label97"
        'Label108
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(450, 389)
        Me.Label108.Text = "Ausgang 7 / Frequenz"
        Me.Label108.Name = "Label108"
        'NumericUpDown_AnMAA7
        Me.NumericUpDown_AnMAA7.Location = New System.Drawing.Point(710, 385)
        Me.NumericUpDown_AnMAA7.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA7.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA7.Name = "NumericUpDown_AnMAA7"
        'TextBox_AnVoltA7
        Me.TextBox_AnVoltA7.Location = New System.Drawing.Point(760, 385)
        Me.TextBox_AnVoltA7.ReadOnly = True
        Me.TextBox_AnVoltA7.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA7.Name = "TextBox_AnVoltA7"
        'NumericUpDown_EndMAA7
        Me.NumericUpDown_EndMAA7.Location = New System.Drawing.Point(806, 385)
        Me.NumericUpDown_EndMAA7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA7.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA7.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA7.Name = "NumericUpDown_EndMAA7"
        'TextBox_EndVoltA7
        Me.TextBox_EndVoltA7.Location = New System.Drawing.Point(856, 385)
        Me.TextBox_EndVoltA7.ReadOnly = True
        Me.TextBox_EndVoltA7.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA7.Name = "TextBox_EndVoltA7"
        'ComboBox_EinhVA
        Me.ComboBox_EinhVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhVA.Location = New System.Drawing.Point(529, 351)
        Me.ComboBox_EinhVA.Size = New System.Drawing.Size(64, 29)
        Me.ComboBox_EinhVA.Items.AddRange(New Object() {"VA", "kVA", "MVA"})
        Me.ComboBox_EinhVA.Name = "ComboBox_EinhVA"
        'ComboBox_EinhVAR
        Me.ComboBox_EinhVAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhVAR.Location = New System.Drawing.Point(529, 230)
        Me.ComboBox_EinhVAR.Size = New System.Drawing.Size(64, 29)
        Me.ComboBox_EinhVAR.Items.AddRange(New Object() {"var", "kvar", "Mvar"})
        Me.ComboBox_EinhVAR.Name = "ComboBox_EinhVAR"
        'ComboBox_EinhW
        Me.ComboBox_EinhW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhW.Location = New System.Drawing.Point(529, 113)
        Me.ComboBox_EinhW.Size = New System.Drawing.Size(64, 29)
        Me.ComboBox_EinhW.Items.AddRange(New Object() {"W", "kW", "MW"})
        Me.ComboBox_EinhW.Name = "ComboBox_EinhW"
        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(451, 508)
        Me.Label148.Text = "induktiv"
        Me.Label148.Name = "Label148"
        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(352, 508)
        Me.Label147.Text = "kapazitiv"
        Me.Label147.Name = "Label147"
        'NumericUpDown_EndCos
        Me.NumericUpDown_EndCos.DecimalPlaces = 2
        Me.NumericUpDown_EndCos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_EndCos.Location = New System.Drawing.Point(442, 469)
        Me.NumericUpDown_EndCos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndCos.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_EndCos.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndCos.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown_EndCos.Name = "NumericUpDown_EndCos"
        'NumericUpDown_AnCos
        Me.NumericUpDown_AnCos.DecimalPlaces = 2
        Me.NumericUpDown_AnCos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_AnCos.Location = New System.Drawing.Point(343, 469)
        Me.NumericUpDown_AnCos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_AnCos.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_AnCos.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnCos.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown_AnCos.Name = "NumericUpDown_AnCos"
        'NumericUpDown_EndVA
        Me.NumericUpDown_EndVA.Location = New System.Drawing.Point(442, 351)
        Me.NumericUpDown_EndVA.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndVA.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndVA.Name = "NumericUpDown_EndVA"
        'NumericUpDown_AnVA
        Me.NumericUpDown_AnVA.Location = New System.Drawing.Point(343, 351)
        Me.NumericUpDown_AnVA.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnVA.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnVA.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnVA.Name = "NumericUpDown_AnVA"
        'NumericUpDown_EndVAR
        Me.NumericUpDown_EndVAR.Location = New System.Drawing.Point(442, 230)
        Me.NumericUpDown_EndVAR.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndVAR.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndVAR.Name = "NumericUpDown_EndVAR"
        'NumericUpDown_AnVAR
        Me.NumericUpDown_AnVAR.Location = New System.Drawing.Point(343, 230)
        Me.NumericUpDown_AnVAR.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnVAR.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnVAR.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnVAR.Name = "NumericUpDown_AnVAR"
        'NumericUpDown_EndWatt
        Me.NumericUpDown_EndWatt.Location = New System.Drawing.Point(442, 113)
        Me.NumericUpDown_EndWatt.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndWatt.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndWatt.Name = "NumericUpDown_EndWatt"
        'NumericUpDown_AnWatt
        Me.NumericUpDown_AnWatt.Location = New System.Drawing.Point(343, 113)
        Me.NumericUpDown_AnWatt.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnWatt.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnWatt.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnWatt.Name = "NumericUpDown_AnWatt"
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(463, 436)
        Me.Label123.Text = "bis"
        Me.Label123.Name = "Label123"
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(361, 436)
        Me.Label122.Text = "von"
        Me.Label122.Name = "Label122"
        'Label121
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(463, 319)
        Me.Label121.Text = "bis"
        Me.Label121.Name = "Label121"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(361, 319)
        Me.Label120.Text = "von"
        Me.Label120.Name = "Label120"
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(463, 198)
        Me.Label119.Text = "bis"
        Me.Label119.Name = "Label119"
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(361, 198)
        Me.Label118.Text = "von"
        Me.Label118.Name = "Label118"
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(461, 80)
        Me.Label117.Text = "bis"
        Me.Label117.Name = "Label117"
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(365, 80)
        Me.Label116.Text = "von"
        Me.Label116.Name = "Label116"
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(188, 471)
        Me.Label115.Text = "cos phi Summe"
        Me.Label115.Name = "Label115"
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(188, 353)
        Me.Label114.Text = "Scheinleistung Summe"
        Me.Label114.Name = "Label114"
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(188, 232)
        Me.Label113.Text = "Blindleistung Summe"
        Me.Label113.Name = "Label113"
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(188, 115)
        Me.Label112.Text = "Wirkleistung Summe"
        Me.Label112.Name = "Label112"
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(620, 20)
        Me.Label124.Text = "Ausgänge 8-11"
        Me.Label124.Name = "Label124"
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(625, 50)
        Me.Label125.Text = "von"
        Me.Label125.Name = "Label125"
        'Label126
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(721, 50)
        Me.Label126.Text = "bis"
        Me.Label126.Name = "Label126"
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(620, 80)
        Me.Label131.Text = "Ausgang 8 / Wirkleistung  Summe"
        Me.Label131.Name = "Label131"
        'NumericUpDown_AnMAA8
        Me.NumericUpDown_AnMAA8.Location = New System.Drawing.Point(620, 113)
        Me.NumericUpDown_AnMAA8.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA8.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA8.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA8.Name = "NumericUpDown_AnMAA8"
        'TextBox_AnVoltA8
        Me.TextBox_AnVoltA8.Location = New System.Drawing.Point(670, 113)
        Me.TextBox_AnVoltA8.ReadOnly = True
        Me.TextBox_AnVoltA8.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA8.Name = "TextBox_AnVoltA8"
        'NumericUpDown_EndMAA8
        Me.NumericUpDown_EndMAA8.Location = New System.Drawing.Point(716, 113)
        Me.NumericUpDown_EndMAA8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Name = "NumericUpDown_EndMAA8"
        'TextBox_EndVoltA8
        Me.TextBox_EndVoltA8.Location = New System.Drawing.Point(766, 113)
        Me.TextBox_EndVoltA8.ReadOnly = True
        Me.TextBox_EndVoltA8.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA8.Name = "TextBox_EndVoltA8"
        'Panel1
        Me.Panel1.Controls.Add(Me.Label149)
        Me.Panel1.Controls.Add(Me.RadioButton_A8_eins)
        Me.Panel1.Controls.Add(Me.RadioButton_A8_zwei)
        Me.Panel1.Location = New System.Drawing.Point(940, 80)
        Me.Panel1.Size = New System.Drawing.Size(120, 90)
        Me.Panel1.Name = "Panel1"
        'Label149
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(0, 0)
        Me.Label149.Text = "Ausgang 8"
        Me.Label149.Name = "Label149"
        'RadioButton_A8_eins
        Me.RadioButton_A8_eins.AutoSize = True
        Me.RadioButton_A8_eins.Location = New System.Drawing.Point(0, 28)
        Me.RadioButton_A8_eins.Checked = True
        Me.RadioButton_A8_eins.Text = "unipolar"
        Me.RadioButton_A8_eins.Name = "RadioButton_A8_eins"
        'RadioButton_A8_zwei
        Me.RadioButton_A8_zwei.AutoSize = True
        Me.RadioButton_A8_zwei.Location = New System.Drawing.Point(0, 56)
        Me.RadioButton_A8_zwei.Text = "bipolar"
        Me.RadioButton_A8_zwei.Name = "RadioButton_A8_zwei"
        'Label132
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(620, 197)
        Me.Label132.Text = "Ausgang 9 / Blindleistung  Summe"
        Me.Label132.Name = "Label132"
        'NumericUpDown_AnMAA9
        Me.NumericUpDown_AnMAA9.Location = New System.Drawing.Point(620, 230)
        Me.NumericUpDown_AnMAA9.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA9.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA9.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA9.Name = "NumericUpDown_AnMAA9"
        'TextBox_AnVoltA9
        Me.TextBox_AnVoltA9.Location = New System.Drawing.Point(670, 230)
        Me.TextBox_AnVoltA9.ReadOnly = True
        Me.TextBox_AnVoltA9.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA9.Name = "TextBox_AnVoltA9"
        'NumericUpDown_EndMAA9
        Me.NumericUpDown_EndMAA9.Location = New System.Drawing.Point(716, 230)
        Me.NumericUpDown_EndMAA9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Name = "NumericUpDown_EndMAA9"
        'TextBox_EndVoltA9
        Me.TextBox_EndVoltA9.Location = New System.Drawing.Point(766, 230)
        Me.TextBox_EndVoltA9.ReadOnly = True
        Me.TextBox_EndVoltA9.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA9.Name = "TextBox_EndVoltA9"
        'Panel2
        Me.Panel2.Controls.Add(Me.Label150)
        Me.Panel2.Controls.Add(Me.RadioButton_A9_eins)
        Me.Panel2.Controls.Add(Me.RadioButton_A9_zwei)
        Me.Panel2.Location = New System.Drawing.Point(940, 197)
        Me.Panel2.Size = New System.Drawing.Size(120, 90)
        Me.Panel2.Name = "Panel2"
        'Label150
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(0, 0)
        Me.Label150.Text = "Ausgang 9"
        Me.Label150.Name = "Label150"
        'RadioButton_A9_eins
        Me.RadioButton_A9_eins.AutoSize = True
        Me.RadioButton_A9_eins.Location = New System.Drawing.Point(0, 28)
        Me.RadioButton_A9_eins.Checked = True
        Me.RadioButton_A9_eins.Text = "unipolar"
        Me.RadioButton_A9_eins.Name = "RadioButton_A9_eins"
        'RadioButton_A9_zwei
        Me.RadioButton_A9_zwei.AutoSize = True
        Me.RadioButton_A9_zwei.Location = New System.Drawing.Point(0, 56)
        Me.RadioButton_A9_zwei.Text = "bipolar"
        Me.RadioButton_A9_zwei.Name = "RadioButton_A9_zwei"
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(620, 318)
        Me.Label133.Text = "Ausgang 10 / Scheinleistung  Summe"
        Me.Label133.Name = "Label133"
        'NumericUpDown_AnMAA10
        Me.NumericUpDown_AnMAA10.Location = New System.Drawing.Point(620, 351)
        Me.NumericUpDown_AnMAA10.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA10.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA10.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA10.Name = "NumericUpDown_AnMAA10"
        'TextBox_AnVoltA10
        Me.TextBox_AnVoltA10.Location = New System.Drawing.Point(670, 351)
        Me.TextBox_AnVoltA10.ReadOnly = True
        Me.TextBox_AnVoltA10.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA10.Name = "TextBox_AnVoltA10"
        'NumericUpDown_EndMAA10
        Me.NumericUpDown_EndMAA10.Location = New System.Drawing.Point(716, 351)
        Me.NumericUpDown_EndMAA10.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA10.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Name = "NumericUpDown_EndMAA10"
        'TextBox_EndVoltA10
        Me.TextBox_EndVoltA10.Location = New System.Drawing.Point(766, 351)
        Me.TextBox_EndVoltA10.ReadOnly = True
        Me.TextBox_EndVoltA10.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA10.Name = "TextBox_EndVoltA10"
        'Panel3
        Me.Panel3.Controls.Add(Me.Label151)
        Me.Panel3.Controls.Add(Me.RadioButton_A10_eins)
        Me.Panel3.Controls.Add(Me.RadioButton_A10_zwei)
        Me.Panel3.Location = New System.Drawing.Point(940, 318)
        Me.Panel3.Size = New System.Drawing.Size(120, 90)
        Me.Panel3.Name = "Panel3"
        'Label151
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(0, 0)
        Me.Label151.Text = "Ausgang 10"
        Me.Label151.Name = "Label151"
        'RadioButton_A10_eins
        Me.RadioButton_A10_eins.AutoSize = True
        Me.RadioButton_A10_eins.Location = New System.Drawing.Point(0, 28)
        Me.RadioButton_A10_eins.Checked = True
        Me.RadioButton_A10_eins.Text = "unipolar"
        Me.RadioButton_A10_eins.Name = "RadioButton_A10_eins"
        'RadioButton_A10_zwei
        Me.RadioButton_A10_zwei.AutoSize = True
        Me.RadioButton_A10_zwei.Location = New System.Drawing.Point(0, 56)
        Me.RadioButton_A10_zwei.Text = "bipolar"
        Me.RadioButton_A10_zwei.Name = "RadioButton_A10_zwei"
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(620, 436)
        Me.Label134.Text = "Ausgang 11 / cos phi Summe"
        Me.Label134.Name = "Label134"
        'NumericUpDown_AnMAA11
        Me.NumericUpDown_AnMAA11.Location = New System.Drawing.Point(620, 469)
        Me.NumericUpDown_AnMAA11.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA11.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA11.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA11.Name = "NumericUpDown_AnMAA11"
        'TextBox_AnVoltA11
        Me.TextBox_AnVoltA11.Location = New System.Drawing.Point(670, 469)
        Me.TextBox_AnVoltA11.ReadOnly = True
        Me.TextBox_AnVoltA11.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA11.Name = "TextBox_AnVoltA11"
        'NumericUpDown_EndMAA11
        Me.NumericUpDown_EndMAA11.Location = New System.Drawing.Point(716, 469)
        Me.NumericUpDown_EndMAA11.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA11.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Name = "NumericUpDown_EndMAA11"
        'TextBox_EndVoltA11
        Me.TextBox_EndVoltA11.Location = New System.Drawing.Point(766, 469)
        Me.TextBox_EndVoltA11.ReadOnly = True
        Me.TextBox_EndVoltA11.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA11.Name = "TextBox_EndVoltA11"
        'Panel4
        Me.Panel4.Controls.Add(Me.Label152)
        Me.Panel4.Controls.Add(Me.RadioButton_A11_eins)
        Me.Panel4.Controls.Add(Me.RadioButton_A11_zwei)
        Me.Panel4.Location = New System.Drawing.Point(940, 436)
        Me.Panel4.Size = New System.Drawing.Size(120, 90)
        Me.Panel4.Name = "Panel4"
        'Label152
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(0, 0)
        Me.Label152.Text = "Ausgang 11"
        Me.Label152.Name = "Label152"
        'RadioButton_A11_eins
        Me.RadioButton_A11_eins.AutoSize = True
        Me.RadioButton_A11_eins.Location = New System.Drawing.Point(0, 28)
        Me.RadioButton_A11_eins.Checked = True
        Me.RadioButton_A11_eins.Text = "unipolar"
        Me.RadioButton_A11_eins.Name = "RadioButton_A11_eins"
        'RadioButton_A11_zwei
        Me.RadioButton_A11_zwei.AutoSize = True
        Me.RadioButton_A11_zwei.Location = New System.Drawing.Point(0, 56)
        Me.RadioButton_A11_zwei.Text = "bipolar"
        Me.RadioButton_A11_zwei.Name = "RadioButton_A11_zwei"
        'ProgressBar1
        Me.ProgressBar1.Location = New System.Drawing.Point(774, 9)
        Me.ProgressBar1.Size = New System.Drawing.Size(153, 16)
        Me.ProgressBar1.Visible = False
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 676)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi-E11-MU Tool"
        CType(Me.NumericUpDown_KVARH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_KWH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Primärspg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Primärstrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndVAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnVAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndWatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnWatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents Label48 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents DomainUpDown7 As DomainUpDown
    Friend WithEvents DomainUpDown8 As DomainUpDown
    Friend WithEvents DomainUpDown9 As DomainUpDown
    Friend WithEvents DomainUpDown10 As DomainUpDown
    Friend WithEvents DomainUpDown11 As DomainUpDown
    Friend WithEvents DomainUpDown12 As DomainUpDown
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label53 As Label
    Friend WithEvents NumericUpDown_Primärspg As NumericUpDown
    Friend WithEvents Label55 As Label
    Friend WithEvents ComboBox_Eingangsspg As ComboBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA3 As NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA2 As NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA2 As NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA1 As NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA1 As NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA3 As NumericUpDown
    Friend WithEvents Label62 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents NumericUpDown_SpgL3 As NumericUpDown
    Friend WithEvents NumericUpDown_SpgL2 As NumericUpDown
    Friend WithEvents NumericUpDown_SpgL1 As NumericUpDown
    Friend WithEvents Label64 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents NumericUpDown_StromL3 As NumericUpDown
    Friend WithEvents NumericUpDown_StromL2 As NumericUpDown
    Friend WithEvents NumericUpDown_StromL1 As NumericUpDown
    Friend WithEvents Label65 As Label
    Friend WithEvents TextBox_EndVoltA6 As TextBox
    Friend WithEvents TextBox_AnVoltA6 As TextBox
    Friend WithEvents TextBox_EndVoltA5 As TextBox
    Friend WithEvents TextBox_AnVoltA5 As TextBox
    Friend WithEvents TextBox_EndVoltA4 As TextBox
    Friend WithEvents TextBox_AnVoltA4 As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents NumericUpDown_EndMAA6 As NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA6 As NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA5 As NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA5 As NumericUpDown
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_EndCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndVAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnVAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndWatt As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnWatt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AnMAA8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_AnVoltA8 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_EndMAA8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_EndVoltA8 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_A8_eins As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A8_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AnMAA9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_AnVoltA9 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_EndMAA9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_EndVoltA9 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AnMAA10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_AnVoltA10 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_EndMAA10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_EndVoltA10 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AnMAA11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_AnVoltA11 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_EndMAA11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_EndVoltA11 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
