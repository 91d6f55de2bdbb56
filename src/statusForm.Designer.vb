<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class statusForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(statusForm))
        Me.closeButton = New System.Windows.Forms.Button()
        Me.MyawekasLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.VersionItem = New System.Windows.Forms.Label()
        Me.VersionImage = New System.Windows.Forms.PictureBox()
        Me.UpgradeLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.VerbindungLabel = New System.Windows.Forms.Label()
        Me.VerbindungImage = New System.Windows.Forms.PictureBox()
        Me.MyawekasTransferLabel = New System.Windows.Forms.Label()
        Me.MyawekasTransferImage = New System.Windows.Forms.PictureBox()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.TitelLabel = New System.Windows.Forms.Label()
        Me.SoftwareLabel = New System.Windows.Forms.Label()
        Me.TransferStatusItem = New System.Windows.Forms.TextBox()
        Me.SoftwareTextBox = New System.Windows.Forms.TextBox()
        Me.TransferAutoStatusItem = New System.Windows.Forms.TextBox()
        Me.RennovanTransferImage = New System.Windows.Forms.PictureBox()
        Me.RennovanTransferLabel = New System.Windows.Forms.Label()
        Me.AktivImage = New System.Windows.Forms.PictureBox()
        Me.KontoaktivLabel = New System.Windows.Forms.Label()
        Me.AdminLockTitleLabel = New System.Windows.Forms.Label()
        Me.Admin1Label = New System.Windows.Forms.Label()
        Me.Admin1Image = New System.Windows.Forms.PictureBox()
        Me.Admin4Label = New System.Windows.Forms.Label()
        Me.Admin5Label = New System.Windows.Forms.Label()
        Me.Admin9Label = New System.Windows.Forms.Label()
        Me.Admin8Label = New System.Windows.Forms.Label()
        Me.Admin7Label = New System.Windows.Forms.Label()
        Me.Admin6Label = New System.Windows.Forms.Label()
        Me.Admin3Label = New System.Windows.Forms.Label()
        Me.Admin2Label = New System.Windows.Forms.Label()
        Me.Admin5Image = New System.Windows.Forms.PictureBox()
        Me.Admin9Image = New System.Windows.Forms.PictureBox()
        Me.Admin8Image = New System.Windows.Forms.PictureBox()
        Me.Admin7Image = New System.Windows.Forms.PictureBox()
        Me.Admin6Image = New System.Windows.Forms.PictureBox()
        Me.Admin4Image = New System.Windows.Forms.PictureBox()
        Me.Admin3Image = New System.Windows.Forms.PictureBox()
        Me.Admin2Image = New System.Windows.Forms.PictureBox()
        Me.InfoLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeldenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UeberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.UpgradeLabel = New System.Windows.Forms.Label()
        Me.UnterstuetzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.VersionImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerbindungImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyawekasTransferImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RennovanTransferImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktivImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin1Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin5Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin9Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin8Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin7Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin6Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin4Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin3Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Admin2Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'closeButton
        '
        Me.closeButton.BackColor = System.Drawing.SystemColors.Control
        Me.closeButton.Location = New System.Drawing.Point(276, 525)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(75, 23)
        Me.closeButton.TabIndex = 88
        Me.closeButton.Text = "schließen"
        Me.closeButton.UseVisualStyleBackColor = False
        '
        'MyawekasLabel
        '
        Me.MyawekasLabel.AutoSize = True
        Me.MyawekasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyawekasLabel.Location = New System.Drawing.Point(23, 33)
        Me.MyawekasLabel.Name = "MyawekasLabel"
        Me.MyawekasLabel.Size = New System.Drawing.Size(95, 16)
        Me.MyawekasLabel.TabIndex = 89
        Me.MyawekasLabel.Text = "MyRENNOVAN:"
        '
        'VersionLabel
        '
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(50, 60)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(57, 23)
        Me.VersionLabel.TabIndex = 90
        Me.VersionLabel.Text = "Version:"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VersionItem
        '
        Me.VersionItem.AutoSize = True
        Me.VersionItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionItem.Location = New System.Drawing.Point(123, 65)
        Me.VersionItem.Name = "VersionItem"
        Me.VersionItem.Size = New System.Drawing.Size(12, 15)
        Me.VersionItem.TabIndex = 91
        Me.VersionItem.Text = "-"
        '
        'VersionImage
        '
        Me.VersionImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.VersionImage.Location = New System.Drawing.Point(26, 62)
        Me.VersionImage.Name = "VersionImage"
        Me.VersionImage.Size = New System.Drawing.Size(18, 18)
        Me.VersionImage.TabIndex = 92
        Me.VersionImage.TabStop = False
        '
        'UpgradeLinkLabel
        '
        Me.UpgradeLinkLabel.AutoSize = True
        Me.UpgradeLinkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpgradeLinkLabel.Location = New System.Drawing.Point(62, 89)
        Me.UpgradeLinkLabel.Name = "UpgradeLinkLabel"
        Me.UpgradeLinkLabel.Size = New System.Drawing.Size(10, 13)
        Me.UpgradeLinkLabel.TabIndex = 94
        Me.UpgradeLinkLabel.TabStop = True
        Me.UpgradeLinkLabel.Text = "-"
        Me.UpgradeLinkLabel.Visible = False
        '
        'VerbindungLabel
        '
        Me.VerbindungLabel.AutoSize = True
        Me.VerbindungLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerbindungLabel.Location = New System.Drawing.Point(50, 121)
        Me.VerbindungLabel.Name = "VerbindungLabel"
        Me.VerbindungLabel.Size = New System.Drawing.Size(124, 13)
        Me.VerbindungLabel.TabIndex = 95
        Me.VerbindungLabel.Text = "Verbindung zu RENNOVAN"
        '
        'VerbindungImage
        '
        Me.VerbindungImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.VerbindungImage.Location = New System.Drawing.Point(26, 118)
        Me.VerbindungImage.Name = "VerbindungImage"
        Me.VerbindungImage.Size = New System.Drawing.Size(18, 18)
        Me.VerbindungImage.TabIndex = 96
        Me.VerbindungImage.TabStop = False
        '
        'MyawekasTransferLabel
        '
        Me.MyawekasTransferLabel.AutoSize = True
        Me.MyawekasTransferLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyawekasTransferLabel.Location = New System.Drawing.Point(50, 146)
        Me.MyawekasTransferLabel.Name = "MyawekasTransferLabel"
        Me.MyawekasTransferLabel.Size = New System.Drawing.Size(101, 13)
        Me.MyawekasTransferLabel.TabIndex = 97
        Me.MyawekasTransferLabel.Text = "Letzte Übertragung:"
        '
        'MyawekasTransferImage
        '
        Me.MyawekasTransferImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyawekasTransferImage.Location = New System.Drawing.Point(26, 144)
        Me.MyawekasTransferImage.Name = "MyawekasTransferImage"
        Me.MyawekasTransferImage.Size = New System.Drawing.Size(18, 18)
        Me.MyawekasTransferImage.TabIndex = 98
        Me.MyawekasTransferImage.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 13
        Me.LineShape1.X2 = 362
        Me.LineShape1.Y1 = 189
        Me.LineShape1.Y2 = 189
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(377, 577)
        Me.ShapeContainer1.TabIndex = 100
        Me.ShapeContainer1.TabStop = False
        '
        'TitelLabel
        '
        Me.TitelLabel.AutoSize = True
        Me.TitelLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitelLabel.Location = New System.Drawing.Point(26, 212)
        Me.TitelLabel.Name = "TitelLabel"
        Me.TitelLabel.Size = New System.Drawing.Size(118, 16)
        Me.TitelLabel.TabIndex = 101
        Me.TitelLabel.Text = "RENNOVAN Konto:"
        '
        'SoftwareLabel
        '
        Me.SoftwareLabel.AutoSize = True
        Me.SoftwareLabel.Location = New System.Drawing.Point(50, 270)
        Me.SoftwareLabel.Name = "SoftwareLabel"
        Me.SoftwareLabel.Size = New System.Drawing.Size(52, 13)
        Me.SoftwareLabel.TabIndex = 102
        Me.SoftwareLabel.Text = "Software:"
        '
        'TransferStatusItem
        '
        Me.TransferStatusItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TransferStatusItem.Location = New System.Drawing.Point(159, 143)
        Me.TransferStatusItem.Multiline = True
        Me.TransferStatusItem.Name = "TransferStatusItem"
        Me.TransferStatusItem.ReadOnly = True
        Me.TransferStatusItem.Size = New System.Drawing.Size(179, 21)
        Me.TransferStatusItem.TabIndex = 103
        '
        'SoftwareTextBox
        '
        Me.SoftwareTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.SoftwareTextBox.Location = New System.Drawing.Point(159, 267)
        Me.SoftwareTextBox.Multiline = True
        Me.SoftwareTextBox.Name = "SoftwareTextBox"
        Me.SoftwareTextBox.ReadOnly = True
        Me.SoftwareTextBox.Size = New System.Drawing.Size(179, 21)
        Me.SoftwareTextBox.TabIndex = 104
        '
        'TransferAutoStatusItem
        '
        Me.TransferAutoStatusItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TransferAutoStatusItem.Location = New System.Drawing.Point(159, 294)
        Me.TransferAutoStatusItem.Multiline = True
        Me.TransferAutoStatusItem.Name = "TransferAutoStatusItem"
        Me.TransferAutoStatusItem.ReadOnly = True
        Me.TransferAutoStatusItem.Size = New System.Drawing.Size(179, 21)
        Me.TransferAutoStatusItem.TabIndex = 107
        '
        'RennovanTransferImage
        '
        Me.RennovanTransferImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.RennovanTransferImage.Location = New System.Drawing.Point(26, 295)
        Me.RennovanTransferImage.Name = "RennovanTransferImage"
        Me.RennovanTransferImage.Size = New System.Drawing.Size(18, 18)
        Me.RennovanTransferImage.TabIndex = 106
        Me.RennovanTransferImage.TabStop = False
        '
        'RennovanTransferLabel
        '
        Me.RennovanTransferLabel.AutoSize = True
        Me.RennovanTransferLabel.Location = New System.Drawing.Point(50, 297)
        Me.RennovanTransferLabel.Name = "RennovanTransferLabel"
        Me.RennovanTransferLabel.Size = New System.Drawing.Size(101, 13)
        Me.RennovanTransferLabel.TabIndex = 105
        Me.RennovanTransferLabel.Text = "Letzte Übertragung:"
        '
        'AktivImage
        '
        Me.AktivImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.AktivImage.Location = New System.Drawing.Point(26, 243)
        Me.AktivImage.Name = "AktivImage"
        Me.AktivImage.Size = New System.Drawing.Size(18, 18)
        Me.AktivImage.TabIndex = 109
        Me.AktivImage.TabStop = False
        '
        'KontoaktivLabel
        '
        Me.KontoaktivLabel.AutoSize = True
        Me.KontoaktivLabel.Location = New System.Drawing.Point(50, 246)
        Me.KontoaktivLabel.Name = "KontoaktivLabel"
        Me.KontoaktivLabel.Size = New System.Drawing.Size(61, 13)
        Me.KontoaktivLabel.TabIndex = 108
        Me.KontoaktivLabel.Text = "Konto aktiv"
        '
        'AdminLockTitleLabel
        '
        Me.AdminLockTitleLabel.AutoSize = True
        Me.AdminLockTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdminLockTitleLabel.Location = New System.Drawing.Point(50, 335)
        Me.AdminLockTitleLabel.Name = "AdminLockTitleLabel"
        Me.AdminLockTitleLabel.Size = New System.Drawing.Size(263, 13)
        Me.AdminLockTitleLabel.TabIndex = 110
        Me.AdminLockTitleLabel.Text = "Administrative Sperrung der Werteübernahme"
        '
        'Admin1Label
        '
        Me.Admin1Label.AutoSize = True
        Me.Admin1Label.Location = New System.Drawing.Point(50, 365)
        Me.Admin1Label.Name = "Admin1Label"
        Me.Admin1Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin1Label.TabIndex = 112
        Me.Admin1Label.Text = "-"
        '
        'Admin1Image
        '
        Me.Admin1Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin1Image.Location = New System.Drawing.Point(26, 364)
        Me.Admin1Image.Name = "Admin1Image"
        Me.Admin1Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin1Image.TabIndex = 113
        Me.Admin1Image.TabStop = False
        '
        'Admin4Label
        '
        Me.Admin4Label.AutoSize = True
        Me.Admin4Label.Location = New System.Drawing.Point(50, 442)
        Me.Admin4Label.Name = "Admin4Label"
        Me.Admin4Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin4Label.TabIndex = 114
        Me.Admin4Label.Text = "-"
        '
        'Admin5Label
        '
        Me.Admin5Label.AutoSize = True
        Me.Admin5Label.Location = New System.Drawing.Point(50, 467)
        Me.Admin5Label.Name = "Admin5Label"
        Me.Admin5Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin5Label.TabIndex = 115
        Me.Admin5Label.Text = "-"
        '
        'Admin9Label
        '
        Me.Admin9Label.AutoSize = True
        Me.Admin9Label.Location = New System.Drawing.Point(221, 442)
        Me.Admin9Label.Name = "Admin9Label"
        Me.Admin9Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin9Label.TabIndex = 116
        Me.Admin9Label.Text = "-"
        '
        'Admin8Label
        '
        Me.Admin8Label.AutoSize = True
        Me.Admin8Label.Location = New System.Drawing.Point(221, 417)
        Me.Admin8Label.Name = "Admin8Label"
        Me.Admin8Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin8Label.TabIndex = 117
        Me.Admin8Label.Text = "-"
        '
        'Admin7Label
        '
        Me.Admin7Label.AutoSize = True
        Me.Admin7Label.Location = New System.Drawing.Point(221, 392)
        Me.Admin7Label.Name = "Admin7Label"
        Me.Admin7Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin7Label.TabIndex = 118
        Me.Admin7Label.Text = "-"
        '
        'Admin6Label
        '
        Me.Admin6Label.AutoSize = True
        Me.Admin6Label.Location = New System.Drawing.Point(221, 365)
        Me.Admin6Label.Name = "Admin6Label"
        Me.Admin6Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin6Label.TabIndex = 119
        Me.Admin6Label.Text = "-"
        '
        'Admin3Label
        '
        Me.Admin3Label.AutoSize = True
        Me.Admin3Label.Location = New System.Drawing.Point(50, 417)
        Me.Admin3Label.Name = "Admin3Label"
        Me.Admin3Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin3Label.TabIndex = 120
        Me.Admin3Label.Text = "-"
        '
        'Admin2Label
        '
        Me.Admin2Label.AutoSize = True
        Me.Admin2Label.Location = New System.Drawing.Point(50, 392)
        Me.Admin2Label.Name = "Admin2Label"
        Me.Admin2Label.Size = New System.Drawing.Size(10, 13)
        Me.Admin2Label.TabIndex = 121
        Me.Admin2Label.Text = "-"
        '
        'Admin5Image
        '
        Me.Admin5Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin5Image.Location = New System.Drawing.Point(26, 464)
        Me.Admin5Image.Name = "Admin5Image"
        Me.Admin5Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin5Image.TabIndex = 123
        Me.Admin5Image.TabStop = False
        '
        'Admin9Image
        '
        Me.Admin9Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin9Image.Location = New System.Drawing.Point(197, 438)
        Me.Admin9Image.Name = "Admin9Image"
        Me.Admin9Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin9Image.TabIndex = 124
        Me.Admin9Image.TabStop = False
        '
        'Admin8Image
        '
        Me.Admin8Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin8Image.Location = New System.Drawing.Point(197, 414)
        Me.Admin8Image.Name = "Admin8Image"
        Me.Admin8Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin8Image.TabIndex = 125
        Me.Admin8Image.TabStop = False
        '
        'Admin7Image
        '
        Me.Admin7Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin7Image.Location = New System.Drawing.Point(197, 389)
        Me.Admin7Image.Name = "Admin7Image"
        Me.Admin7Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin7Image.TabIndex = 126
        Me.Admin7Image.TabStop = False
        '
        'Admin6Image
        '
        Me.Admin6Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin6Image.Location = New System.Drawing.Point(197, 364)
        Me.Admin6Image.Name = "Admin6Image"
        Me.Admin6Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin6Image.TabIndex = 127
        Me.Admin6Image.TabStop = False
        '
        'Admin4Image
        '
        Me.Admin4Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin4Image.Location = New System.Drawing.Point(26, 439)
        Me.Admin4Image.Name = "Admin4Image"
        Me.Admin4Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin4Image.TabIndex = 128
        Me.Admin4Image.TabStop = False
        '
        'Admin3Image
        '
        Me.Admin3Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin3Image.Location = New System.Drawing.Point(26, 414)
        Me.Admin3Image.Name = "Admin3Image"
        Me.Admin3Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin3Image.TabIndex = 129
        Me.Admin3Image.TabStop = False
        '
        'Admin2Image
        '
        Me.Admin2Image.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Admin2Image.Location = New System.Drawing.Point(26, 389)
        Me.Admin2Image.Name = "Admin2Image"
        Me.Admin2Image.Size = New System.Drawing.Size(18, 18)
        Me.Admin2Image.TabIndex = 130
        Me.Admin2Image.TabStop = False
        '
        'InfoLinkLabel
        '
        Me.InfoLinkLabel.AutoSize = True
        Me.InfoLinkLabel.Location = New System.Drawing.Point(55, 498)
        Me.InfoLinkLabel.Name = "InfoLinkLabel"
        Me.InfoLinkLabel.Size = New System.Drawing.Size(108, 13)
        Me.InfoLinkLabel.TabIndex = 131
        Me.InfoLinkLabel.TabStop = True
        Me.InfoLinkLabel.Text = "weitere Informationen"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ToolStripMenuItem1, Me.WebToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(377, 24)
        Me.MenuStrip1.TabIndex = 132
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeldenToolStripMenuItem1, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'MeldenToolStripMenuItem1
        '
        Me.MeldenToolStripMenuItem1.Name = "MeldenToolStripMenuItem1"
        Me.MeldenToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.MeldenToolStripMenuItem1.Text = "Wetter melden"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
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
        Me.StatusToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatusToolStripMenuItem.Text = "Status"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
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
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.MyRENNOVAN.My.Resources.Resources.awekaslogoavantar
        Me.PictureBox1.Location = New System.Drawing.Point(312, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 54)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 133
        Me.PictureBox1.TabStop = False
        '
        'BackgroundWorker1
        '
        '
        'UpgradeLabel
        '
        Me.UpgradeLabel.AutoSize = True
        Me.UpgradeLabel.Location = New System.Drawing.Point(62, 89)
        Me.UpgradeLabel.Name = "UpgradeLabel"
        Me.UpgradeLabel.Size = New System.Drawing.Size(10, 13)
        Me.UpgradeLabel.TabIndex = 93
        Me.UpgradeLabel.Text = "-"
        Me.UpgradeLabel.Visible = False
        '
        'UnterstuetzenToolStripMenuItem
        '
        Me.UnterstuetzenToolStripMenuItem.Name = "UnterstuetzenToolStripMenuItem"
        Me.UnterstuetzenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.UnterstuetzenToolStripMenuItem.Text = "RENNOVAN unterstützen"
        '
        'statusForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(377, 577)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.InfoLinkLabel)
        Me.Controls.Add(Me.Admin2Image)
        Me.Controls.Add(Me.Admin3Image)
        Me.Controls.Add(Me.Admin4Image)
        Me.Controls.Add(Me.Admin6Image)
        Me.Controls.Add(Me.Admin7Image)
        Me.Controls.Add(Me.Admin8Image)
        Me.Controls.Add(Me.Admin9Image)
        Me.Controls.Add(Me.Admin5Image)
        Me.Controls.Add(Me.Admin2Label)
        Me.Controls.Add(Me.Admin3Label)
        Me.Controls.Add(Me.Admin6Label)
        Me.Controls.Add(Me.Admin7Label)
        Me.Controls.Add(Me.Admin8Label)
        Me.Controls.Add(Me.Admin9Label)
        Me.Controls.Add(Me.Admin5Label)
        Me.Controls.Add(Me.Admin4Label)
        Me.Controls.Add(Me.Admin1Image)
        Me.Controls.Add(Me.Admin1Label)
        Me.Controls.Add(Me.AdminLockTitleLabel)
        Me.Controls.Add(Me.AktivImage)
        Me.Controls.Add(Me.KontoaktivLabel)
        Me.Controls.Add(Me.TransferAutoStatusItem)
        Me.Controls.Add(Me.RennovanTransferImage)
        Me.Controls.Add(Me.RennovanTransferLabel)
        Me.Controls.Add(Me.SoftwareTextBox)
        Me.Controls.Add(Me.TransferStatusItem)
        Me.Controls.Add(Me.SoftwareLabel)
        Me.Controls.Add(Me.TitelLabel)
        Me.Controls.Add(Me.MyawekasTransferImage)
        Me.Controls.Add(Me.MyawekasTransferLabel)
        Me.Controls.Add(Me.VerbindungImage)
        Me.Controls.Add(Me.VerbindungLabel)
        Me.Controls.Add(Me.UpgradeLinkLabel)
        Me.Controls.Add(Me.UpgradeLabel)
        Me.Controls.Add(Me.VersionImage)
        Me.Controls.Add(Me.VersionItem)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.MyawekasLabel)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "statusForm"
        Me.ShowInTaskbar = False
        Me.Text = "MyRENNOVAN"
        CType(Me.VersionImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerbindungImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyawekasTransferImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RennovanTransferImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktivImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin1Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin5Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin9Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin8Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin7Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin6Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin4Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin3Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Admin2Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents MyawekasLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents VersionItem As System.Windows.Forms.Label
    Friend WithEvents VersionImage As System.Windows.Forms.PictureBox
    Friend WithEvents UpgradeLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents VerbindungLabel As System.Windows.Forms.Label
    Friend WithEvents VerbindungImage As System.Windows.Forms.PictureBox
    Friend WithEvents MyawekasTransferLabel As System.Windows.Forms.Label
    Friend WithEvents MyawekasTransferImage As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TitelLabel As System.Windows.Forms.Label
    Friend WithEvents SoftwareLabel As System.Windows.Forms.Label
    Friend WithEvents TransferStatusItem As System.Windows.Forms.TextBox
    Friend WithEvents SoftwareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TransferAutoStatusItem As System.Windows.Forms.TextBox
    Friend WithEvents RennovanTransferImage As System.Windows.Forms.PictureBox
    Friend WithEvents RennovanTransferLabel As System.Windows.Forms.Label
    Friend WithEvents AktivImage As System.Windows.Forms.PictureBox
    Friend WithEvents KontoaktivLabel As System.Windows.Forms.Label
    Friend WithEvents AdminLockTitleLabel As System.Windows.Forms.Label
    Friend WithEvents Admin1Label As System.Windows.Forms.Label
    Friend WithEvents Admin1Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin4Label As System.Windows.Forms.Label
    Friend WithEvents Admin5Label As System.Windows.Forms.Label
    Friend WithEvents Admin9Label As System.Windows.Forms.Label
    Friend WithEvents Admin8Label As System.Windows.Forms.Label
    Friend WithEvents Admin7Label As System.Windows.Forms.Label
    Friend WithEvents Admin6Label As System.Windows.Forms.Label
    Friend WithEvents Admin3Label As System.Windows.Forms.Label
    Friend WithEvents Admin2Label As System.Windows.Forms.Label
    Friend WithEvents Admin5Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin9Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin8Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin7Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin6Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin4Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin3Image As System.Windows.Forms.PictureBox
    Friend WithEvents Admin2Image As System.Windows.Forms.PictureBox
    Friend WithEvents InfoLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeldenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UeberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UpgradeLabel As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents WebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstrumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UebersichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemperaturToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LuftdruckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NiederschlagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchneeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnterstuetzenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
