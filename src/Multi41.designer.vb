<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Multi41
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Multi41))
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
        Me.Leistung = New System.Windows.Forms.TabPage()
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
        Me.Frequenz = New System.Windows.Forms.TabPage()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.NumericUpDown_EndFreq = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnFreq = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Spannung = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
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
        Me.Strom = New System.Windows.Forms.TabPage()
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
        Me.Allgemein = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_KVARH = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_KWH = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox_Hostname = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Ausgänge = New System.Windows.Forms.TabPage()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton_A11_zwei = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A11_eins = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton_A10_zwei = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A10_eins = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton_A9_zwei = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A9_eins = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton_A8_zwei = New System.Windows.Forms.RadioButton()
        Me.RadioButton_A8_eins = New System.Windows.Forms.RadioButton()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TextBox_EndVoltA11 = New System.Windows.Forms.TextBox()
        Me.TextBox_AnVoltA11 = New System.Windows.Forms.TextBox()
        Me.TextBox_EndVoltA10 = New System.Windows.Forms.TextBox()
        Me.TextBox_AnVoltA10 = New System.Windows.Forms.TextBox()
        Me.TextBox_EndVoltA9 = New System.Windows.Forms.TextBox()
        Me.TextBox_AnVoltA9 = New System.Windows.Forms.TextBox()
        Me.TextBox_AnVoltA8 = New System.Windows.Forms.TextBox()
        Me.TextBox_EndVoltA8 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_EndMAA11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnMAA11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EndMAA10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnMAA10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EndMAA9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnMAA9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EndMAA8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_AnMAA8 = New System.Windows.Forms.NumericUpDown()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.ComboBox_Aus4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Aus3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Aus2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Aus1 = New System.Windows.Forms.ComboBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.DomainUpDown7 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown8 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown9 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown10 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown11 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown12 = New System.Windows.Forms.DomainUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MenuStrip1.SuspendLayout()
        Me.Leistung.SuspendLayout()
        CType(Me.NumericUpDown_EndCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndVAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnVAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndWatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnWatt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frequenz.SuspendLayout()
        CType(Me.NumericUpDown_EndFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Spannung.SuspendLayout()
        CType(Me.NumericUpDown_SpgL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Primärspg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Strom.SuspendLayout()
        CType(Me.NumericUpDown_StromL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Primärstrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Allgemein.SuspendLayout()
        CType(Me.NumericUpDown_KVARH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_KWH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Ausgänge.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown_EndMAA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.MesswerteToolStripMenuItem, Me.KonfigSendenToolStripMenuItem, Me.KonfigurationAuslesenToolStripMenuItem, Me.SpracheToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(936, 29)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        'DateiToolStripMenuItem
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffnenToolStripMenuItem1, Me.toolStripSeparator, Me.SpeichernToolStripMenuItem1, Me.SpeichernunterToolStripMenuItem1, Me.toolStripSeparator1, Me.DruckenToolStripMenuItem1, Me.toolStripSeparator2, Me.BeendenToolStripMenuItem1})
        Me.DateiToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(68, 25)
        Me.DateiToolStripMenuItem.Text = "Datei"
        'ÖffnenToolStripMenuItem1
        Me.ÖffnenToolStripMenuItem1.Image = CType(resources.GetObject("ÖffnenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ÖffnenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ÖffnenToolStripMenuItem1.Name = "ÖffnenToolStripMenuItem1"
        Me.ÖffnenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem1.Size = New System.Drawing.Size(257, 34)
        Me.ÖffnenToolStripMenuItem1.Text = "Öffnen"
        'toolStripSeparator
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(254, 6)
        'SpeichernToolStripMenuItem1
        Me.SpeichernToolStripMenuItem1.Image = CType(resources.GetObject("SpeichernToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SpeichernToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpeichernToolStripMenuItem1.Name = "SpeichernToolStripMenuItem1"
        Me.SpeichernToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem1.Size = New System.Drawing.Size(257, 34)
        Me.SpeichernToolStripMenuItem1.Text = "Speichern"
        'SpeichernunterToolStripMenuItem1
        Me.SpeichernunterToolStripMenuItem1.Name = "SpeichernunterToolStripMenuItem1"
        Me.SpeichernunterToolStripMenuItem1.Size = New System.Drawing.Size(257, 34)
        Me.SpeichernunterToolStripMenuItem1.Text = "Speichern unter"
        'toolStripSeparator1
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(254, 6)
        'DruckenToolStripMenuItem1
        Me.DruckenToolStripMenuItem1.Image = CType(resources.GetObject("DruckenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DruckenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DruckenToolStripMenuItem1.Name = "DruckenToolStripMenuItem1"
        Me.DruckenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem1.Size = New System.Drawing.Size(257, 34)
        Me.DruckenToolStripMenuItem1.Text = "Drucken"
        'toolStripSeparator2
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(254, 6)
        'BeendenToolStripMenuItem1
        Me.BeendenToolStripMenuItem1.Name = "BeendenToolStripMenuItem1"
        Me.BeendenToolStripMenuItem1.Size = New System.Drawing.Size(257, 34)
        Me.BeendenToolStripMenuItem1.Text = "Beenden"
        'MesswerteToolStripMenuItem
        Me.MesswerteToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MesswerteToolStripMenuItem.Name = "MesswerteToolStripMenuItem"
        Me.MesswerteToolStripMenuItem.Size = New System.Drawing.Size(113, 25)
        Me.MesswerteToolStripMenuItem.Text = "Messwerte"
        'KonfigSendenToolStripMenuItem
        Me.KonfigSendenToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KonfigSendenToolStripMenuItem.Name = "KonfigSendenToolStripMenuItem"
        Me.KonfigSendenToolStripMenuItem.Size = New System.Drawing.Size(196, 25)
        Me.KonfigSendenToolStripMenuItem.Text = "Konfiguration senden"
        'KonfigurationAuslesenToolStripMenuItem
        Me.KonfigurationAuslesenToolStripMenuItem.Name = "KonfigurationAuslesenToolStripMenuItem"
        Me.KonfigurationAuslesenToolStripMenuItem.Size = New System.Drawing.Size(209, 25)
        Me.KonfigurationAuslesenToolStripMenuItem.Text = "Konfiguration auslesen"
        'SpracheToolStripMenuItem
        Me.SpracheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglischToolStripMenuItem})
        Me.SpracheToolStripMenuItem.Name = "SpracheToolStripMenuItem"
        Me.SpracheToolStripMenuItem.Size = New System.Drawing.Size(93, 25)
        Me.SpracheToolStripMenuItem.Text = "Sprache"
        'EnglischToolStripMenuItem
        Me.EnglischToolStripMenuItem.Name = "EnglischToolStripMenuItem"
        Me.EnglischToolStripMenuItem.Size = New System.Drawing.Size(176, 34)
        Me.EnglischToolStripMenuItem.Text = "englisch"
        'HilfeToolStripMenuItem
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SuchenToolStripMenuItem, Me.toolStripSeparator5, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.HilfeToolStripMenuItem.ShowShortcutKeys = False
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(62, 25)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        'InhaltToolStripMenuItem
        Me.InhaltToolStripMenuItem.Name = "InhaltToolStripMenuItem"
        Me.InhaltToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.InhaltToolStripMenuItem.Size = New System.Drawing.Size(254, 34)
        Me.InhaltToolStripMenuItem.Text = "Hilfe"
        'IndexToolStripMenuItem
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(254, 34)
        Me.IndexToolStripMenuItem.Text = "Anschlussbilder"
        'SuchenToolStripMenuItem
        Me.SuchenToolStripMenuItem.Name = "SuchenToolStripMenuItem"
        Me.SuchenToolStripMenuItem.Size = New System.Drawing.Size(254, 34)
        Me.SuchenToolStripMenuItem.Text = "Technische Daten"
        'toolStripSeparator5
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(251, 6)
        'InfoToolStripMenuItem
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(254, 34)
        Me.InfoToolStripMenuItem.Text = "Info"
        'SaveFileDialog1
        Me.SaveFileDialog1.Filter = "Konfigurationsdateien (*.cfg)|*.cfg"
        'Leistung
        Me.Leistung.AutoScroll = True
        Me.Leistung.BackColor = System.Drawing.Color.LightGray
        Me.Leistung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.Leistung.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Leistung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Leistung.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Leistung.Location = New System.Drawing.Point(4, 50)
        Me.Leistung.Name = "Leistung"
        Me.Leistung.Padding = New System.Windows.Forms.Padding(3)
        Me.Leistung.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Leistung.Size = New System.Drawing.Size(928, 598)
        Me.Leistung.TabIndex = 5
        Me.Leistung.Text = "Leistung / cos phi"
        'ComboBox_EinhVA
        Me.ComboBox_EinhVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhVA.FormattingEnabled = True
        Me.ComboBox_EinhVA.Items.AddRange(New Object() {"VA", "kVA", "MVA"})
        Me.ComboBox_EinhVA.Location = New System.Drawing.Point(529, 351)
        Me.ComboBox_EinhVA.Name = "ComboBox_EinhVA"
        Me.ComboBox_EinhVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_EinhVA.Size = New System.Drawing.Size(64, 29)
        Me.ComboBox_EinhVA.TabIndex = 75
        'ComboBox_EinhVAR
        Me.ComboBox_EinhVAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhVAR.FormattingEnabled = True
        Me.ComboBox_EinhVAR.Items.AddRange(New Object() {"var", "kvar", "Mvar"})
        Me.ComboBox_EinhVAR.Location = New System.Drawing.Point(529, 230)
        Me.ComboBox_EinhVAR.Name = "ComboBox_EinhVAR"
        Me.ComboBox_EinhVAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_EinhVAR.Size = New System.Drawing.Size(64, 29)
        Me.ComboBox_EinhVAR.TabIndex = 74
        'ComboBox_EinhW
        Me.ComboBox_EinhW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhW.FormattingEnabled = True
        Me.ComboBox_EinhW.Items.AddRange(New Object() {"W", "kW", "MW"})
        Me.ComboBox_EinhW.Location = New System.Drawing.Point(529, 113)
        Me.ComboBox_EinhW.Name = "ComboBox_EinhW"
        Me.ComboBox_EinhW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_EinhW.Size = New System.Drawing.Size(64, 29)
        Me.ComboBox_EinhW.TabIndex = 73
        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label148.Location = New System.Drawing.Point(451, 508)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(70, 20)
        Me.Label148.TabIndex = 64
        Me.Label148.Text = "induktiv"
        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label147.Location = New System.Drawing.Point(352, 508)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(79, 20)
        Me.Label147.TabIndex = 63
        Me.Label147.Text = "kapazitiv"
        'NumericUpDown_EndCos
        Me.NumericUpDown_EndCos.DecimalPlaces = 2
        Me.NumericUpDown_EndCos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndCos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_EndCos.Location = New System.Drawing.Point(442, 469)
        Me.NumericUpDown_EndCos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndCos.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_EndCos.Name = "NumericUpDown_EndCos"
        Me.NumericUpDown_EndCos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndCos.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndCos.TabIndex = 26
        Me.NumericUpDown_EndCos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndCos, "0,1 - 1,0")
        Me.NumericUpDown_EndCos.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        'NumericUpDown_AnCos
        Me.NumericUpDown_AnCos.DecimalPlaces = 2
        Me.NumericUpDown_AnCos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnCos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_AnCos.Location = New System.Drawing.Point(343, 469)
        Me.NumericUpDown_AnCos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_AnCos.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_AnCos.Name = "NumericUpDown_AnCos"
        Me.NumericUpDown_AnCos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnCos.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnCos.TabIndex = 25
        Me.NumericUpDown_AnCos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnCos, "0,1 - 1,0")
        Me.NumericUpDown_AnCos.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        'NumericUpDown_EndVA
        Me.NumericUpDown_EndVA.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndVA.Location = New System.Drawing.Point(442, 351)
        Me.NumericUpDown_EndVA.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndVA.Name = "NumericUpDown_EndVA"
        Me.NumericUpDown_EndVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndVA.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndVA.TabIndex = 24
        Me.NumericUpDown_EndVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndVA, "0-50000 VA/kVA/MVA")
        'NumericUpDown_AnVA
        Me.NumericUpDown_AnVA.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnVA.Location = New System.Drawing.Point(343, 351)
        Me.NumericUpDown_AnVA.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnVA.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnVA.Name = "NumericUpDown_AnVA"
        Me.NumericUpDown_AnVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnVA.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnVA.TabIndex = 23
        Me.NumericUpDown_AnVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnVA, "-50000-0 VA/kVA/MVA")
        'NumericUpDown_EndVAR
        Me.NumericUpDown_EndVAR.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndVAR.Location = New System.Drawing.Point(442, 230)
        Me.NumericUpDown_EndVAR.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndVAR.Name = "NumericUpDown_EndVAR"
        Me.NumericUpDown_EndVAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndVAR.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndVAR.TabIndex = 22
        Me.NumericUpDown_EndVAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndVAR, "0-50000 var/kvar/Mvar")
        'NumericUpDown_AnVAR
        Me.NumericUpDown_AnVAR.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnVAR.Location = New System.Drawing.Point(343, 230)
        Me.NumericUpDown_AnVAR.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnVAR.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnVAR.Name = "NumericUpDown_AnVAR"
        Me.NumericUpDown_AnVAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnVAR.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnVAR.TabIndex = 21
        Me.NumericUpDown_AnVAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnVAR, "-50000-0 var/kvar/Mvar")
        'NumericUpDown_EndWatt
        Me.NumericUpDown_EndWatt.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndWatt.Location = New System.Drawing.Point(442, 113)
        Me.NumericUpDown_EndWatt.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndWatt.Name = "NumericUpDown_EndWatt"
        Me.NumericUpDown_EndWatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndWatt.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_EndWatt.TabIndex = 20
        Me.NumericUpDown_EndWatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndWatt, "0-50000 W/kW/MW")
        'NumericUpDown_AnWatt
        Me.NumericUpDown_AnWatt.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnWatt.Location = New System.Drawing.Point(343, 113)
        Me.NumericUpDown_AnWatt.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnWatt.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnWatt.Name = "NumericUpDown_AnWatt"
        Me.NumericUpDown_AnWatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnWatt.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_AnWatt.TabIndex = 19
        Me.NumericUpDown_AnWatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnWatt, " -50000-0 W/kW/MW")
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(463, 436)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(32, 20)
        Me.Label123.TabIndex = 11
        Me.Label123.Text = "bis"
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(361, 436)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(37, 20)
        Me.Label122.TabIndex = 10
        Me.Label122.Text = "von"
        'Label121
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(463, 319)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(32, 20)
        Me.Label121.TabIndex = 9
        Me.Label121.Text = "bis"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(361, 319)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(37, 20)
        Me.Label120.TabIndex = 8
        Me.Label120.Text = "von"
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(463, 198)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(32, 20)
        Me.Label119.TabIndex = 7
        Me.Label119.Text = "bis"
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(361, 198)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(37, 20)
        Me.Label118.TabIndex = 6
        Me.Label118.Text = "von"
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(461, 80)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(32, 20)
        Me.Label117.TabIndex = 5
        Me.Label117.Text = "bis"
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(365, 80)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(43, 21)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "von"
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(188, 471)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(146, 21)
        Me.Label115.TabIndex = 3
        Me.Label115.Text = "cos phi Summe"
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(188, 353)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(213, 21)
        Me.Label114.TabIndex = 2
        Me.Label114.Text = "Scheinleistung Summe"
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(188, 232)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(198, 21)
        Me.Label113.TabIndex = 1
        Me.Label113.Text = "Blindleistung Summe"
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(188, 115)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(192, 21)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "Wirkleistung Summe"
        'Frequenz
        Me.Frequenz.AutoScroll = True
        Me.Frequenz.BackColor = System.Drawing.Color.LightGray
        Me.Frequenz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Frequenz.Controls.Add(Me.Label111)
        Me.Frequenz.Controls.Add(Me.Label110)
        Me.Frequenz.Controls.Add(Me.Label109)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_EndFreq)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_AnFreq)
        Me.Frequenz.Controls.Add(Me.Label104)
        Me.Frequenz.Controls.Add(Me.Label103)
        Me.Frequenz.Controls.Add(Me.Label102)
        Me.Frequenz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frequenz.Location = New System.Drawing.Point(4, 50)
        Me.Frequenz.Name = "Frequenz"
        Me.Frequenz.Padding = New System.Windows.Forms.Padding(3)
        Me.Frequenz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frequenz.Size = New System.Drawing.Size(928, 598)
        Me.Frequenz.TabIndex = 4
        Me.Frequenz.Text = "Frequenz"
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(380, 106)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(92, 21)
        Me.Label111.TabIndex = 19
        Me.Label111.Text = "Frequenz"
        'Label110
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(509, 187)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(31, 21)
        Me.Label110.TabIndex = 18
        Me.Label110.Text = "Hz"
        'Label109
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(366, 187)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(31, 21)
        Me.Label109.TabIndex = 17
        Me.Label109.Text = "Hz"
        'NumericUpDown_EndFreq
        Me.NumericUpDown_EndFreq.Location = New System.Drawing.Point(457, 185)
        Me.NumericUpDown_EndFreq.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_EndFreq.Name = "NumericUpDown_EndFreq"
        Me.NumericUpDown_EndFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndFreq.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndFreq.TabIndex = 16
        Me.NumericUpDown_EndFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndFreq, "max. 100 Hz")
        Me.NumericUpDown_EndFreq.Value = New Decimal(New Integer() {55, 0, 0, 0})
        'NumericUpDown_AnFreq
        Me.NumericUpDown_AnFreq.Location = New System.Drawing.Point(314, 185)
        Me.NumericUpDown_AnFreq.Name = "NumericUpDown_AnFreq"
        Me.NumericUpDown_AnFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnFreq.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnFreq.TabIndex = 15
        Me.NumericUpDown_AnFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnFreq, "min. 0 Hz")
        Me.NumericUpDown_AnFreq.Value = New Decimal(New Integer() {45, 0, 0, 0})
        'Label104
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(265, 255)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(431, 63)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = "Für eine höhere Auflösung der Frequenzmessung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "können Teilbereiche (z.B. 45-55 Hz) gewähl" & _
    "t werden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die kleinste Messspanne beträgt 10 Hz."
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(466, 145)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(36, 21)
        Me.Label103.TabIndex = 8
        Me.Label103.Text = "bis"
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(323, 145)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(43, 21)
        Me.Label102.TabIndex = 7
        Me.Label102.Text = "von"
        'Spannung
        Me.Spannung.AutoScroll = True
        Me.Spannung.BackColor = System.Drawing.Color.LightGray
        Me.Spannung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Spannung.Controls.Add(Me.Label8)
        Me.Spannung.Controls.Add(Me.Label161)
        Me.Spannung.Controls.Add(Me.Label160)
        Me.Spannung.Controls.Add(Me.Label159)
        Me.Spannung.Controls.Add(Me.Label107)
        Me.Spannung.Controls.Add(Me.Label106)
        Me.Spannung.Controls.Add(Me.Label105)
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
        Me.Spannung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Spannung.Location = New System.Drawing.Point(4, 50)
        Me.Spannung.Name = "Spannung"
        Me.Spannung.Padding = New System.Windows.Forms.Padding(3)
        Me.Spannung.Size = New System.Drawing.Size(928, 598)
        Me.Spannung.TabIndex = 3
        Me.Spannung.Text = "Spannung L1, L2, L3"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(127, 527)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(1025, 21)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Achtung! Bei Spannungsmessung zwischen den Phasen müssen die zugehörigen Ausgänge " & _
    "gleich konfiguriert sein!"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label161
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(270, 468)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(49, 21)
        Me.Label161.TabIndex = 50
        Me.Label161.Text = "L3-N"
        'Label160
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(270, 389)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(49, 21)
        Me.Label160.TabIndex = 49
        Me.Label160.Text = "L2-N"
        'Label159
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(270, 304)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(49, 21)
        Me.Label159.TabIndex = 48
        Me.Label159.Text = "L1-N"
        'Label107
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(414, 468)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(21, 21)
        Me.Label107.TabIndex = 47
        Me.Label107.Text = "V"
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(414, 389)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(21, 21)
        Me.Label106.TabIndex = 46
        Me.Label106.Text = "V"
        'Label105
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(414, 305)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 21)
        Me.Label105.TabIndex = 45
        Me.Label105.Text = "V"
        'RadioButton_L_L
        Me.RadioButton_L_L.AutoSize = True
        Me.RadioButton_L_L.Location = New System.Drawing.Point(363, 232)
        Me.RadioButton_L_L.Name = "RadioButton_L_L"
        Me.RadioButton_L_L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton_L_L.Size = New System.Drawing.Size(203, 25)
        Me.RadioButton_L_L.TabIndex = 44
        Me.RadioButton_L_L.Text = "L1-L2 / L2-L3 / L3-L1"
        Me.RadioButton_L_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton_L_L.UseVisualStyleBackColor = True
        'RadioButton_L_N
        Me.RadioButton_L_N.AutoSize = True
        Me.RadioButton_L_N.Checked = True
        Me.RadioButton_L_N.Location = New System.Drawing.Point(201, 232)
        Me.RadioButton_L_N.Name = "RadioButton_L_N"
        Me.RadioButton_L_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton_L_N.Size = New System.Drawing.Size(182, 25)
        Me.RadioButton_L_N.TabIndex = 43
        Me.RadioButton_L_N.TabStop = True
        Me.RadioButton_L_N.Text = "L1-N / L2-N / L3-N"
        Me.RadioButton_L_N.UseVisualStyleBackColor = True
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(200, 194)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(276, 21)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Spannungsmessung zwischen"
        'NumericUpDown_SpgL3
        Me.NumericUpDown_SpgL3.Location = New System.Drawing.Point(332, 463)
        Me.NumericUpDown_SpgL3.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Name = "NumericUpDown_SpgL3"
        Me.NumericUpDown_SpgL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_SpgL3.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_SpgL3.TabIndex = 14
        Me.NumericUpDown_SpgL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_SpgL3, "max. 60000 V")
        Me.NumericUpDown_SpgL3.Value = New Decimal(New Integer() {230, 0, 0, 0})
        'NumericUpDown_SpgL2
        Me.NumericUpDown_SpgL2.Location = New System.Drawing.Point(332, 382)
        Me.NumericUpDown_SpgL2.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Name = "NumericUpDown_SpgL2"
        Me.NumericUpDown_SpgL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_SpgL2.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_SpgL2.TabIndex = 13
        Me.NumericUpDown_SpgL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_SpgL2, "max. 60000 V")
        Me.NumericUpDown_SpgL2.Value = New Decimal(New Integer() {230, 0, 0, 0})
        'NumericUpDown_SpgL1
        Me.NumericUpDown_SpgL1.Location = New System.Drawing.Point(332, 300)
        Me.NumericUpDown_SpgL1.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Name = "NumericUpDown_SpgL1"
        Me.NumericUpDown_SpgL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_SpgL1.Size = New System.Drawing.Size(76, 28)
        Me.NumericUpDown_SpgL1.TabIndex = 12
        Me.NumericUpDown_SpgL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_SpgL1, "max. 60000 V")
        Me.NumericUpDown_SpgL1.Value = New Decimal(New Integer() {230, 0, 0, 0})
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(200, 468)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 21)
        Me.Label64.TabIndex = 11
        Me.Label64.Text = "Spannung"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(200, 389)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(92, 21)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "Spannung"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(201, 304)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 21)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Spannung"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(555, 120)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(419, 42)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "Achtung! Bei Verwendung von Spannungswandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bitte immer die Primärspannung einge" & _
    "ben!"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NumericUpDown_Primärspg
        Me.NumericUpDown_Primärspg.Location = New System.Drawing.Point(453, 120)
        Me.NumericUpDown_Primärspg.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Name = "NumericUpDown_Primärspg"
        Me.NumericUpDown_Primärspg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_Primärspg.Size = New System.Drawing.Size(80, 28)
        Me.NumericUpDown_Primärspg.TabIndex = 3
        Me.NumericUpDown_Primärspg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Primärspg, "max. 60000 V")
        Me.NumericUpDown_Primärspg.Value = New Decimal(New Integer() {500, 0, 0, 0})
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(200, 128)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(291, 21)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Wandler-Primärspannung in Volt"
        'ComboBox_Eingangsspg
        Me.ComboBox_Eingangsspg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Eingangsspg.FormattingEnabled = True
        Me.ComboBox_Eingangsspg.Items.AddRange(New Object() {"direkt", "über Spannungswandler, Sekundärspg. 100V", "über Spannungswandler, Sekundärspg. 110V", "über Spannungswandler, Sekundärspg. 120V"})
        Me.ComboBox_Eingangsspg.Location = New System.Drawing.Point(200, 89)
        Me.ComboBox_Eingangsspg.Name = "ComboBox_Eingangsspg"
        Me.ComboBox_Eingangsspg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Eingangsspg.Size = New System.Drawing.Size(333, 29)
        Me.ComboBox_Eingangsspg.TabIndex = 1
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(200, 55)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(177, 21)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Eingangsspannung"
        'Strom
        Me.Strom.AutoScroll = True
        Me.Strom.BackColor = System.Drawing.Color.LightGray
        Me.Strom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.Strom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Strom.Location = New System.Drawing.Point(4, 50)
        Me.Strom.Name = "Strom"
        Me.Strom.Padding = New System.Windows.Forms.Padding(3)
        Me.Strom.Size = New System.Drawing.Size(928, 598)
        Me.Strom.TabIndex = 2
        Me.Strom.Text = "Strom L1, L2, L3"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(569, 170)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(375, 42)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Achtung! Bei Verwendung von Stromwandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bitte immer den Primärstrom eingeben" & _
    "!"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ComboBox_StromL3
        Me.ComboBox_StromL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_StromL3.FormattingEnabled = True
        Me.ComboBox_StromL3.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL3.Location = New System.Drawing.Point(386, 451)
        Me.ComboBox_StromL3.Name = "ComboBox_StromL3"
        Me.ComboBox_StromL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_StromL3.Size = New System.Drawing.Size(59, 29)
        Me.ComboBox_StromL3.TabIndex = 58
        'ComboBox_StromL2
        Me.ComboBox_StromL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_StromL2.FormattingEnabled = True
        Me.ComboBox_StromL2.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL2.Location = New System.Drawing.Point(385, 351)
        Me.ComboBox_StromL2.Name = "ComboBox_StromL2"
        Me.ComboBox_StromL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_StromL2.Size = New System.Drawing.Size(59, 29)
        Me.ComboBox_StromL2.TabIndex = 57
        'ComboBox_StromL1
        Me.ComboBox_StromL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_StromL1.FormattingEnabled = True
        Me.ComboBox_StromL1.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL1.Location = New System.Drawing.Point(386, 254)
        Me.ComboBox_StromL1.Name = "ComboBox_StromL1"
        Me.ComboBox_StromL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_StromL1.Size = New System.Drawing.Size(59, 29)
        Me.ComboBox_StromL1.TabIndex = 56
        'NumericUpDown_StromL3
        Me.NumericUpDown_StromL3.Location = New System.Drawing.Point(301, 451)
        Me.NumericUpDown_StromL3.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_StromL3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL3.Name = "NumericUpDown_StromL3"
        Me.NumericUpDown_StromL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_StromL3.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_StromL3.TabIndex = 55
        Me.NumericUpDown_StromL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_StromL3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'NumericUpDown_StromL2
        Me.NumericUpDown_StromL2.Location = New System.Drawing.Point(301, 351)
        Me.NumericUpDown_StromL2.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_StromL2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL2.Name = "NumericUpDown_StromL2"
        Me.NumericUpDown_StromL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_StromL2.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_StromL2.TabIndex = 54
        Me.NumericUpDown_StromL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_StromL2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'NumericUpDown_StromL1
        Me.NumericUpDown_StromL1.Location = New System.Drawing.Point(301, 254)
        Me.NumericUpDown_StromL1.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_StromL1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL1.Name = "NumericUpDown_StromL1"
        Me.NumericUpDown_StromL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_StromL1.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_StromL1.TabIndex = 53
        Me.NumericUpDown_StromL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_StromL1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(222, 457)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 21)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Strom L3"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(222, 359)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 21)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Strom L2"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(222, 261)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 21)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Strom L1"
        'NumericUpDown_Primärstrom
        Me.NumericUpDown_Primärstrom.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown_Primärstrom.Location = New System.Drawing.Point(458, 176)
        Me.NumericUpDown_Primärstrom.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Name = "NumericUpDown_Primärstrom"
        Me.NumericUpDown_Primärstrom.Size = New System.Drawing.Size(78, 28)
        Me.NumericUpDown_Primärstrom.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Primärstrom, "max. 50000 A")
        Me.NumericUpDown_Primärstrom.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown_Primärstrom.Value = New Decimal(New Integer() {500, 0, 0, 0})
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(222, 178)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(291, 21)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Wandler-Primärstrom in Ampere"
        'ComboBox_Eingangsstrom
        Me.ComboBox_Eingangsstrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Eingangsstrom.FormattingEnabled = True
        Me.ComboBox_Eingangsstrom.Items.AddRange(New Object() {"direkt, max. 2A", "direkt, max. 6A", "über Stromwandler, Sekundärstrom 1A", "über Stromwandler, Sekundärstrom 5A"})
        Me.ComboBox_Eingangsstrom.Location = New System.Drawing.Point(222, 125)
        Me.ComboBox_Eingangsstrom.Name = "ComboBox_Eingangsstrom"
        Me.ComboBox_Eingangsstrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Eingangsstrom.Size = New System.Drawing.Size(312, 29)
        Me.ComboBox_Eingangsstrom.TabIndex = 1
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(222, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 21)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Eingangsstrom"
        'Allgemein
        Me.Allgemein.AutoScroll = True
        Me.Allgemein.BackColor = System.Drawing.Color.LightGray
        Me.Allgemein.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Allgemein.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Allgemein.Controls.Add(Me.NumericUpDown_KVARH)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_KWH)
        Me.Allgemein.Controls.Add(Me.Label9)
        Me.Allgemein.Controls.Add(Me.Label157)
        Me.Allgemein.Controls.Add(Me.TextBox_Hostname)
        Me.Allgemein.Controls.Add(Me.Label156)
        Me.Allgemein.Controls.Add(Me.Label7)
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
        Me.Allgemein.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Allgemein.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Allgemein.Location = New System.Drawing.Point(4, 50)
        Me.Allgemein.Name = "Allgemein"
        Me.Allgemein.Padding = New System.Windows.Forms.Padding(3)
        Me.Allgemein.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Allgemein.Size = New System.Drawing.Size(928, 593)
        Me.Allgemein.TabIndex = 0
        Me.Allgemein.Text = "Optionen"
        'NumericUpDown_KVARH
        Me.NumericUpDown_KVARH.Location = New System.Drawing.Point(691, 264)
        Me.NumericUpDown_KVARH.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown_KVARH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_KVARH.Name = "NumericUpDown_KVARH"
        Me.NumericUpDown_KVARH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_KVARH.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_KVARH.TabIndex = 46
        Me.NumericUpDown_KVARH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_KVARH.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        'NumericUpDown_KWH
        Me.NumericUpDown_KWH.Location = New System.Drawing.Point(691, 169)
        Me.NumericUpDown_KWH.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown_KWH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_KWH.Name = "NumericUpDown_KWH"
        Me.NumericUpDown_KWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_KWH.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_KWH.TabIndex = 45
        Me.NumericUpDown_KWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_KWH.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(192, 289)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(315, 19)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Wird nicht im Messumformer gespeichert!"
        'Label157
        Me.Label157.AutoEllipsis = True
        Me.Label157.AutoSize = True
        Me.Label157.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label157.Location = New System.Drawing.Point(55, 87)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label157.Size = New System.Drawing.Size(315, 42)
        Me.Label157.TabIndex = 43
        Me.Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hostname des Multi-E4-MU e" & _
    "ingeben!"
        'TextBox_Hostname
        Me.TextBox_Hostname.Location = New System.Drawing.Point(54, 53)
        Me.TextBox_Hostname.MaxLength = 20
        Me.TextBox_Hostname.Name = "TextBox_Hostname"
        Me.TextBox_Hostname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_Hostname.Size = New System.Drawing.Size(200, 28)
        Me.TextBox_Hostname.TabIndex = 41
        Me.TextBox_Hostname.WordWrap = False
        'Label156
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(55, 13)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(149, 21)
        Me.Label156.TabIndex = 42
        Me.Label156.Text = "Netzwerk-Setup"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(446, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(64, 21)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(178, 244)
        Me.TextBox1.MaxLength = 500
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(237, 42)
        Me.TextBox1.TabIndex = 37
        'Label154
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(55, 263)
        Me.Label154.Name = "Label154"
        Me.Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label154.Size = New System.Drawing.Size(136, 21)
        Me.Label154.TabIndex = 36
        Me.Label154.Text = "Anlage / Projekt"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label168
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(679, 223)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(133, 21)
        Me.Label168.TabIndex = 32
        Me.Label168.Text = "Schaltpunkt bei"
        'Label167
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(679, 123)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(133, 21)
        Me.Label167.TabIndex = 31
        Me.Label167.Text = "Schaltpunkt bei"
        'ComboBox_G2Min
        Me.ComboBox_G2Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G2Min.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G2Min.FormattingEnabled = True
        Me.ComboBox_G2Min.Items.AddRange(New Object() {"Maximum", "Minimum"})
        Me.ComboBox_G2Min.Location = New System.Drawing.Point(811, 263)
        Me.ComboBox_G2Min.Name = "ComboBox_G2Min"
        Me.ComboBox_G2Min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G2Min.Size = New System.Drawing.Size(85, 29)
        Me.ComboBox_G2Min.TabIndex = 30
        'ComboBox_G1Min
        Me.ComboBox_G1Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G1Min.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G1Min.FormattingEnabled = True
        Me.ComboBox_G1Min.Items.AddRange(New Object() {"Maximum", "Minimum"})
        Me.ComboBox_G1Min.Location = New System.Drawing.Point(811, 168)
        Me.ComboBox_G1Min.Name = "ComboBox_G1Min"
        Me.ComboBox_G1Min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G1Min.Size = New System.Drawing.Size(85, 29)
        Me.ComboBox_G1Min.TabIndex = 29
        'NumericUpDown_G2
        Me.NumericUpDown_G2.Location = New System.Drawing.Point(691, 264)
        Me.NumericUpDown_G2.Name = "NumericUpDown_G2"
        Me.NumericUpDown_G2.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_G2.TabIndex = 28
        Me.NumericUpDown_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown_G1
        Me.NumericUpDown_G1.Location = New System.Drawing.Point(691, 169)
        Me.NumericUpDown_G1.Name = "NumericUpDown_G1"
        Me.NumericUpDown_G1.Size = New System.Drawing.Size(57, 28)
        Me.NumericUpDown_G1.TabIndex = 27
        Me.NumericUpDown_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label166
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(449, 223)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(312, 21)
        Me.Label166.TabIndex = 26
        Me.Label166.Text = "Grenzwert- und Impulsausgang G2"
        'Label165
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(449, 123)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(312, 21)
        Me.Label165.TabIndex = 25
        Me.Label165.Text = "Grenzwert- und Impulsausgang G1"
        'ComboBox_G2
        Me.ComboBox_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G2.FormattingEnabled = True
        Me.ComboBox_G2.Items.AddRange(New Object() {"Blindarbeit, induktiv ", "Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe, Bezug", "Wirkleistung Summe, Abgabe", "Blindleistung Summe, induktiv", "Blindleistung Summe, kapazitiv", "Scheinleistung Summe, Bezug", "Scheinleistung Summe, Abgabe", "cos phi Summe, induktiv", "cos phi Summe, kapazitiv"})
        Me.ComboBox_G2.Location = New System.Drawing.Point(439, 263)
        Me.ComboBox_G2.MaxDropDownItems = 16
        Me.ComboBox_G2.Name = "ComboBox_G2"
        Me.ComboBox_G2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G2.Size = New System.Drawing.Size(225, 29)
        Me.ComboBox_G2.TabIndex = 24
        'ComboBox_G1
        Me.ComboBox_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G1.FormattingEnabled = True
        Me.ComboBox_G1.Items.AddRange(New Object() {"Wirkarbeit, Bezug ", "Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe, Bezug", "Wirkleistung Summe, Abgabe", "Blindleistung Summe, induktiv", "Blindleistung Summe, kapazitiv", "Scheinleistung Summe, Bezug", "Scheinleistung Summe, Abgabe", "cos phi Summe, induktiv", "cos phi Summe, kapazitiv"})
        Me.ComboBox_G1.Location = New System.Drawing.Point(439, 168)
        Me.ComboBox_G1.MaxDropDownItems = 16
        Me.ComboBox_G1.Name = "ComboBox_G1"
        Me.ComboBox_G1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G1.Size = New System.Drawing.Size(225, 29)
        Me.ComboBox_G1.TabIndex = 23
        'Label_Info
        Me.Label_Info.AutoSize = True
        Me.Label_Info.Location = New System.Drawing.Point(343, 354)
        Me.Label_Info.Name = "Label_Info"
        Me.Label_Info.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Info.Size = New System.Drawing.Size(761, 105)
        Me.Label_Info.TabIndex = 20
        Me.Label_Info.Text = resources.GetString("Label_Info.Text")
        'Label158
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(754, 269)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(130, 21)
        Me.Label158.TabIndex = 19
        Me.Label158.Text = "Impulse / kvarh"
        'Label155
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(754, 172)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(122, 21)
        Me.Label155.TabIndex = 16
        Me.Label155.Text = "Impulse / kWh"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(448, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 21)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Anschluss"
        'TextBox_Seriennr
        Me.TextBox_Seriennr.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Seriennr.Location = New System.Drawing.Point(178, 321)
        Me.TextBox_Seriennr.Name = "TextBox_Seriennr"
        Me.TextBox_Seriennr.ReadOnly = True
        Me.TextBox_Seriennr.Size = New System.Drawing.Size(84, 28)
        Me.TextBox_Seriennr.TabIndex = 10
        Me.TextBox_Seriennr.TabStop = False
        'TextBox_NächstKal
        Me.TextBox_NächstKal.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_NächstKal.Location = New System.Drawing.Point(178, 429)
        Me.TextBox_NächstKal.Name = "TextBox_NächstKal"
        Me.TextBox_NächstKal.ReadOnly = True
        Me.TextBox_NächstKal.Size = New System.Drawing.Size(84, 28)
        Me.TextBox_NächstKal.TabIndex = 9
        Me.TextBox_NächstKal.TabStop = False
        'TextBox_LetzteKal
        Me.TextBox_LetzteKal.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_LetzteKal.Location = New System.Drawing.Point(178, 374)
        Me.TextBox_LetzteKal.Name = "TextBox_LetzteKal"
        Me.TextBox_LetzteKal.ReadOnly = True
        Me.TextBox_LetzteKal.Size = New System.Drawing.Size(84, 28)
        Me.TextBox_LetzteKal.TabIndex = 8
        Me.TextBox_LetzteKal.TabStop = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 324)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 21)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Seriennummer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 432)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 21)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "nächste Kalibrierung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 377)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 21)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "letzte Kalibrierung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(54, 222)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 21)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Geräte - Fertigungsdaten"
        'ComboBox_Netzart_Auswahl
        Me.ComboBox_Netzart_Auswahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Netzart_Auswahl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Netzart_Auswahl.FormattingEnabled = True
        Me.ComboBox_Netzart_Auswahl.Items.AddRange(New Object() {"Wechselstrom", "3-/4 - Leiter Drehstromnetz, unsymmetrische Belastung", "3- Leiter Drehstromnetz, unsymmetrische Belastung", "3-/4 - Leiter Drehstromnetz, symmetrische Belastung"})
        Me.ComboBox_Netzart_Auswahl.Location = New System.Drawing.Point(439, 51)
        Me.ComboBox_Netzart_Auswahl.Name = "ComboBox_Netzart_Auswahl"
        Me.ComboBox_Netzart_Auswahl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Netzart_Auswahl.Size = New System.Drawing.Size(339, 29)
        Me.ComboBox_Netzart_Auswahl.TabIndex = 2
        'ButtonKonfig_Senden
        Me.ButtonKonfig_Senden.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonKonfig_Senden.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ButtonKonfig_Senden.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ButtonKonfig_Senden.FlatAppearance.BorderSize = 10
        Me.ButtonKonfig_Senden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonKonfig_Senden.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonKonfig_Senden.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtonKonfig_Senden.Location = New System.Drawing.Point(205, 479)
        Me.ButtonKonfig_Senden.Name = "ButtonKonfig_Senden"
        Me.ButtonKonfig_Senden.Size = New System.Drawing.Size(112, 45)
        Me.ButtonKonfig_Senden.TabIndex = 1
        Me.ButtonKonfig_Senden.Text = "Konfiguration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   senden"
        Me.ButtonKonfig_Senden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonKonfig_Senden.UseVisualStyleBackColor = False
        'ButtonKonfig_Lesen
        Me.ButtonKonfig_Lesen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonKonfig_Lesen.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ButtonKonfig_Lesen.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ButtonKonfig_Lesen.FlatAppearance.BorderSize = 10
        Me.ButtonKonfig_Lesen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonKonfig_Lesen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonKonfig_Lesen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonKonfig_Lesen.Location = New System.Drawing.Point(534, 479)
        Me.ButtonKonfig_Lesen.Name = "ButtonKonfig_Lesen"
        Me.ButtonKonfig_Lesen.Size = New System.Drawing.Size(112, 45)
        Me.ButtonKonfig_Lesen.TabIndex = 0
        Me.ButtonKonfig_Lesen.Text = "Konfiguration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  auslesen"
        Me.ButtonKonfig_Lesen.UseVisualStyleBackColor = False
        'TabControl1
        Me.TabControl1.Controls.Add(Me.Allgemein)
        Me.TabControl1.Controls.Add(Me.Spannung)
        Me.TabControl1.Controls.Add(Me.Strom)
        Me.TabControl1.Controls.Add(Me.Frequenz)
        Me.TabControl1.Controls.Add(Me.Leistung)
        Me.TabControl1.Controls.Add(Me.Ausgänge)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(200, 23)
        Me.TabControl1.Location = New System.Drawing.Point(0, 29)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(50)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(20, 3)
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(936, 647)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabStop = False
        'Ausgänge
        Me.Ausgänge.AutoScroll = True
        Me.Ausgänge.BackColor = System.Drawing.Color.LightGray
        Me.Ausgänge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ausgänge.Controls.Add(Me.Label124)
        Me.Ausgänge.Controls.Add(Me.Panel4)
        Me.Ausgänge.Controls.Add(Me.Panel3)
        Me.Ausgänge.Controls.Add(Me.Panel2)
        Me.Ausgänge.Controls.Add(Me.Panel1)
        Me.Ausgänge.Controls.Add(Me.Label146)
        Me.Ausgänge.Controls.Add(Me.Label145)
        Me.Ausgänge.Controls.Add(Me.Label144)
        Me.Ausgänge.Controls.Add(Me.Label143)
        Me.Ausgänge.Controls.Add(Me.Label142)
        Me.Ausgänge.Controls.Add(Me.Label141)
        Me.Ausgänge.Controls.Add(Me.Label140)
        Me.Ausgänge.Controls.Add(Me.Label139)
        Me.Ausgänge.Controls.Add(Me.Label138)
        Me.Ausgänge.Controls.Add(Me.Label137)
        Me.Ausgänge.Controls.Add(Me.Label136)
        Me.Ausgänge.Controls.Add(Me.Label135)
        Me.Ausgänge.Controls.Add(Me.Label134)
        Me.Ausgänge.Controls.Add(Me.Label133)
        Me.Ausgänge.Controls.Add(Me.Label132)
        Me.Ausgänge.Controls.Add(Me.Label131)
        Me.Ausgänge.Controls.Add(Me.TextBox_EndVoltA11)
        Me.Ausgänge.Controls.Add(Me.TextBox_AnVoltA11)
        Me.Ausgänge.Controls.Add(Me.TextBox_EndVoltA10)
        Me.Ausgänge.Controls.Add(Me.TextBox_AnVoltA10)
        Me.Ausgänge.Controls.Add(Me.TextBox_EndVoltA9)
        Me.Ausgänge.Controls.Add(Me.TextBox_AnVoltA9)
        Me.Ausgänge.Controls.Add(Me.TextBox_AnVoltA8)
        Me.Ausgänge.Controls.Add(Me.TextBox_EndVoltA8)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_EndMAA11)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_AnMAA11)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_EndMAA10)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_AnMAA10)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_EndMAA9)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_AnMAA9)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_EndMAA8)
        Me.Ausgänge.Controls.Add(Me.NumericUpDown_AnMAA8)
        Me.Ausgänge.Controls.Add(Me.Label130)
        Me.Ausgänge.Controls.Add(Me.Label129)
        Me.Ausgänge.Controls.Add(Me.Label128)
        Me.Ausgänge.Controls.Add(Me.Label127)
        Me.Ausgänge.Controls.Add(Me.Label126)
        Me.Ausgänge.Controls.Add(Me.Label125)
        Me.Ausgänge.Controls.Add(Me.ComboBox_Aus4)
        Me.Ausgänge.Controls.Add(Me.ComboBox_Aus3)
        Me.Ausgänge.Controls.Add(Me.ComboBox_Aus2)
        Me.Ausgänge.Controls.Add(Me.ComboBox_Aus1)
        Me.Ausgänge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgänge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ausgänge.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Ausgänge.Location = New System.Drawing.Point(4, 50)
        Me.Ausgänge.Name = "Ausgänge"
        Me.Ausgänge.Size = New System.Drawing.Size(928, 598)
        Me.Ausgänge.TabIndex = 6
        Me.Ausgänge.Text = "Ausgänge 1-4"
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(584, 40)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(129, 21)
        Me.Label124.TabIndex = 119
        Me.Label124.Text = "Ausgänge 1-4"
        'Panel4
        Me.Panel4.Controls.Add(Me.RadioButton_A11_zwei)
        Me.Panel4.Controls.Add(Me.RadioButton_A11_eins)
        Me.Panel4.Location = New System.Drawing.Point(507, 537)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(259, 57)
        Me.Panel4.TabIndex = 114
        'RadioButton_A11_zwei
        Me.RadioButton_A11_zwei.AutoSize = True
        Me.RadioButton_A11_zwei.Location = New System.Drawing.Point(138, 5)
        Me.RadioButton_A11_zwei.Name = "RadioButton_A11_zwei"
        Me.RadioButton_A11_zwei.Size = New System.Drawing.Size(89, 25)
        Me.RadioButton_A11_zwei.TabIndex = 1
        Me.RadioButton_A11_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A11_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A11_zwei.UseVisualStyleBackColor = True
        'RadioButton_A11_eins
        Me.RadioButton_A11_eins.AutoSize = True
        Me.RadioButton_A11_eins.Checked = True
        Me.RadioButton_A11_eins.Location = New System.Drawing.Point(12, 3)
        Me.RadioButton_A11_eins.Name = "RadioButton_A11_eins"
        Me.RadioButton_A11_eins.Size = New System.Drawing.Size(99, 25)
        Me.RadioButton_A11_eins.TabIndex = 0
        Me.RadioButton_A11_eins.TabStop = True
        Me.RadioButton_A11_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A11_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A11_eins.UseVisualStyleBackColor = True
        'Panel3
        Me.Panel3.Controls.Add(Me.RadioButton_A10_zwei)
        Me.Panel3.Controls.Add(Me.RadioButton_A10_eins)
        Me.Panel3.Location = New System.Drawing.Point(507, 410)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(259, 55)
        Me.Panel3.TabIndex = 113
        'RadioButton_A10_zwei
        Me.RadioButton_A10_zwei.AutoSize = True
        Me.RadioButton_A10_zwei.Location = New System.Drawing.Point(138, 12)
        Me.RadioButton_A10_zwei.Name = "RadioButton_A10_zwei"
        Me.RadioButton_A10_zwei.Size = New System.Drawing.Size(89, 25)
        Me.RadioButton_A10_zwei.TabIndex = 1
        Me.RadioButton_A10_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A10_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A10_zwei.UseVisualStyleBackColor = True
        'RadioButton_A10_eins
        Me.RadioButton_A10_eins.AutoSize = True
        Me.RadioButton_A10_eins.Checked = True
        Me.RadioButton_A10_eins.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton_A10_eins.Name = "RadioButton_A10_eins"
        Me.RadioButton_A10_eins.Size = New System.Drawing.Size(99, 25)
        Me.RadioButton_A10_eins.TabIndex = 0
        Me.RadioButton_A10_eins.TabStop = True
        Me.RadioButton_A10_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A10_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A10_eins.UseVisualStyleBackColor = True
        'Panel2
        Me.Panel2.Controls.Add(Me.RadioButton_A9_zwei)
        Me.Panel2.Controls.Add(Me.RadioButton_A9_eins)
        Me.Panel2.Location = New System.Drawing.Point(507, 297)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(260, 51)
        Me.Panel2.TabIndex = 112
        'RadioButton_A9_zwei
        Me.RadioButton_A9_zwei.AutoSize = True
        Me.RadioButton_A9_zwei.Location = New System.Drawing.Point(138, 3)
        Me.RadioButton_A9_zwei.Name = "RadioButton_A9_zwei"
        Me.RadioButton_A9_zwei.Size = New System.Drawing.Size(89, 25)
        Me.RadioButton_A9_zwei.TabIndex = 1
        Me.RadioButton_A9_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A9_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A9_zwei.UseVisualStyleBackColor = True
        'RadioButton_A9_eins
        Me.RadioButton_A9_eins.AutoSize = True
        Me.RadioButton_A9_eins.Checked = True
        Me.RadioButton_A9_eins.Location = New System.Drawing.Point(12, 3)
        Me.RadioButton_A9_eins.Name = "RadioButton_A9_eins"
        Me.RadioButton_A9_eins.Size = New System.Drawing.Size(99, 25)
        Me.RadioButton_A9_eins.TabIndex = 0
        Me.RadioButton_A9_eins.TabStop = True
        Me.RadioButton_A9_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A9_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A9_eins.UseVisualStyleBackColor = True
        'Panel1
        Me.Panel1.Controls.Add(Me.RadioButton_A8_zwei)
        Me.Panel1.Controls.Add(Me.RadioButton_A8_eins)
        Me.Panel1.Location = New System.Drawing.Point(507, 179)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(260, 48)
        Me.Panel1.TabIndex = 111
        'RadioButton_A8_zwei
        Me.RadioButton_A8_zwei.AutoSize = True
        Me.RadioButton_A8_zwei.Location = New System.Drawing.Point(138, 3)
        Me.RadioButton_A8_zwei.Name = "RadioButton_A8_zwei"
        Me.RadioButton_A8_zwei.Size = New System.Drawing.Size(89, 25)
        Me.RadioButton_A8_zwei.TabIndex = 1
        Me.RadioButton_A8_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A8_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A8_zwei.UseVisualStyleBackColor = True
        'RadioButton_A8_eins
        Me.RadioButton_A8_eins.AutoSize = True
        Me.RadioButton_A8_eins.Checked = True
        Me.RadioButton_A8_eins.Location = New System.Drawing.Point(12, 3)
        Me.RadioButton_A8_eins.Name = "RadioButton_A8_eins"
        Me.RadioButton_A8_eins.Size = New System.Drawing.Size(99, 25)
        Me.RadioButton_A8_eins.TabIndex = 0
        Me.RadioButton_A8_eins.TabStop = True
        Me.RadioButton_A8_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A8_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A8_eins.UseVisualStyleBackColor = True
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(694, 469)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(35, 21)
        Me.Label146.TabIndex = 110
        Me.Label146.Text = "mA"
        'Label145
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(646, 469)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(39, 21)
        Me.Label145.TabIndex = 109
        Me.Label145.Text = "Volt"
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(558, 469)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(35, 21)
        Me.Label144.TabIndex = 108
        Me.Label144.Text = "mA"
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(510, 469)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(39, 21)
        Me.Label143.TabIndex = 107
        Me.Label143.Text = "Volt"
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(699, 348)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(35, 21)
        Me.Label142.TabIndex = 106
        Me.Label142.Text = "mA"
        'Label141
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(645, 348)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(39, 21)
        Me.Label141.TabIndex = 105
        Me.Label141.Text = "Volt"
        'Label140
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(564, 348)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(35, 21)
        Me.Label140.TabIndex = 104
        Me.Label140.Text = "mA"
        'Label139
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(513, 348)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(39, 21)
        Me.Label139.TabIndex = 103
        Me.Label139.Text = "Volt"
        'Label138
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(699, 227)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(35, 21)
        Me.Label138.TabIndex = 102
        Me.Label138.Text = "mA"
        'Label137
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(642, 227)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(39, 21)
        Me.Label137.TabIndex = 101
        Me.Label137.Text = "Volt"
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(568, 227)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(35, 21)
        Me.Label136.TabIndex = 100
        Me.Label136.Text = "mA"
        'Label135
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(513, 227)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(39, 21)
        Me.Label135.TabIndex = 99
        Me.Label135.Text = "Volt"
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(125, 501)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(102, 21)
        Me.Label134.TabIndex = 98
        Me.Label134.Text = "Ausgang 4"
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(125, 380)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(102, 21)
        Me.Label133.TabIndex = 97
        Me.Label133.Text = "Ausgang 3"
        'Label132
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(125, 259)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(102, 21)
        Me.Label132.TabIndex = 96
        Me.Label132.Text = "Ausgang 2"
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(125, 144)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(102, 21)
        Me.Label131.TabIndex = 95
        Me.Label131.Text = "Ausgang 1"
        'TextBox_EndVoltA11
        Me.TextBox_EndVoltA11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA11.Location = New System.Drawing.Point(642, 499)
        Me.TextBox_EndVoltA11.Name = "TextBox_EndVoltA11"
        Me.TextBox_EndVoltA11.ReadOnly = True
        Me.TextBox_EndVoltA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA11.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA11.TabIndex = 94
        Me.TextBox_EndVoltA11.TabStop = False
        Me.TextBox_EndVoltA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_AnVoltA11
        Me.TextBox_AnVoltA11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA11.Location = New System.Drawing.Point(507, 498)
        Me.TextBox_AnVoltA11.Name = "TextBox_AnVoltA11"
        Me.TextBox_AnVoltA11.ReadOnly = True
        Me.TextBox_AnVoltA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA11.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA11.TabIndex = 93
        Me.TextBox_AnVoltA11.TabStop = False
        Me.TextBox_AnVoltA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_EndVoltA10
        Me.TextBox_EndVoltA10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA10.Location = New System.Drawing.Point(642, 378)
        Me.TextBox_EndVoltA10.Name = "TextBox_EndVoltA10"
        Me.TextBox_EndVoltA10.ReadOnly = True
        Me.TextBox_EndVoltA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA10.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA10.TabIndex = 92
        Me.TextBox_EndVoltA10.TabStop = False
        Me.TextBox_EndVoltA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_AnVoltA10
        Me.TextBox_AnVoltA10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA10.Location = New System.Drawing.Point(507, 379)
        Me.TextBox_AnVoltA10.Name = "TextBox_AnVoltA10"
        Me.TextBox_AnVoltA10.ReadOnly = True
        Me.TextBox_AnVoltA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA10.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA10.TabIndex = 91
        Me.TextBox_AnVoltA10.TabStop = False
        Me.TextBox_AnVoltA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_EndVoltA9
        Me.TextBox_EndVoltA9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA9.Location = New System.Drawing.Point(642, 257)
        Me.TextBox_EndVoltA9.Name = "TextBox_EndVoltA9"
        Me.TextBox_EndVoltA9.ReadOnly = True
        Me.TextBox_EndVoltA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA9.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA9.TabIndex = 90
        Me.TextBox_EndVoltA9.TabStop = False
        Me.TextBox_EndVoltA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_AnVoltA9
        Me.TextBox_AnVoltA9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA9.Location = New System.Drawing.Point(507, 258)
        Me.TextBox_AnVoltA9.Name = "TextBox_AnVoltA9"
        Me.TextBox_AnVoltA9.ReadOnly = True
        Me.TextBox_AnVoltA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA9.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA9.TabIndex = 89
        Me.TextBox_AnVoltA9.TabStop = False
        Me.TextBox_AnVoltA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_AnVoltA8
        Me.TextBox_AnVoltA8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA8.Location = New System.Drawing.Point(507, 142)
        Me.TextBox_AnVoltA8.Name = "TextBox_AnVoltA8"
        Me.TextBox_AnVoltA8.ReadOnly = True
        Me.TextBox_AnVoltA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA8.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_AnVoltA8.TabIndex = 88
        Me.TextBox_AnVoltA8.TabStop = False
        Me.TextBox_AnVoltA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_EndVoltA8
        Me.TextBox_EndVoltA8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA8.Location = New System.Drawing.Point(642, 141)
        Me.TextBox_EndVoltA8.Name = "TextBox_EndVoltA8"
        Me.TextBox_EndVoltA8.ReadOnly = True
        Me.TextBox_EndVoltA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA8.Size = New System.Drawing.Size(42, 28)
        Me.TextBox_EndVoltA8.TabIndex = 87
        Me.TextBox_EndVoltA8.TabStop = False
        Me.TextBox_EndVoltA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown_EndMAA11
        Me.NumericUpDown_EndMAA11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA11.Location = New System.Drawing.Point(690, 499)
        Me.NumericUpDown_EndMAA11.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Name = "NumericUpDown_EndMAA11"
        Me.NumericUpDown_EndMAA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA11.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA11.TabIndex = 86
        Me.NumericUpDown_EndMAA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA11.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'NumericUpDown_AnMAA11
        Me.NumericUpDown_AnMAA11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA11.Location = New System.Drawing.Point(555, 498)
        Me.NumericUpDown_AnMAA11.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA11.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA11.Name = "NumericUpDown_AnMAA11"
        Me.NumericUpDown_AnMAA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA11.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA11.TabIndex = 85
        Me.NumericUpDown_AnMAA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown_EndMAA10
        Me.NumericUpDown_EndMAA10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA10.Location = New System.Drawing.Point(690, 378)
        Me.NumericUpDown_EndMAA10.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Name = "NumericUpDown_EndMAA10"
        Me.NumericUpDown_EndMAA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA10.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA10.TabIndex = 84
        Me.NumericUpDown_EndMAA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA10.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'NumericUpDown_AnMAA10
        Me.NumericUpDown_AnMAA10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA10.Location = New System.Drawing.Point(555, 379)
        Me.NumericUpDown_AnMAA10.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA10.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA10.Name = "NumericUpDown_AnMAA10"
        Me.NumericUpDown_AnMAA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA10.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA10.TabIndex = 83
        Me.NumericUpDown_AnMAA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown_EndMAA9
        Me.NumericUpDown_EndMAA9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA9.Location = New System.Drawing.Point(690, 257)
        Me.NumericUpDown_EndMAA9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Name = "NumericUpDown_EndMAA9"
        Me.NumericUpDown_EndMAA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA9.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA9.TabIndex = 82
        Me.NumericUpDown_EndMAA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'NumericUpDown_AnMAA9
        Me.NumericUpDown_AnMAA9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA9.Location = New System.Drawing.Point(555, 258)
        Me.NumericUpDown_AnMAA9.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA9.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA9.Name = "NumericUpDown_AnMAA9"
        Me.NumericUpDown_AnMAA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA9.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA9.TabIndex = 81
        Me.NumericUpDown_AnMAA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown_EndMAA8
        Me.NumericUpDown_EndMAA8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA8.Location = New System.Drawing.Point(690, 141)
        Me.NumericUpDown_EndMAA8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Name = "NumericUpDown_EndMAA8"
        Me.NumericUpDown_EndMAA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA8.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_EndMAA8.TabIndex = 80
        Me.NumericUpDown_EndMAA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'NumericUpDown_AnMAA8
        Me.NumericUpDown_AnMAA8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA8.Location = New System.Drawing.Point(555, 142)
        Me.NumericUpDown_AnMAA8.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA8.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA8.Name = "NumericUpDown_AnMAA8"
        Me.NumericUpDown_AnMAA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA8.Size = New System.Drawing.Size(46, 28)
        Me.NumericUpDown_AnMAA8.TabIndex = 79
        Me.NumericUpDown_AnMAA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label130
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(694, 109)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(35, 21)
        Me.Label130.TabIndex = 78
        Me.Label130.Text = "mA"
        'Label129
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(646, 109)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 21)
        Me.Label129.TabIndex = 77
        Me.Label129.Text = "Volt"
        'Label128
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(566, 109)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(35, 21)
        Me.Label128.TabIndex = 76
        Me.Label128.Text = "mA"
        'Label127
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(510, 109)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(39, 21)
        Me.Label127.TabIndex = 75
        Me.Label127.Text = "Volt"
        'Label126
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(671, 69)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(36, 21)
        Me.Label126.TabIndex = 74
        Me.Label126.Text = "bis"
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(541, 69)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(43, 21)
        Me.Label125.TabIndex = 73
        Me.Label125.Text = "von"
        'ComboBox_Aus4
        Me.ComboBox_Aus4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Aus4.FormattingEnabled = True
        Me.ComboBox_Aus4.Items.AddRange(New Object() {"Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe", "Blindleistung Summe", "Scheinleistung Summe", "cos phi Summe"})
        Me.ComboBox_Aus4.Location = New System.Drawing.Point(231, 498)
        Me.ComboBox_Aus4.MaxDropDownItems = 11
        Me.ComboBox_Aus4.Name = "ComboBox_Aus4"
        Me.ComboBox_Aus4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Aus4.Size = New System.Drawing.Size(207, 29)
        Me.ComboBox_Aus4.TabIndex = 3
        'ComboBox_Aus3
        Me.ComboBox_Aus3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Aus3.FormattingEnabled = True
        Me.ComboBox_Aus3.Items.AddRange(New Object() {"Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe", "Blindleistung Summe", "Scheinleistung Summe", "cos phi Summe"})
        Me.ComboBox_Aus3.Location = New System.Drawing.Point(231, 377)
        Me.ComboBox_Aus3.MaxDropDownItems = 11
        Me.ComboBox_Aus3.Name = "ComboBox_Aus3"
        Me.ComboBox_Aus3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Aus3.Size = New System.Drawing.Size(207, 29)
        Me.ComboBox_Aus3.TabIndex = 2
        'ComboBox_Aus2
        Me.ComboBox_Aus2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Aus2.FormattingEnabled = True
        Me.ComboBox_Aus2.Items.AddRange(New Object() {"Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe", "Blindleistung Summe", "Scheinleistung Summe", "cos phi Summe"})
        Me.ComboBox_Aus2.Location = New System.Drawing.Point(231, 256)
        Me.ComboBox_Aus2.MaxDropDownItems = 11
        Me.ComboBox_Aus2.Name = "ComboBox_Aus2"
        Me.ComboBox_Aus2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Aus2.Size = New System.Drawing.Size(207, 29)
        Me.ComboBox_Aus2.TabIndex = 1
        'ComboBox_Aus1
        Me.ComboBox_Aus1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Aus1.FormattingEnabled = True
        Me.ComboBox_Aus1.Items.AddRange(New Object() {"Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe", "Blindleistung Summe", "Scheinleistung Summe", "cos phi Summe"})
        Me.ComboBox_Aus1.Location = New System.Drawing.Point(231, 140)
        Me.ComboBox_Aus1.MaxDropDownItems = 11
        Me.ComboBox_Aus1.Name = "ComboBox_Aus1"
        Me.ComboBox_Aus1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Aus1.Size = New System.Drawing.Size(207, 29)
        Me.ComboBox_Aus1.TabIndex = 0
        'ListBox4
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"mA", "A"})
        Me.ListBox4.Location = New System.Drawing.Point(294, 416)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox4.Size = New System.Drawing.Size(56, 17)
        Me.ListBox4.TabIndex = 46
        'ListBox5
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"mA", "A"})
        Me.ListBox5.Location = New System.Drawing.Point(294, 323)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox5.Size = New System.Drawing.Size(54, 17)
        Me.ListBox5.TabIndex = 45
        'ListBox6
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Items.AddRange(New Object() {"mA", "A"})
        Me.ListBox6.Location = New System.Drawing.Point(294, 224)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox6.Size = New System.Drawing.Size(56, 17)
        Me.ListBox6.TabIndex = 44
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(743, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 17)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "bis"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(595, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 17)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "von"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(764, 186)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 17)
        Me.Label32.TabIndex = 41
        Me.Label32.Text = "mA"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(711, 184)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 17)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "Volt"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(624, 184)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 17)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "mA"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(562, 184)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 17)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Volt"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(764, 282)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 17)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "mA"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(711, 282)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 17)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "Volt"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(624, 280)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 17)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "mA"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(562, 280)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 17)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "Volt"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(764, 374)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 17)
        Me.Label40.TabIndex = 33
        Me.Label40.Text = "mA"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(711, 374)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 17)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "Volt"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(624, 374)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(28, 17)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "mA"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(562, 374)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 17)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "Volt"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TextBox10
        Me.TextBox10.Location = New System.Drawing.Point(193, 412)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(95, 26)
        Me.TextBox10.TabIndex = 26
        'TextBox11
        Me.TextBox11.Location = New System.Drawing.Point(193, 319)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(95, 26)
        Me.TextBox11.TabIndex = 25
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(193, 221)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(95, 26)
        Me.TextBox12.TabIndex = 24
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(32, 420)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(133, 17)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "Eingang 3/Strom L3"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(32, 327)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(133, 17)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Eingang 2/Strom L2"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(32, 229)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(133, 17)
        Me.Label46.TabIndex = 21
        Me.Label46.Text = "Eingang 1/Strom L1"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(54, 138)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(260, 34)
        Me.Label47.TabIndex = 20
        Me.Label47.Text = "bei der Verwendung von Stromwandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "immer den Primärstrom eingeben!"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NumericUpDown2
        Me.NumericUpDown2.Location = New System.Drawing.Point(225, 79)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(96, 26)
        Me.NumericUpDown2.TabIndex = 19
        Me.NumericUpDown2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(54, 87)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(152, 17)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "Primärstrom in Ampere"
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(705, 411)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(43, 26)
        Me.TextBox13.TabIndex = 17
        'TextBox14
        Me.TextBox14.Location = New System.Drawing.Point(560, 412)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(41, 26)
        Me.TextBox14.TabIndex = 16
        'TextBox15
        Me.TextBox15.Location = New System.Drawing.Point(705, 313)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(43, 26)
        Me.TextBox15.TabIndex = 15
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(559, 314)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(43, 26)
        Me.TextBox16.TabIndex = 14
        'TextBox17
        Me.TextBox17.Location = New System.Drawing.Point(705, 215)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(43, 26)
        Me.TextBox17.TabIndex = 13
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(560, 216)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(42, 26)
        Me.TextBox18.TabIndex = 12
        'DomainUpDown7
        Me.DomainUpDown7.Location = New System.Drawing.Point(754, 411)
        Me.DomainUpDown7.Name = "DomainUpDown7"
        Me.DomainUpDown7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown7.Size = New System.Drawing.Size(63, 26)
        Me.DomainUpDown7.TabIndex = 11
        Me.DomainUpDown7.Text = "DomainUpDown6"
        'DomainUpDown8
        Me.DomainUpDown8.Location = New System.Drawing.Point(606, 412)
        Me.DomainUpDown8.Name = "DomainUpDown8"
        Me.DomainUpDown8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown8.Size = New System.Drawing.Size(67, 26)
        Me.DomainUpDown8.TabIndex = 10
        Me.DomainUpDown8.Text = "DomainUpDown5"
        'DomainUpDown9
        Me.DomainUpDown9.Location = New System.Drawing.Point(754, 313)
        Me.DomainUpDown9.Name = "DomainUpDown9"
        Me.DomainUpDown9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown9.Size = New System.Drawing.Size(63, 26)
        Me.DomainUpDown9.TabIndex = 9
        Me.DomainUpDown9.Text = "DomainUpDown4"
        'DomainUpDown10
        Me.DomainUpDown10.Location = New System.Drawing.Point(607, 314)
        Me.DomainUpDown10.Name = "DomainUpDown10"
        Me.DomainUpDown10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown10.Size = New System.Drawing.Size(66, 26)
        Me.DomainUpDown10.TabIndex = 8
        Me.DomainUpDown10.Text = "DomainUpDown3"
        'DomainUpDown11
        Me.DomainUpDown11.Items.Add("0")
        Me.DomainUpDown11.Items.Add("1")
        Me.DomainUpDown11.Items.Add("2")
        Me.DomainUpDown11.Items.Add("3")
        Me.DomainUpDown11.Items.Add("4")
        Me.DomainUpDown11.Location = New System.Drawing.Point(607, 216)
        Me.DomainUpDown11.Name = "DomainUpDown11"
        Me.DomainUpDown11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown11.Size = New System.Drawing.Size(66, 26)
        Me.DomainUpDown11.TabIndex = 7
        Me.DomainUpDown11.Text = "DomainUpDown2"
        'DomainUpDown12
        Me.DomainUpDown12.Location = New System.Drawing.Point(754, 215)
        Me.DomainUpDown12.Name = "DomainUpDown12"
        Me.DomainUpDown12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown12.Size = New System.Drawing.Size(63, 26)
        Me.DomainUpDown12.TabIndex = 6
        Me.DomainUpDown12.Text = "DomainUpDown1"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(412, 420)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(137, 17)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "Ausgang 3/Strom L3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(408, 322)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(141, 17)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Ausgang 2/Strom L2 "
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(412, 224)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(137, 17)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Ausgang 1/Strom L1"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(635, 104)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(97, 17)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Ausgänge 1-3"
        'ComboBox2
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"direkt, max. 2A", "direkt, max. 6A", "über Stromwandler, Sekundärstrom 1A", "über Stromwandler, Sekundärstrom 5A"})
        Me.ComboBox2.Location = New System.Drawing.Point(54, 46)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(267, 28)
        Me.ComboBox2.TabIndex = 1
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(54, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(102, 17)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Eingangsstrom"
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(631, 237)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 17)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "Volt"
        'NumericUpDown23
        Me.NumericUpDown23.Location = New System.Drawing.Point(809, 431)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown23.Size = New System.Drawing.Size(46, 26)
        Me.NumericUpDown23.TabIndex = 29
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown24
        Me.NumericUpDown24.Location = New System.Drawing.Point(674, 431)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown24.Size = New System.Drawing.Size(46, 26)
        Me.NumericUpDown24.TabIndex = 28
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown24.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown25
        Me.NumericUpDown25.Location = New System.Drawing.Point(809, 350)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown25.Size = New System.Drawing.Size(46, 26)
        Me.NumericUpDown25.TabIndex = 27
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown25.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown26
        Me.NumericUpDown26.Location = New System.Drawing.Point(674, 349)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown26.Size = New System.Drawing.Size(46, 26)
        Me.NumericUpDown26.TabIndex = 26
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown26.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown27
        Me.NumericUpDown27.Location = New System.Drawing.Point(809, 266)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown27.Size = New System.Drawing.Size(46, 26)
        Me.NumericUpDown27.TabIndex = 25
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown28
        Me.NumericUpDown28.Location = New System.Drawing.Point(674, 267)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown28.Size = New System.Drawing.Size(46, 26)
        Me.NumericUpDown28.TabIndex = 24
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TextBox22
        Me.TextBox22.Location = New System.Drawing.Point(761, 431)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(42, 26)
        Me.TextBox22.TabIndex = 23
        'TextBox23
        Me.TextBox23.Location = New System.Drawing.Point(626, 430)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(42, 26)
        Me.TextBox23.TabIndex = 22
        'TextBox24
        Me.TextBox24.Location = New System.Drawing.Point(761, 350)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(42, 26)
        Me.TextBox24.TabIndex = 21
        'TextBox25
        Me.TextBox25.Location = New System.Drawing.Point(626, 349)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(42, 26)
        Me.TextBox25.TabIndex = 20
        'TextBox26
        Me.TextBox26.Location = New System.Drawing.Point(761, 266)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(42, 26)
        Me.TextBox26.TabIndex = 19
        'TextBox27
        Me.TextBox27.Location = New System.Drawing.Point(626, 267)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(42, 26)
        Me.TextBox27.TabIndex = 18
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(382, 437)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(221, 17)
        Me.Label74.TabIndex = 17
        Me.Label74.Text = "Ausgang 6/Spannung L3-N/L3-L1"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(382, 358)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(221, 17)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "Ausgang 5/Spannung L2-N/L2-L3"
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(382, 275)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(221, 17)
        Me.Label76.TabIndex = 15
        Me.Label76.Text = "Ausgang 4/Spannung L1-N/L1-L2"
        'NumericUpDown29
        Me.NumericUpDown29.Location = New System.Drawing.Point(235, 430)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown29.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown29.TabIndex = 14
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown30
        Me.NumericUpDown30.Location = New System.Drawing.Point(235, 350)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown30.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown30.TabIndex = 13
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDown31
        Me.NumericUpDown31.Location = New System.Drawing.Point(235, 267)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown31.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown31.TabIndex = 12
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(42, 438)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(161, 17)
        Me.Label77.TabIndex = 11
        Me.Label77.Text = "Eingang 6/Spannung L3"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(42, 358)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(161, 17)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "Eingang 5/Spannung L2"
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(42, 275)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(161, 17)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Eingang 4/Spannung L1"
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(790, 201)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 17)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "bis"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(658, 201)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(31, 17)
        Me.Label81.TabIndex = 6
        Me.Label81.Text = "von"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(685, 141)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(97, 17)
        Me.Label82.TabIndex = 5
        Me.Label82.Text = "Ausgänge 4-6"
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(52, 163)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(270, 34)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "bei Verwendung von Spannungswandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "immer die Primärspannung eingeben!"
        'NumericUpDown32
        Me.NumericUpDown32.Location = New System.Drawing.Point(312, 89)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown32.Size = New System.Drawing.Size(93, 26)
        Me.NumericUpDown32.TabIndex = 3
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown32.Value = New Decimal(New Integer() {500, 0, 0, 0})
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(51, 97)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(155, 17)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "Primärspannung in Volt"
        'ComboBox4
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"direkt", "über Spannungswandler, Sekundärspg. 100V", "über Spannungswandler, Sekundärspg. 110V"})
        Me.ComboBox4.Location = New System.Drawing.Point(51, 58)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(354, 28)
        Me.ComboBox4.TabIndex = 1
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(51, 27)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(130, 17)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Eingangsspannung"
        'HelpProvider1
        Me.HelpProvider1.HelpNamespace = "H:\MultiPr1.0\Multi1.0\bin\Debug\Hilfe_Multi.htm"
        'ProgressBar1
        Me.ProgressBar1.Location = New System.Drawing.Point(774, 9)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(153, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 44
        Me.ProgressBar1.Visible = False
        'Multi41
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(936, 676)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Multi41"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi-E4-MU Tool"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Leistung.ResumeLayout(False)
        Me.Leistung.PerformLayout()
        CType(Me.NumericUpDown_EndCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndVAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnVAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndWatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnWatt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frequenz.ResumeLayout(False)
        Me.Frequenz.PerformLayout()
        CType(Me.NumericUpDown_EndFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnFreq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Spannung.ResumeLayout(False)
        Me.Spannung.PerformLayout()
        CType(Me.NumericUpDown_SpgL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Primärspg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Strom.ResumeLayout(False)
        Me.Strom.PerformLayout()
        CType(Me.NumericUpDown_StromL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Primärstrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Allgemein.ResumeLayout(False)
        Me.Allgemein.PerformLayout()
        CType(Me.NumericUpDown_KVARH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_KWH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Ausgänge.ResumeLayout(False)
        Me.Ausgänge.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown_EndMAA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents EnglischToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents KonfigSendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurationAuslesenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label_Info As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AnCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnVAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnWatt As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndVAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndWatt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_A10_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A11_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A8_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A9_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents SpracheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox_Hostname As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
