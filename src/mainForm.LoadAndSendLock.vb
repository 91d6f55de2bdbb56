Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads back what Settingmenu.OK_Click and mainForm_FormClosing wrote to the registry and
    ''' sets the texts and units. Language and unit 0 apply when none is stored.
    ''' </summary>
    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' meldung carries a code: "2" when a stored password decrypts to empty text, "3" when any
        ' registry read throws. It reaches the status bar only at the end, after setsprache and
        ' the unit index have been applied.
        Dim schluessel As String = "HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN"
        Dim sprache As Integer = 0
        Dim unit As Integer = 0
        Dim meldung As String = ""

        ProgVersion = Application.ProductVersion
        aboutForm.VersionLabel.Text = "Version " & ProgVersion
        statusForm.VersionItem.Text = ProgVersion

        Try
            ' If the key or the value is missing, CInt still yields 0. Language 0 and unit 0 are
            ' then used.
            sprache = CInt(My.Computer.Registry.GetValue(schluessel, "sprache", 0))
            unit = CInt(My.Computer.Registry.GetValue(schluessel, "unit", 0))
            Settingmenu.UsernameTextBox.Text = CStr(My.Computer.Registry.GetValue(schluessel, "user", ""))
            Dim pass As String = CStr(My.Computer.Registry.GetValue(schluessel, "pass", ""))
            If pass <> "" Then
                Settingmenu.PasswordTextBox.Text = Crypto.Decrypt(pass, "ENCRYPTION_KEY_PLACEHOLDER")
                ' Decrypt is only tried on a non-empty stored value. An empty result leaves the
                ' password box empty and flags code "2".
                If Settingmenu.PasswordTextBox.Text = "" Then meldung = "2"
            End If
            user = Settingmenu.UsernameTextBox.Text
            ' passhash is always computed. With no password stored it is the MD5 of the empty
            ' text.
            passhash = MD5StringHash(Settingmenu.PasswordTextBox.Text)
            ismanual = CStr(My.Computer.Registry.GetValue(schluessel, "manu", Nothing))
            Settingmenu.OrtTextBox.Text = CStr(My.Computer.Registry.GetValue(schluessel, "ort", ""))
            MainOrtLabel.Text = Settingmenu.OrtTextBox.Text
            Settingmenu.IDTextBox.Text = CStr(My.Computer.Registry.GetValue(schluessel, "stationID", ""))
            webmap = CStr(My.Computer.Registry.GetValue(schluessel, "map", Nothing))
            webmapx = CStr(My.Computer.Registry.GetValue(schluessel, "mapx", Nothing))
            webmapy = CStr(My.Computer.Registry.GetValue(schluessel, "mapy", Nothing))
            Settingmenu.WDpfadBox.Text = CStr(My.Computer.Registry.GetValue(schluessel, "wdpfad", ""))
            Settingmenu.WDenableCheckBox.Checked = CBool(My.Computer.Registry.GetValue(schluessel, "wdaktiv", False))
            WDtimer.Enabled = Settingmenu.WDenableCheckBox.Checked
            ' With nothing stored, no interval is selected, and WDtimer_Tick then reaches its tick
            ' limit on every tick.
            Settingmenu.WDuploadintervalComboBox.SelectedItem = My.Computer.Registry.GetValue(schluessel, "wdinterval", Nothing)
            ' The If fallback keeps the designer position when no coordinates were saved.
            Me.Left = CInt(If(My.Computer.Registry.GetValue(schluessel, "mainwindowx", Nothing), Me.Left))
            Me.Top = CInt(If(My.Computer.Registry.GetValue(schluessel, "mainwindowy", Nothing), Me.Top))
        Catch ex As Exception
            ' An exception skips every later read. Values read before it stay, and the rest keep
            ' their defaults.
            meldung = "3"
        End Try

        ' This runs even after a failed read, with the language and unit read so far or 0.
        setsprache(sprache)
        Settingmenu.unitBox.SelectedIndex = unit
        If meldung = "2" Then ToolStripStatusLabel1.Text = Fehlertext2
        If meldung = "3" Then ToolStripStatusLabel1.Text = Fehlertext3
    End Sub

    ''' <summary>
    ''' A stored account is checked with the network, which sets station, location, map and the
    ''' input mode.
    ''' </summary>
    Private Sub mainForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Settingmenu.check_account()
    End Sub

    ''' <summary>
    ''' The send lock that ButtonSenden_Click starts: 100 ticks, then the button may come back.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Globaltexte.Timerticker = Globaltexte.Timerticker + 1
        ' The bar counts down from 99 to 0 over the 100 ticks.
        ReloadProgressBar.Value = 100 - Globaltexte.Timerticker

        If Globaltexte.Timerticker = 100 Then
            ' Resetting the counter to 0 lets the next send start a full 100-tick lock.
            Globaltexte.Timerticker = 0
            Timer1.Enabled = False
            ReloadLabel.Visible = False
            ReloadProgressBar.Visible = False
            checkFehler()
        End If
    End Sub

End Class
