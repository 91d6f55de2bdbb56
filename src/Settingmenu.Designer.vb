<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settingmenu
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
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settingmenu))
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.SpracheBox = New System.Windows.Forms.ComboBox()
        Me.SpracheLabel = New System.Windows.Forms.Label()
        Me.EinheitLabel = New System.Windows.Forms.Label()
        Me.unitBox = New System.Windows.Forms.ComboBox()
        Me.StationLabel = New System.Windows.Forms.Label()
        Me.SoftwareTextBox = New System.Windows.Forms.TextBox()
        Me.pruefenButton = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TitelLabel = New System.Windows.Forms.Label()
        Me.SoftwareLabel = New System.Windows.Forms.Label()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.MyawekasLabel = New System.Windows.Forms.Label()
        Me.aenderLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.showPWDButton = New System.Windows.Forms.Button()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.WDLabel = New System.Windows.Forms.Label()
        Me.WDPfadLabel = New System.Windows.Forms.Label()
        Me.WDOpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.WDpfadBox = New System.Windows.Forms.TextBox()
        Me.WDenableLable = New System.Windows.Forms.Label()
        Me.WDenableCheckBox = New System.Windows.Forms.CheckBox()
        Me.UploadintervallLabel = New System.Windows.Forms.Label()
        Me.WDuploadintervalComboBox = New System.Windows.Forms.ComboBox()
        Me.WDuploadintminutesLabel = New System.Windows.Forms.Label()
        Me.WDuploadstatusPic = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.userStatus = New System.Windows.Forms.PictureBox()
        CType(Me.WDuploadstatusPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(12, 32)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(91, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&Benutzername"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(12, 59)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(79, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Kennwort"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.Location = New System.Drawing.Point(125, 34)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(157, 20)
        Me.UsernameTextBox.TabIndex = 1
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(125, 61)
        Me.PasswordTextBox.MaxLength = 255
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(157, 20)
        Me.PasswordTextBox.TabIndex = 2
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.Control
        Me.OK.Location = New System.Drawing.Point(12, 525)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 23)
        Me.OK.TabIndex = 5
        Me.OK.Text = "&OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(268, 525)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 6
        Me.Cancel.Text = "&Abbrechen"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'SpracheBox
        '
        Me.SpracheBox.FormattingEnabled = True
        Me.SpracheBox.Items.AddRange(New Object() {"Deutsch", "Englisch", "Französisch", "Niederländisch", "Italienisch"})
        Me.SpracheBox.Location = New System.Drawing.Point(125, 276)
        Me.SpracheBox.MaxDropDownItems = 5
        Me.SpracheBox.Name = "SpracheBox"
        Me.SpracheBox.Size = New System.Drawing.Size(140, 21)
        Me.SpracheBox.TabIndex = 3
        '
        'SpracheLabel
        '
        Me.SpracheLabel.Location = New System.Drawing.Point(12, 274)
        Me.SpracheLabel.Name = "SpracheLabel"
        Me.SpracheLabel.Size = New System.Drawing.Size(79, 23)
        Me.SpracheLabel.TabIndex = 7
        Me.SpracheLabel.Text = "Sprache"
        Me.SpracheLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EinheitLabel
        '
        Me.EinheitLabel.Location = New System.Drawing.Point(12, 301)
        Me.EinheitLabel.Name = "EinheitLabel"
        Me.EinheitLabel.Size = New System.Drawing.Size(79, 23)
        Me.EinheitLabel.TabIndex = 8
        Me.EinheitLabel.Text = "Einheit"
        Me.EinheitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'unitBox
        '
        Me.unitBox.FormattingEnabled = True
        Me.unitBox.Items.AddRange(New Object() {"°C - km/h", "°C - m/s", "°F - mph ", "°C - mph"})
        Me.unitBox.Location = New System.Drawing.Point(125, 303)
        Me.unitBox.MaxDropDownItems = 4
        Me.unitBox.Name = "unitBox"
        Me.unitBox.Size = New System.Drawing.Size(140, 21)
        Me.unitBox.TabIndex = 4
        Me.unitBox.Text = "°C - km/h"
        '
        'StationLabel
        '
        Me.StationLabel.Location = New System.Drawing.Point(12, 147)
        Me.StationLabel.Name = "StationLabel"
        Me.StationLabel.Size = New System.Drawing.Size(107, 23)
        Me.StationLabel.TabIndex = 11
        Me.StationLabel.Text = "Stationsort"
        Me.StationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SoftwareTextBox
        '
        Me.SoftwareTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SoftwareTextBox.Location = New System.Drawing.Point(125, 176)
        Me.SoftwareTextBox.Multiline = True
        Me.SoftwareTextBox.Name = "SoftwareTextBox"
        Me.SoftwareTextBox.ReadOnly = True
        Me.SoftwareTextBox.Size = New System.Drawing.Size(197, 21)
        Me.SoftwareTextBox.TabIndex = 69
        '
        'pruefenButton
        '
        Me.pruefenButton.BackColor = System.Drawing.SystemColors.Control
        Me.pruefenButton.Location = New System.Drawing.Point(15, 88)
        Me.pruefenButton.Name = "pruefenButton"
        Me.pruefenButton.Size = New System.Drawing.Size(94, 23)
        Me.pruefenButton.TabIndex = 7
        Me.pruefenButton.Text = "prüfen"
        Me.pruefenButton.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(379, 605)
        Me.ShapeContainer1.TabIndex = 71
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 10
        Me.LineShape2.X2 = 359
        Me.LineShape2.Y1 = 351
        Me.LineShape2.Y2 = 351
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 14
        Me.LineShape1.X2 = 363
        Me.LineShape1.Y1 = 231
        Me.LineShape1.Y2 = 231
        '
        'TitelLabel
        '
        Me.TitelLabel.AutoSize = True
        Me.TitelLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitelLabel.Location = New System.Drawing.Point(12, 8)
        Me.TitelLabel.Name = "TitelLabel"
        Me.TitelLabel.Size = New System.Drawing.Size(134, 16)
        Me.TitelLabel.TabIndex = 72
        Me.TitelLabel.Text = "RENNOVAN Account:"
        '
        'SoftwareLabel
        '
        Me.SoftwareLabel.Location = New System.Drawing.Point(12, 174)
        Me.SoftwareLabel.Name = "SoftwareLabel"
        Me.SoftwareLabel.Size = New System.Drawing.Size(79, 23)
        Me.SoftwareLabel.TabIndex = 73
        Me.SoftwareLabel.Text = "Software"
        Me.SoftwareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OrtTextBox
        '
        Me.OrtTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.OrtTextBox.Location = New System.Drawing.Point(125, 149)
        Me.OrtTextBox.Multiline = True
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.ReadOnly = True
        Me.OrtTextBox.Size = New System.Drawing.Size(197, 21)
        Me.OrtTextBox.TabIndex = 74
        '
        'IDLabel
        '
        Me.IDLabel.Location = New System.Drawing.Point(12, 120)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(107, 23)
        Me.IDLabel.TabIndex = 75
        Me.IDLabel.Text = "RENNOVAN ID"
        Me.IDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.IDTextBox.Location = New System.Drawing.Point(125, 122)
        Me.IDTextBox.Multiline = True
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(52, 21)
        Me.IDTextBox.TabIndex = 76
        '
        'MyawekasLabel
        '
        Me.MyawekasLabel.AutoSize = True
        Me.MyawekasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyawekasLabel.Location = New System.Drawing.Point(11, 251)
        Me.MyawekasLabel.Name = "MyawekasLabel"
        Me.MyawekasLabel.Size = New System.Drawing.Size(95, 16)
        Me.MyawekasLabel.TabIndex = 78
        Me.MyawekasLabel.Text = "MyRENNOVAN:"
        '
        'aenderLinkLabel
        '
        Me.aenderLinkLabel.AutoSize = True
        Me.aenderLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.aenderLinkLabel.Location = New System.Drawing.Point(11, 209)
        Me.aenderLinkLabel.Name = "aenderLinkLabel"
        Me.aenderLinkLabel.Size = New System.Drawing.Size(16, 13)
        Me.aenderLinkLabel.TabIndex = 8
        Me.aenderLinkLabel.TabStop = True
        Me.aenderLinkLabel.Text = "---"
        Me.aenderLinkLabel.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'showPWDButton
        '
        Me.showPWDButton.BackColor = System.Drawing.SystemColors.Control
        Me.showPWDButton.Location = New System.Drawing.Point(288, 61)
        Me.showPWDButton.Name = "showPWDButton"
        Me.showPWDButton.Size = New System.Drawing.Size(34, 20)
        Me.showPWDButton.TabIndex = 81
        Me.showPWDButton.Text = "abc"
        Me.showPWDButton.UseVisualStyleBackColor = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 583)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(379, 22)
        Me.StatusStrip1.TabIndex = 80
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'WDLabel
        '
        Me.WDLabel.AutoSize = True
        Me.WDLabel.BackColor = System.Drawing.Color.Transparent
        Me.WDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WDLabel.Location = New System.Drawing.Point(12, 382)
        Me.WDLabel.Name = "WDLabel"
        Me.WDLabel.Size = New System.Drawing.Size(203, 16)
        Me.WDLabel.TabIndex = 82
        Me.WDLabel.Text = "DAVIS Weather Link upload:"
        '
        'WDPfadLabel
        '
        Me.WDPfadLabel.BackColor = System.Drawing.Color.Transparent
        Me.WDPfadLabel.Location = New System.Drawing.Point(12, 444)
        Me.WDPfadLabel.Name = "WDPfadLabel"
        Me.WDPfadLabel.Size = New System.Drawing.Size(79, 23)
        Me.WDPfadLabel.TabIndex = 83
        Me.WDPfadLabel.Text = "Datendatei"
        Me.WDPfadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WDpfadBox
        '
        Me.WDpfadBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.WDpfadBox.Location = New System.Drawing.Point(125, 446)
        Me.WDpfadBox.Name = "WDpfadBox"
        Me.WDpfadBox.ReadOnly = True
        Me.WDpfadBox.Size = New System.Drawing.Size(197, 20)
        Me.WDpfadBox.TabIndex = 5
        '
        'WDenableLable
        '
        Me.WDenableLable.BackColor = System.Drawing.Color.Transparent
        Me.WDenableLable.Location = New System.Drawing.Point(11, 414)
        Me.WDenableLable.Name = "WDenableLable"
        Me.WDenableLable.Size = New System.Drawing.Size(204, 23)
        Me.WDenableLable.TabIndex = 86
        Me.WDenableLable.Text = "Weather Link Datenupload einschalten"
        Me.WDenableLable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WDenableCheckBox
        '
        Me.WDenableCheckBox.AutoSize = True
        Me.WDenableCheckBox.Enabled = False
        Me.WDenableCheckBox.Location = New System.Drawing.Point(210, 419)
        Me.WDenableCheckBox.Name = "WDenableCheckBox"
        Me.WDenableCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.WDenableCheckBox.TabIndex = 7
        Me.WDenableCheckBox.UseVisualStyleBackColor = True
        '
        'UploadintervallLabel
        '
        Me.UploadintervallLabel.BackColor = System.Drawing.Color.Transparent
        Me.UploadintervallLabel.Location = New System.Drawing.Point(12, 478)
        Me.UploadintervallLabel.Name = "UploadintervallLabel"
        Me.UploadintervallLabel.Size = New System.Drawing.Size(79, 23)
        Me.UploadintervallLabel.TabIndex = 88
        Me.UploadintervallLabel.Text = "Uploadintervall"
        Me.UploadintervallLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WDuploadintervalComboBox
        '
        Me.WDuploadintervalComboBox.FormattingEnabled = True
        Me.WDuploadintervalComboBox.Items.AddRange(New Object() {"5", "10", "15", "30", "60"})
        Me.WDuploadintervalComboBox.Location = New System.Drawing.Point(125, 478)
        Me.WDuploadintervalComboBox.Name = "WDuploadintervalComboBox"
        Me.WDuploadintervalComboBox.Size = New System.Drawing.Size(52, 21)
        Me.WDuploadintervalComboBox.TabIndex = 6
        Me.WDuploadintervalComboBox.Text = "5"
        '
        'WDuploadintminutesLabel
        '
        Me.WDuploadintminutesLabel.BackColor = System.Drawing.Color.Transparent
        Me.WDuploadintminutesLabel.Location = New System.Drawing.Point(186, 476)
        Me.WDuploadintminutesLabel.Name = "WDuploadintminutesLabel"
        Me.WDuploadintminutesLabel.Size = New System.Drawing.Size(79, 23)
        Me.WDuploadintminutesLabel.TabIndex = 90
        Me.WDuploadintminutesLabel.Text = "Minuten"
        Me.WDuploadintminutesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WDuploadstatusPic
        '
        Me.WDuploadstatusPic.BackColor = System.Drawing.Color.Transparent
        Me.WDuploadstatusPic.Location = New System.Drawing.Point(328, 418)
        Me.WDuploadstatusPic.Name = "WDuploadstatusPic"
        Me.WDuploadstatusPic.Size = New System.Drawing.Size(18, 18)
        Me.WDuploadstatusPic.TabIndex = 91
        Me.WDuploadstatusPic.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(327, 449)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox1.TabIndex = 85
        Me.PictureBox1.TabStop = False
        '
        'userStatus
        '
        Me.userStatus.Location = New System.Drawing.Point(328, 48)
        Me.userStatus.Name = "userStatus"
        Me.userStatus.Size = New System.Drawing.Size(18, 18)
        Me.userStatus.TabIndex = 79
        Me.userStatus.TabStop = False
        '
        'Settingmenu
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.BackgroundImage = Global.MyRENNOVAN.My.Resources.Resources.myawekasbg3
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(379, 605)
        Me.ControlBox = False
        Me.Controls.Add(Me.WDuploadstatusPic)
        Me.Controls.Add(Me.WDuploadintminutesLabel)
        Me.Controls.Add(Me.WDuploadintervalComboBox)
        Me.Controls.Add(Me.UploadintervallLabel)
        Me.Controls.Add(Me.WDenableCheckBox)
        Me.Controls.Add(Me.WDenableLable)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.WDpfadBox)
        Me.Controls.Add(Me.WDPfadLabel)
        Me.Controls.Add(Me.WDLabel)
        Me.Controls.Add(Me.showPWDButton)
        Me.Controls.Add(Me.aenderLinkLabel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.userStatus)
        Me.Controls.Add(Me.MyawekasLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.IDLabel)
        Me.Controls.Add(Me.OrtTextBox)
        Me.Controls.Add(Me.SoftwareLabel)
        Me.Controls.Add(Me.TitelLabel)
        Me.Controls.Add(Me.pruefenButton)
        Me.Controls.Add(Me.SoftwareTextBox)
        Me.Controls.Add(Me.StationLabel)
        Me.Controls.Add(Me.unitBox)
        Me.Controls.Add(Me.EinheitLabel)
        Me.Controls.Add(Me.SpracheLabel)
        Me.Controls.Add(Me.SpracheBox)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settingmenu"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "MyRENNOVAN"
        CType(Me.WDuploadstatusPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SpracheBox As System.Windows.Forms.ComboBox
    Friend WithEvents SpracheLabel As System.Windows.Forms.Label
    Friend WithEvents EinheitLabel As System.Windows.Forms.Label
    Friend WithEvents unitBox As System.Windows.Forms.ComboBox
    Friend WithEvents StationLabel As System.Windows.Forms.Label
    Friend WithEvents SoftwareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents pruefenButton As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TitelLabel As System.Windows.Forms.Label
    Friend WithEvents SoftwareLabel As System.Windows.Forms.Label
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MyawekasLabel As System.Windows.Forms.Label
    Friend WithEvents userStatus As System.Windows.Forms.PictureBox
    Friend WithEvents aenderLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents showPWDButton As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents WDLabel As System.Windows.Forms.Label
    Friend WithEvents WDPfadLabel As System.Windows.Forms.Label
    Friend WithEvents WDOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents WDpfadBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WDenableLable As System.Windows.Forms.Label
    Friend WithEvents WDenableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UploadintervallLabel As System.Windows.Forms.Label
    Friend WithEvents WDuploadintervalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WDuploadintminutesLabel As System.Windows.Forms.Label
    Friend WithEvents WDuploadstatusPic As System.Windows.Forms.PictureBox
End Class
