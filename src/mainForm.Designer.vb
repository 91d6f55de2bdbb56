Partial Class mainForm
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.ButtonSenden = New System.Windows.Forms.Button()
        Me.TempLabel = New System.Windows.Forms.Label()
        Me.HumLabel = New System.Windows.Forms.Label()
        Me.Barolabel = New System.Windows.Forms.Label()
        Me.WindLabel = New System.Windows.Forms.Label()
        Me.WinddirLabel = New System.Windows.Forms.Label()
        Me.BoenLabel = New System.Windows.Forms.Label()
        Me.RegenLabel = New System.Windows.Forms.Label()
        Me.Tempval = New System.Windows.Forms.TextBox()
        Me.Humval = New System.Windows.Forms.TextBox()
        Me.Baroval = New System.Windows.Forms.TextBox()
        Me.Windval = New System.Windows.Forms.TextBox()
        Me.Boenval = New System.Windows.Forms.TextBox()
        Me.Regenval = New System.Windows.Forms.TextBox()
        Me.WindrichtBox = New System.Windows.Forms.ComboBox()
        Me.TempUnitLabel = New System.Windows.Forms.Label()
        Me.HumUnitLabel = New System.Windows.Forms.Label()
        Me.BaroUnitLabel = New System.Windows.Forms.Label()
        Me.WindUnitLabel = New System.Windows.Forms.Label()
        Me.BoenUnitLabel = New System.Windows.Forms.Label()
        Me.RegenUnitLabel = New System.Windows.Forms.Label()
        Me.Wetterlage = New System.Windows.Forms.Label()
        Me.WetterlageLabel = New System.Windows.Forms.Label()
        Me.warnTextBox = New System.Windows.Forms.TextBox()
        Me.WarntextLabel = New System.Windows.Forms.Label()
        Me.Schneeval = New System.Windows.Forms.TextBox()
        Me.SchneeUnitLabel = New System.Windows.Forms.Label()
        Me.Schneelabel = New System.Windows.Forms.Label()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeldenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstrumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UebersichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemperaturToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LuftdruckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NiederschlagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SonneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchneeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnterstuetzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UeberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainTitelLabel = New System.Windows.Forms.Label()
        Me.MainOrtLabel = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ReloadProgressBar = New System.Windows.Forms.ProgressBar()
        Me.ReloadLabel = New System.Windows.Forms.Label()
        Me.SystrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.warnStatus = New System.Windows.Forms.PictureBox()
        Me.schneestatus = New System.Windows.Forms.PictureBox()
        Me.regenstatus = New System.Windows.Forms.PictureBox()
        Me.winddirStatus = New System.Windows.Forms.PictureBox()
        Me.boenStatus = New System.Windows.Forms.PictureBox()
        Me.windStatus = New System.Windows.Forms.PictureBox()
        Me.baroStatus = New System.Windows.Forms.PictureBox()
        Me.humStatus = New System.Windows.Forms.PictureBox()
        Me.tempStatus = New System.Windows.Forms.PictureBox()
        Me.Picture19 = New System.Windows.Forms.PictureBox()
        Me.Picture22 = New System.Windows.Forms.PictureBox()
        Me.Picture17 = New System.Windows.Forms.PictureBox()
        Me.Picture15 = New System.Windows.Forms.PictureBox()
        Me.Picture16 = New System.Windows.Forms.PictureBox()
        Me.Picture25 = New System.Windows.Forms.PictureBox()
        Me.Picture13 = New System.Windows.Forms.PictureBox()
        Me.Picture14 = New System.Windows.Forms.PictureBox()
        Me.Picture24 = New System.Windows.Forms.PictureBox()
        Me.Picture18 = New System.Windows.Forms.PictureBox()
        Me.Picture20 = New System.Windows.Forms.PictureBox()
        Me.Picture3 = New System.Windows.Forms.PictureBox()
        Me.Picture4 = New System.Windows.Forms.PictureBox()
        Me.Picture5 = New System.Windows.Forms.PictureBox()
        Me.Picture6 = New System.Windows.Forms.PictureBox()
        Me.Picture7 = New System.Windows.Forms.PictureBox()
        Me.Picture10 = New System.Windows.Forms.PictureBox()
        Me.Picture11 = New System.Windows.Forms.PictureBox()
        Me.Picture12 = New System.Windows.Forms.PictureBox()
        Me.Picture9 = New System.Windows.Forms.PictureBox()
        Me.Picture8 = New System.Windows.Forms.PictureBox()
        Me.Picture21 = New System.Windows.Forms.PictureBox()
        Me.Picture23 = New System.Windows.Forms.PictureBox()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Windrichtvalue = New System.Windows.Forms.TextBox()
        Me.WDtimer = New System.Windows.Forms.Timer(Me.components)
        Me.WDuploadbackgroundworker = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.warnStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.schneestatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.regenstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winddirStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.boenStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.windStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baroStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.humStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tempStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSenden
        '
        Me.ButtonSenden.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSenden.Enabled = False
        Me.ButtonSenden.Location = New System.Drawing.Point(276, 523)
        Me.ButtonSenden.Name = "ButtonSenden"
        Me.ButtonSenden.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSenden.TabIndex = 8
        Me.ButtonSenden.Tag = ""
        Me.ButtonSenden.Text = "senden"
        Me.ButtonSenden.UseVisualStyleBackColor = False
        '
        'TempLabel
        '
        Me.TempLabel.AutoSize = True
        Me.TempLabel.BackColor = System.Drawing.Color.Transparent
        Me.TempLabel.Location = New System.Drawing.Point(57, 293)
        Me.TempLabel.Name = "TempLabel"
        Me.TempLabel.Size = New System.Drawing.Size(13, 13)
        Me.TempLabel.TabIndex = 2
        Me.TempLabel.Text = "--"
        '
        'HumLabel
        '
        Me.HumLabel.AutoSize = True
        Me.HumLabel.BackColor = System.Drawing.Color.Transparent
        Me.HumLabel.Location = New System.Drawing.Point(57, 319)
        Me.HumLabel.Name = "HumLabel"
        Me.HumLabel.Size = New System.Drawing.Size(13, 13)
        Me.HumLabel.TabIndex = 5
        Me.HumLabel.Text = "--"
        '
        'Barolabel
        '
        Me.Barolabel.AutoSize = True
        Me.Barolabel.BackColor = System.Drawing.Color.Transparent
        Me.Barolabel.Location = New System.Drawing.Point(57, 345)
        Me.Barolabel.Name = "Barolabel"
        Me.Barolabel.Size = New System.Drawing.Size(13, 13)
        Me.Barolabel.TabIndex = 6
        Me.Barolabel.Text = "--"
        '
        'WindLabel
        '
        Me.WindLabel.AutoSize = True
        Me.WindLabel.BackColor = System.Drawing.Color.Transparent
        Me.WindLabel.Location = New System.Drawing.Point(57, 371)
        Me.WindLabel.Name = "WindLabel"
        Me.WindLabel.Size = New System.Drawing.Size(13, 13)
        Me.WindLabel.TabIndex = 7
        Me.WindLabel.Text = "--"
        '
        'WinddirLabel
        '
        Me.WinddirLabel.AutoSize = True
        Me.WinddirLabel.BackColor = System.Drawing.Color.Transparent
        Me.WinddirLabel.Location = New System.Drawing.Point(57, 424)
        Me.WinddirLabel.Name = "WinddirLabel"
        Me.WinddirLabel.Size = New System.Drawing.Size(13, 13)
        Me.WinddirLabel.TabIndex = 8
        Me.WinddirLabel.Text = "--"
        '
        'BoenLabel
        '
        Me.BoenLabel.AutoSize = True
        Me.BoenLabel.BackColor = System.Drawing.Color.Transparent
        Me.BoenLabel.Location = New System.Drawing.Point(57, 397)
        Me.BoenLabel.Name = "BoenLabel"
        Me.BoenLabel.Size = New System.Drawing.Size(13, 13)
        Me.BoenLabel.TabIndex = 9
        Me.BoenLabel.Text = "--"
        '
        'RegenLabel
        '
        Me.RegenLabel.AutoSize = True
        Me.RegenLabel.BackColor = System.Drawing.Color.Transparent
        Me.RegenLabel.Location = New System.Drawing.Point(57, 451)
        Me.RegenLabel.Name = "RegenLabel"
        Me.RegenLabel.Size = New System.Drawing.Size(13, 13)
        Me.RegenLabel.TabIndex = 11
        Me.RegenLabel.Text = "--"
        '
        'Tempval
        '
        Me.Tempval.Location = New System.Drawing.Point(169, 290)
        Me.Tempval.Name = "Tempval"
        Me.Tempval.Size = New System.Drawing.Size(100, 20)
        Me.Tempval.TabIndex = 1
        '
        'Humval
        '
        Me.Humval.Location = New System.Drawing.Point(169, 316)
        Me.Humval.Name = "Humval"
        Me.Humval.Size = New System.Drawing.Size(100, 20)
        Me.Humval.TabIndex = 2
        '
        'Baroval
        '
        Me.Baroval.Location = New System.Drawing.Point(169, 342)
        Me.Baroval.Name = "Baroval"
        Me.Baroval.Size = New System.Drawing.Size(100, 20)
        Me.Baroval.TabIndex = 3
        '
        'Windval
        '
        Me.Windval.Location = New System.Drawing.Point(169, 368)
        Me.Windval.Name = "Windval"
        Me.Windval.Size = New System.Drawing.Size(100, 20)
        Me.Windval.TabIndex = 4
        '
        'Boenval
        '
        Me.Boenval.Location = New System.Drawing.Point(169, 394)
        Me.Boenval.Name = "Boenval"
        Me.Boenval.Size = New System.Drawing.Size(100, 20)
        Me.Boenval.TabIndex = 5
        '
        'Regenval
        '
        Me.Regenval.Location = New System.Drawing.Point(169, 448)
        Me.Regenval.Name = "Regenval"
        Me.Regenval.Size = New System.Drawing.Size(100, 20)
        Me.Regenval.TabIndex = 7
        '
        'WindrichtBox
        '
        Me.WindrichtBox.FormattingEnabled = True
        Me.WindrichtBox.Items.AddRange(New Object() {"", "", "", "", "", "", "", ""})
        Me.WindrichtBox.Location = New System.Drawing.Point(169, 421)
        Me.WindrichtBox.Name = "WindrichtBox"
        Me.WindrichtBox.Size = New System.Drawing.Size(100, 21)
        Me.WindrichtBox.TabIndex = 6
        '
        'TempUnitLabel
        '
        Me.TempUnitLabel.AutoSize = True
        Me.TempUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.TempUnitLabel.Location = New System.Drawing.Point(275, 293)
        Me.TempUnitLabel.Name = "TempUnitLabel"
        Me.TempUnitLabel.Size = New System.Drawing.Size(13, 13)
        Me.TempUnitLabel.TabIndex = 19
        Me.TempUnitLabel.Text = "--"
        '
        'HumUnitLabel
        '
        Me.HumUnitLabel.AutoSize = True
        Me.HumUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.HumUnitLabel.Location = New System.Drawing.Point(275, 319)
        Me.HumUnitLabel.Name = "HumUnitLabel"
        Me.HumUnitLabel.Size = New System.Drawing.Size(15, 13)
        Me.HumUnitLabel.TabIndex = 20
        Me.HumUnitLabel.Text = "%"
        '
        'BaroUnitLabel
        '
        Me.BaroUnitLabel.AutoSize = True
        Me.BaroUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.BaroUnitLabel.Location = New System.Drawing.Point(275, 345)
        Me.BaroUnitLabel.Name = "BaroUnitLabel"
        Me.BaroUnitLabel.Size = New System.Drawing.Size(13, 13)
        Me.BaroUnitLabel.TabIndex = 21
        Me.BaroUnitLabel.Text = "--"
        '
        'WindUnitLabel
        '
        Me.WindUnitLabel.AutoSize = True
        Me.WindUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.WindUnitLabel.Location = New System.Drawing.Point(275, 371)
        Me.WindUnitLabel.Name = "WindUnitLabel"
        Me.WindUnitLabel.Size = New System.Drawing.Size(13, 13)
        Me.WindUnitLabel.TabIndex = 22
        Me.WindUnitLabel.Text = "--"
        '
        'BoenUnitLabel
        '
        Me.BoenUnitLabel.AutoSize = True
        Me.BoenUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.BoenUnitLabel.Location = New System.Drawing.Point(275, 397)
        Me.BoenUnitLabel.Name = "BoenUnitLabel"
        Me.BoenUnitLabel.Size = New System.Drawing.Size(13, 13)
        Me.BoenUnitLabel.TabIndex = 23
        Me.BoenUnitLabel.Text = "--"
        '
        'RegenUnitLabel
        '
        Me.RegenUnitLabel.AutoSize = True
        Me.RegenUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.RegenUnitLabel.Location = New System.Drawing.Point(277, 451)
        Me.RegenUnitLabel.Name = "RegenUnitLabel"
        Me.RegenUnitLabel.Size = New System.Drawing.Size(13, 13)
        Me.RegenUnitLabel.TabIndex = 24
        Me.RegenUnitLabel.Text = "--"
        '
        'Wetterlage
        '
        Me.Wetterlage.AutoSize = True
        Me.Wetterlage.BackColor = System.Drawing.Color.Transparent
        Me.Wetterlage.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wetterlage.Location = New System.Drawing.Point(167, 258)
        Me.Wetterlage.Name = "Wetterlage"
        Me.Wetterlage.Size = New System.Drawing.Size(0, 18)
        Me.Wetterlage.TabIndex = 64
        '
        'WetterlageLabel
        '
        Me.WetterlageLabel.AutoSize = True
        Me.WetterlageLabel.BackColor = System.Drawing.Color.Transparent
        Me.WetterlageLabel.Location = New System.Drawing.Point(57, 261)
        Me.WetterlageLabel.Name = "WetterlageLabel"
        Me.WetterlageLabel.Size = New System.Drawing.Size(13, 13)
        Me.WetterlageLabel.TabIndex = 65
        Me.WetterlageLabel.Text = "--"
        '
        'warnTextBox
        '
        Me.warnTextBox.Location = New System.Drawing.Point(145, 219)
        Me.warnTextBox.Name = "warnTextBox"
        Me.warnTextBox.Size = New System.Drawing.Size(176, 20)
        Me.warnTextBox.TabIndex = 66
        Me.warnTextBox.Visible = False
        '
        'WarntextLabel
        '
        Me.WarntextLabel.AutoSize = True
        Me.WarntextLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.WarntextLabel.Location = New System.Drawing.Point(65, 222)
        Me.WarntextLabel.Name = "WarntextLabel"
        Me.WarntextLabel.Size = New System.Drawing.Size(13, 13)
        Me.WarntextLabel.TabIndex = 67
        Me.WarntextLabel.Text = "--"
        Me.WarntextLabel.Visible = False
        '
        'Schneeval
        '
        Me.Schneeval.Location = New System.Drawing.Point(169, 474)
        Me.Schneeval.Name = "Schneeval"
        Me.Schneeval.Size = New System.Drawing.Size(100, 20)
        Me.Schneeval.TabIndex = 76
        '
        'SchneeUnitLabel
        '
        Me.SchneeUnitLabel.AutoSize = True
        Me.SchneeUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.SchneeUnitLabel.Location = New System.Drawing.Point(277, 477)
        Me.SchneeUnitLabel.Name = "SchneeUnitLabel"
        Me.SchneeUnitLabel.Size = New System.Drawing.Size(13, 13)
        Me.SchneeUnitLabel.TabIndex = 77
        Me.SchneeUnitLabel.Text = "--"
        '
        'Schneelabel
        '
        Me.Schneelabel.AutoSize = True
        Me.Schneelabel.BackColor = System.Drawing.Color.Transparent
        Me.Schneelabel.Location = New System.Drawing.Point(57, 477)
        Me.Schneelabel.Name = "Schneelabel"
        Me.Schneelabel.Size = New System.Drawing.Size(13, 13)
        Me.Schneelabel.TabIndex = 79
        Me.Schneelabel.Text = "--"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeldenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'MeldenToolStripMenuItem
        '
        Me.MeldenToolStripMenuItem.Name = "MeldenToolStripMenuItem"
        Me.MeldenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.MeldenToolStripMenuItem.Text = "Wetter melden"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ToolStripMenuItem1, Me.WebToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(379, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(70, 20)
        Me.ToolStripMenuItem1.Text = "                 "
        '
        'WebToolStripMenuItem
        '
        Me.WebToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstrumentToolStripMenuItem, Me.UebersichtToolStripMenuItem, Me.TemperaturToolStripMenuItem, Me.WindToolStripMenuItem, Me.LuftdruckToolStripMenuItem, Me.NiederschlagToolStripMenuItem, Me.SonneToolStripMenuItem, Me.SchneeToolStripMenuItem, Me.UnterstuetzenToolStripMenuItem})
        Me.WebToolStripMenuItem.Name = "WebToolStripMenuItem"
        Me.WebToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.WebToolStripMenuItem.Text = "RENNOVAN Web"
        '
        'InstrumentToolStripMenuItem
        '
        Me.InstrumentToolStripMenuItem.Name = "InstrumentToolStripMenuItem"
        Me.InstrumentToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.InstrumentToolStripMenuItem.Text = "Instrumenenseite"
        '
        'UebersichtToolStripMenuItem
        '
        Me.UebersichtToolStripMenuItem.Name = "UebersichtToolStripMenuItem"
        Me.UebersichtToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.UebersichtToolStripMenuItem.Text = "Übersicht"
        '
        'TemperaturToolStripMenuItem
        '
        Me.TemperaturToolStripMenuItem.Name = "TemperaturToolStripMenuItem"
        Me.TemperaturToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.TemperaturToolStripMenuItem.Text = "Temperatur"
        '
        'WindToolStripMenuItem
        '
        Me.WindToolStripMenuItem.Name = "WindToolStripMenuItem"
        Me.WindToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.WindToolStripMenuItem.Text = "Wind"
        '
        'LuftdruckToolStripMenuItem
        '
        Me.LuftdruckToolStripMenuItem.Name = "LuftdruckToolStripMenuItem"
        Me.LuftdruckToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LuftdruckToolStripMenuItem.Text = "Luftdruck"
        '
        'NiederschlagToolStripMenuItem
        '
        Me.NiederschlagToolStripMenuItem.Name = "NiederschlagToolStripMenuItem"
        Me.NiederschlagToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.NiederschlagToolStripMenuItem.Text = "Niederschlag"
        '
        'SonneToolStripMenuItem
        '
        Me.SonneToolStripMenuItem.Name = "SonneToolStripMenuItem"
        Me.SonneToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SonneToolStripMenuItem.Text = "Sonne"
        '
        'SchneeToolStripMenuItem
        '
        Me.SchneeToolStripMenuItem.Name = "SchneeToolStripMenuItem"
        Me.SchneeToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SchneeToolStripMenuItem.Text = "Schnee"
        '
        'UnterstuetzenToolStripMenuItem
        '
        Me.UnterstuetzenToolStripMenuItem.Name = "UnterstuetzenToolStripMenuItem"
        Me.UnterstuetzenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.UnterstuetzenToolStripMenuItem.Text = "RENNOVAN unterstützen"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusToolStripMenuItem, Me.EinstellungenToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.ExtrasToolStripMenuItem.Text = "Extras"
        '
        'StatusToolStripMenuItem
        '
        Me.StatusToolStripMenuItem.Name = "StatusToolStripMenuItem"
        Me.StatusToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.StatusToolStripMenuItem.Text = "Status"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem1, Me.UeberToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'HilfeToolStripMenuItem1
        '
        Me.HilfeToolStripMenuItem1.Name = "HilfeToolStripMenuItem1"
        Me.HilfeToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.HilfeToolStripMenuItem1.Text = "Hilfe"
        '
        'UeberToolStripMenuItem
        '
        Me.UeberToolStripMenuItem.Name = "UeberToolStripMenuItem"
        Me.UeberToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.UeberToolStripMenuItem.Text = "über"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 557)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(379, 22)
        Me.StatusStrip1.TabIndex = 81
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(51, 17)
        Me.ToolStripStatusLabel1.Text = "   Status:"
        '
        'MainTitelLabel
        '
        Me.MainTitelLabel.AutoSize = True
        Me.MainTitelLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MainTitelLabel.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTitelLabel.Location = New System.Drawing.Point(12, 36)
        Me.MainTitelLabel.Name = "MainTitelLabel"
        Me.MainTitelLabel.Size = New System.Drawing.Size(130, 23)
        Me.MainTitelLabel.TabIndex = 82
        Me.MainTitelLabel.Text = "MyRENNOVAN "
        '
        'MainOrtLabel
        '
        Me.MainOrtLabel.AutoSize = True
        Me.MainOrtLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MainOrtLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainOrtLabel.Location = New System.Drawing.Point(144, 39)
        Me.MainOrtLabel.Name = "MainOrtLabel"
        Me.MainOrtLabel.Size = New System.Drawing.Size(0, 19)
        Me.MainOrtLabel.TabIndex = 83
        '
        'Timer1
        '
        Me.Timer1.Interval = 2400
        '
        'ReloadProgressBar
        '
        Me.ReloadProgressBar.Location = New System.Drawing.Point(162, 525)
        Me.ReloadProgressBar.Name = "ReloadProgressBar"
        Me.ReloadProgressBar.Size = New System.Drawing.Size(100, 18)
        Me.ReloadProgressBar.Step = 1
        Me.ReloadProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ReloadProgressBar.TabIndex = 84
        Me.ReloadProgressBar.Value = 100
        Me.ReloadProgressBar.Visible = False
        '
        'ReloadLabel
        '
        Me.ReloadLabel.AutoSize = True
        Me.ReloadLabel.BackColor = System.Drawing.Color.Transparent
        Me.ReloadLabel.Location = New System.Drawing.Point(57, 528)
        Me.ReloadLabel.Name = "ReloadLabel"
        Me.ReloadLabel.Size = New System.Drawing.Size(13, 13)
        Me.ReloadLabel.TabIndex = 85
        Me.ReloadLabel.Text = "--"
        Me.ReloadLabel.Visible = False
        '
        'SystrayIcon
        '
        Me.SystrayIcon.BalloonTipText = "TEST"
        Me.SystrayIcon.BalloonTipTitle = "MyRENNOVAN"
        Me.SystrayIcon.Icon = CType(resources.GetObject("SystrayIcon.Icon"), System.Drawing.Icon)
        Me.SystrayIcon.Text = "MyRENNOVAN"
        Me.SystrayIcon.Visible = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.PictureBox1.Image = Global.MyRENNOVAN.My.Resources.Resources.awekaslogoavantar
        Me.PictureBox1.Location = New System.Drawing.Point(312, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 54)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 86
        Me.PictureBox1.TabStop = False
        '
        'warnStatus
        '
        Me.warnStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.warnStatus.Location = New System.Drawing.Point(339, 220)
        Me.warnStatus.Name = "warnStatus"
        Me.warnStatus.Size = New System.Drawing.Size(18, 18)
        Me.warnStatus.TabIndex = 80
        Me.warnStatus.TabStop = False
        '
        'schneestatus
        '
        Me.schneestatus.BackColor = System.Drawing.Color.Transparent
        Me.schneestatus.Location = New System.Drawing.Point(310, 477)
        Me.schneestatus.Name = "schneestatus"
        Me.schneestatus.Size = New System.Drawing.Size(18, 18)
        Me.schneestatus.TabIndex = 78
        Me.schneestatus.TabStop = False
        '
        'regenstatus
        '
        Me.regenstatus.BackColor = System.Drawing.Color.Transparent
        Me.regenstatus.Location = New System.Drawing.Point(310, 450)
        Me.regenstatus.Name = "regenstatus"
        Me.regenstatus.Size = New System.Drawing.Size(18, 18)
        Me.regenstatus.TabIndex = 75
        Me.regenstatus.TabStop = False
        '
        'winddirStatus
        '
        Me.winddirStatus.BackColor = System.Drawing.Color.Transparent
        Me.winddirStatus.Location = New System.Drawing.Point(310, 424)
        Me.winddirStatus.Name = "winddirStatus"
        Me.winddirStatus.Size = New System.Drawing.Size(18, 18)
        Me.winddirStatus.TabIndex = 74
        Me.winddirStatus.TabStop = False
        '
        'boenStatus
        '
        Me.boenStatus.BackColor = System.Drawing.Color.Transparent
        Me.boenStatus.Location = New System.Drawing.Point(310, 396)
        Me.boenStatus.Name = "boenStatus"
        Me.boenStatus.Size = New System.Drawing.Size(18, 18)
        Me.boenStatus.TabIndex = 73
        Me.boenStatus.TabStop = False
        '
        'windStatus
        '
        Me.windStatus.BackColor = System.Drawing.Color.Transparent
        Me.windStatus.Location = New System.Drawing.Point(310, 370)
        Me.windStatus.Name = "windStatus"
        Me.windStatus.Size = New System.Drawing.Size(18, 18)
        Me.windStatus.TabIndex = 72
        Me.windStatus.TabStop = False
        '
        'baroStatus
        '
        Me.baroStatus.BackColor = System.Drawing.Color.Transparent
        Me.baroStatus.Location = New System.Drawing.Point(310, 344)
        Me.baroStatus.Name = "baroStatus"
        Me.baroStatus.Size = New System.Drawing.Size(18, 18)
        Me.baroStatus.TabIndex = 71
        Me.baroStatus.TabStop = False
        '
        'humStatus
        '
        Me.humStatus.BackColor = System.Drawing.Color.Transparent
        Me.humStatus.Location = New System.Drawing.Point(310, 318)
        Me.humStatus.Name = "humStatus"
        Me.humStatus.Size = New System.Drawing.Size(18, 18)
        Me.humStatus.TabIndex = 70
        Me.humStatus.TabStop = False
        '
        'tempStatus
        '
        Me.tempStatus.BackColor = System.Drawing.Color.Transparent
        Me.tempStatus.Location = New System.Drawing.Point(310, 292)
        Me.tempStatus.Name = "tempStatus"
        Me.tempStatus.Size = New System.Drawing.Size(18, 18)
        Me.tempStatus.TabIndex = 69
        Me.tempStatus.TabStop = False
        '
        'Picture19
        '
        Me.Picture19.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture19.Image = Global.MyRENNOVAN.My.Resources.Resources.image19
        Me.Picture19.Location = New System.Drawing.Point(318, 120)
        Me.Picture19.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture19.Name = "Picture19"
        Me.Picture19.Size = New System.Drawing.Size(44, 44)
        Me.Picture19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture19.TabIndex = 63
        Me.Picture19.TabStop = False
        '
        'Picture22
        '
        Me.Picture22.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture22.Image = Global.MyRENNOVAN.My.Resources.Resources.image22
        Me.Picture22.Location = New System.Drawing.Point(17, 208)
        Me.Picture22.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture22.Name = "Picture22"
        Me.Picture22.Size = New System.Drawing.Size(44, 44)
        Me.Picture22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture22.TabIndex = 62
        Me.Picture22.TabStop = False
        '
        'Picture17
        '
        Me.Picture17.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture17.Image = Global.MyRENNOVAN.My.Resources.Resources.image17
        Me.Picture17.Location = New System.Drawing.Point(275, 120)
        Me.Picture17.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture17.Name = "Picture17"
        Me.Picture17.Size = New System.Drawing.Size(44, 44)
        Me.Picture17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture17.TabIndex = 61
        Me.Picture17.TabStop = False
        '
        'Picture15
        '
        Me.Picture15.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture15.Image = Global.MyRENNOVAN.My.Resources.Resources.image15
        Me.Picture15.Location = New System.Drawing.Point(17, 164)
        Me.Picture15.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture15.Name = "Picture15"
        Me.Picture15.Size = New System.Drawing.Size(44, 44)
        Me.Picture15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture15.TabIndex = 60
        Me.Picture15.TabStop = False
        '
        'Picture16
        '
        Me.Picture16.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture16.Image = Global.MyRENNOVAN.My.Resources.Resources.image16
        Me.Picture16.Location = New System.Drawing.Point(60, 164)
        Me.Picture16.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture16.Name = "Picture16"
        Me.Picture16.Size = New System.Drawing.Size(44, 44)
        Me.Picture16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture16.TabIndex = 59
        Me.Picture16.TabStop = False
        '
        'Picture25
        '
        Me.Picture25.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture25.Image = Global.MyRENNOVAN.My.Resources.Resources.image25
        Me.Picture25.Location = New System.Drawing.Point(103, 164)
        Me.Picture25.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture25.Name = "Picture25"
        Me.Picture25.Size = New System.Drawing.Size(44, 44)
        Me.Picture25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture25.TabIndex = 58
        Me.Picture25.TabStop = False
        '
        'Picture13
        '
        Me.Picture13.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture13.Image = Global.MyRENNOVAN.My.Resources.Resources.image13
        Me.Picture13.Location = New System.Drawing.Point(146, 164)
        Me.Picture13.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture13.Name = "Picture13"
        Me.Picture13.Size = New System.Drawing.Size(44, 44)
        Me.Picture13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture13.TabIndex = 57
        Me.Picture13.TabStop = False
        '
        'Picture14
        '
        Me.Picture14.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture14.Image = Global.MyRENNOVAN.My.Resources.Resources.image14
        Me.Picture14.Location = New System.Drawing.Point(189, 164)
        Me.Picture14.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture14.Name = "Picture14"
        Me.Picture14.Size = New System.Drawing.Size(44, 44)
        Me.Picture14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture14.TabIndex = 56
        Me.Picture14.TabStop = False
        '
        'Picture24
        '
        Me.Picture24.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture24.Image = Global.MyRENNOVAN.My.Resources.Resources.image24
        Me.Picture24.Location = New System.Drawing.Point(232, 164)
        Me.Picture24.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture24.Name = "Picture24"
        Me.Picture24.Size = New System.Drawing.Size(44, 44)
        Me.Picture24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture24.TabIndex = 55
        Me.Picture24.TabStop = False
        '
        'Picture18
        '
        Me.Picture18.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture18.Image = Global.MyRENNOVAN.My.Resources.Resources.image18
        Me.Picture18.Location = New System.Drawing.Point(275, 164)
        Me.Picture18.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture18.Name = "Picture18"
        Me.Picture18.Size = New System.Drawing.Size(44, 44)
        Me.Picture18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture18.TabIndex = 54
        Me.Picture18.TabStop = False
        '
        'Picture20
        '
        Me.Picture20.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture20.Image = Global.MyRENNOVAN.My.Resources.Resources.image20
        Me.Picture20.Location = New System.Drawing.Point(318, 76)
        Me.Picture20.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture20.Name = "Picture20"
        Me.Picture20.Size = New System.Drawing.Size(44, 44)
        Me.Picture20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture20.TabIndex = 53
        Me.Picture20.TabStop = False
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture3.Image = Global.MyRENNOVAN.My.Resources.Resources.image3
        Me.Picture3.Location = New System.Drawing.Point(103, 76)
        Me.Picture3.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.Size = New System.Drawing.Size(44, 44)
        Me.Picture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture3.TabIndex = 52
        Me.Picture3.TabStop = False
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture4.Image = Global.MyRENNOVAN.My.Resources.Resources.image4
        Me.Picture4.Location = New System.Drawing.Point(146, 76)
        Me.Picture4.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.Size = New System.Drawing.Size(44, 44)
        Me.Picture4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture4.TabIndex = 51
        Me.Picture4.TabStop = False
        '
        'Picture5
        '
        Me.Picture5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture5.Image = Global.MyRENNOVAN.My.Resources.Resources.image5
        Me.Picture5.Location = New System.Drawing.Point(189, 76)
        Me.Picture5.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture5.Name = "Picture5"
        Me.Picture5.Size = New System.Drawing.Size(44, 44)
        Me.Picture5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture5.TabIndex = 50
        Me.Picture5.TabStop = False
        '
        'Picture6
        '
        Me.Picture6.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture6.Image = Global.MyRENNOVAN.My.Resources.Resources.image6
        Me.Picture6.Location = New System.Drawing.Point(232, 76)
        Me.Picture6.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture6.Name = "Picture6"
        Me.Picture6.Size = New System.Drawing.Size(44, 44)
        Me.Picture6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture6.TabIndex = 49
        Me.Picture6.TabStop = False
        '
        'Picture7
        '
        Me.Picture7.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture7.Image = Global.MyRENNOVAN.My.Resources.Resources.image7
        Me.Picture7.Location = New System.Drawing.Point(275, 76)
        Me.Picture7.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture7.Name = "Picture7"
        Me.Picture7.Size = New System.Drawing.Size(44, 44)
        Me.Picture7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture7.TabIndex = 48
        Me.Picture7.TabStop = False
        '
        'Picture10
        '
        Me.Picture10.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture10.Image = Global.MyRENNOVAN.My.Resources.Resources.image10
        Me.Picture10.Location = New System.Drawing.Point(103, 120)
        Me.Picture10.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture10.Name = "Picture10"
        Me.Picture10.Size = New System.Drawing.Size(44, 44)
        Me.Picture10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture10.TabIndex = 47
        Me.Picture10.TabStop = False
        '
        'Picture11
        '
        Me.Picture11.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture11.Image = Global.MyRENNOVAN.My.Resources.Resources.image11
        Me.Picture11.Location = New System.Drawing.Point(146, 120)
        Me.Picture11.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture11.Name = "Picture11"
        Me.Picture11.Size = New System.Drawing.Size(44, 44)
        Me.Picture11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture11.TabIndex = 46
        Me.Picture11.TabStop = False
        '
        'Picture12
        '
        Me.Picture12.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture12.Image = Global.MyRENNOVAN.My.Resources.Resources.image12
        Me.Picture12.Location = New System.Drawing.Point(189, 120)
        Me.Picture12.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture12.Name = "Picture12"
        Me.Picture12.Size = New System.Drawing.Size(44, 44)
        Me.Picture12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture12.TabIndex = 45
        Me.Picture12.TabStop = False
        '
        'Picture9
        '
        Me.Picture9.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture9.Image = Global.MyRENNOVAN.My.Resources.Resources.image9
        Me.Picture9.Location = New System.Drawing.Point(60, 120)
        Me.Picture9.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture9.Name = "Picture9"
        Me.Picture9.Size = New System.Drawing.Size(44, 44)
        Me.Picture9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture9.TabIndex = 44
        Me.Picture9.TabStop = False
        '
        'Picture8
        '
        Me.Picture8.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture8.Image = Global.MyRENNOVAN.My.Resources.Resources.image8
        Me.Picture8.Location = New System.Drawing.Point(17, 120)
        Me.Picture8.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture8.Name = "Picture8"
        Me.Picture8.Size = New System.Drawing.Size(44, 44)
        Me.Picture8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture8.TabIndex = 43
        Me.Picture8.TabStop = False
        '
        'Picture21
        '
        Me.Picture21.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture21.Image = Global.MyRENNOVAN.My.Resources.Resources.image21
        Me.Picture21.Location = New System.Drawing.Point(318, 164)
        Me.Picture21.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture21.Name = "Picture21"
        Me.Picture21.Size = New System.Drawing.Size(44, 44)
        Me.Picture21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture21.TabIndex = 42
        Me.Picture21.TabStop = False
        '
        'Picture23
        '
        Me.Picture23.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture23.Image = Global.MyRENNOVAN.My.Resources.Resources.image23
        Me.Picture23.Location = New System.Drawing.Point(232, 120)
        Me.Picture23.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture23.Name = "Picture23"
        Me.Picture23.Size = New System.Drawing.Size(44, 44)
        Me.Picture23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture23.TabIndex = 41
        Me.Picture23.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture2.Image = Global.MyRENNOVAN.My.Resources.Resources.image2
        Me.Picture2.Location = New System.Drawing.Point(60, 76)
        Me.Picture2.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Size = New System.Drawing.Size(44, 44)
        Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture2.TabIndex = 40
        Me.Picture2.TabStop = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Picture1.Image = Global.MyRENNOVAN.My.Resources.Resources.image1
        Me.Picture1.Location = New System.Drawing.Point(17, 76)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(44, 44)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture1.TabIndex = 26
        Me.Picture1.TabStop = False
        Me.Picture1.Tag = ""
        '
        'Windrichtvalue
        '
        Me.Windrichtvalue.Enabled = False
        Me.Windrichtvalue.Location = New System.Drawing.Point(169, 422)
        Me.Windrichtvalue.Name = "Windrichtvalue"
        Me.Windrichtvalue.Size = New System.Drawing.Size(100, 20)
        Me.Windrichtvalue.TabIndex = 87
        Me.Windrichtvalue.Visible = False
        '
        'WDtimer
        '
        Me.WDtimer.Interval = 1000
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.BackgroundImage = Global.MyRENNOVAN.My.Resources.Resources.myawekasbg3
        Me.ClientSize = New System.Drawing.Size(379, 579)
        Me.Controls.Add(Me.Windrichtvalue)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ReloadLabel)
        Me.Controls.Add(Me.ReloadProgressBar)
        Me.Controls.Add(Me.MainOrtLabel)
        Me.Controls.Add(Me.MainTitelLabel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.warnStatus)
        Me.Controls.Add(Me.Schneelabel)
        Me.Controls.Add(Me.schneestatus)
        Me.Controls.Add(Me.SchneeUnitLabel)
        Me.Controls.Add(Me.Schneeval)
        Me.Controls.Add(Me.regenstatus)
        Me.Controls.Add(Me.winddirStatus)
        Me.Controls.Add(Me.boenStatus)
        Me.Controls.Add(Me.windStatus)
        Me.Controls.Add(Me.baroStatus)
        Me.Controls.Add(Me.humStatus)
        Me.Controls.Add(Me.tempStatus)
        Me.Controls.Add(Me.WarntextLabel)
        Me.Controls.Add(Me.warnTextBox)
        Me.Controls.Add(Me.WetterlageLabel)
        Me.Controls.Add(Me.Wetterlage)
        Me.Controls.Add(Me.Picture19)
        Me.Controls.Add(Me.Picture22)
        Me.Controls.Add(Me.Picture17)
        Me.Controls.Add(Me.Picture15)
        Me.Controls.Add(Me.Picture16)
        Me.Controls.Add(Me.Picture25)
        Me.Controls.Add(Me.Picture13)
        Me.Controls.Add(Me.Picture14)
        Me.Controls.Add(Me.Picture24)
        Me.Controls.Add(Me.Picture18)
        Me.Controls.Add(Me.Picture20)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.Picture4)
        Me.Controls.Add(Me.Picture5)
        Me.Controls.Add(Me.Picture6)
        Me.Controls.Add(Me.Picture7)
        Me.Controls.Add(Me.Picture10)
        Me.Controls.Add(Me.Picture11)
        Me.Controls.Add(Me.Picture12)
        Me.Controls.Add(Me.Picture9)
        Me.Controls.Add(Me.Picture8)
        Me.Controls.Add(Me.Picture21)
        Me.Controls.Add(Me.Picture23)
        Me.Controls.Add(Me.Picture2)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.RegenUnitLabel)
        Me.Controls.Add(Me.BoenUnitLabel)
        Me.Controls.Add(Me.WindUnitLabel)
        Me.Controls.Add(Me.BaroUnitLabel)
        Me.Controls.Add(Me.HumUnitLabel)
        Me.Controls.Add(Me.TempUnitLabel)
        Me.Controls.Add(Me.WindrichtBox)
        Me.Controls.Add(Me.Regenval)
        Me.Controls.Add(Me.Boenval)
        Me.Controls.Add(Me.Windval)
        Me.Controls.Add(Me.Baroval)
        Me.Controls.Add(Me.Humval)
        Me.Controls.Add(Me.Tempval)
        Me.Controls.Add(Me.RegenLabel)
        Me.Controls.Add(Me.BoenLabel)
        Me.Controls.Add(Me.WinddirLabel)
        Me.Controls.Add(Me.WindLabel)
        Me.Controls.Add(Me.Barolabel)
        Me.Controls.Add(Me.HumLabel)
        Me.Controls.Add(Me.TempLabel)
        Me.Controls.Add(Me.ButtonSenden)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "mainForm"
        Me.Text = "MyRENNOVAN"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.warnStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.schneestatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.regenstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winddirStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.boenStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.windStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baroStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.humStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tempStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
