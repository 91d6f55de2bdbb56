Public Class SettingsTests
    Private Const Schluessel As String = "HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN"

    <Fact>
    Public Sub SettingsSavedWithOkComeBackAfterANewStart()
        FirstStart()
        Dim settings As Global.MyRENNOVAN.Settingmenu = CheckAccount(Station, StationPassword)
        settings.SpracheBox.SelectedIndex = 2
        ' The language takes effect when the box is left, and index 2 gives the French Annuler.
        Raise(settings.SpracheBox, "OnLeave")
        Assert.Equal("Annuler", settings.Cancel.Text)
        ' Index 1 is what gets saved, and after the restart its texts are English (send,
        ' thunderstorm).
        settings.SpracheBox.SelectedIndex = 1
        ' The unit changes the main window's labels at once, before OK is pressed.
        settings.unitBox.SelectedIndex = 2
        Assert.Equal("°F", Forms.mainForm.TempUnitLabel.Text)
        settings.OK.PerformClick()
        ' The stored password differs from the typed one, yet the restart shows the typed one
        ' again.
        Assert.NotEqual(StationPassword, Registry.GetValue(Schluessel, "pass", ""))
        ' The window is moved before quitting, so the restart must put it back at this place.
        Forms.mainForm.Location = New Drawing.Point(130, 90)
        Forms.mainForm.BeendenToolStripMenuItem.PerformClick()

        NewStart()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        Assert.Equal("send", main.ButtonSenden.Text)
        Raise(main.Picture19, "OnMouseHover")
        Assert.Equal("thunderstorm", main.Wetterlage.Text)
        Assert.Equal("°F", main.TempUnitLabel.Text)
        Assert.Equal("mph", main.WindUnitLabel.Text)
        Assert.Equal(Station, Forms.Settingmenu.UsernameTextBox.Text)
        Assert.Equal(StationPassword, Forms.Settingmenu.PasswordTextBox.Text)
        Assert.Equal("1042", Forms.Settingmenu.IDTextBox.Text)
        Assert.Equal("Linz", main.MainOrtLabel.Text)
        Assert.Equal(New Drawing.Point(130, 90), main.Location)
    End Sub

    <Fact>
    Public Sub BrokenSettingsAreReportedInTheStatusLine()
        FirstStart()
        ' Language 1 makes the error texts English, and this pass value cannot be decrypted.
        Registry.SetValue(Schluessel, "sprache", 1)
        Registry.SetValue(Schluessel, "pass", "kein Schluessel")
        NewStart()
        Assert.Equal("Decryption error!", Forms.mainForm.ToolStripStatusLabel1.Text)

        ' A unit value the program does not know makes reading the settings fail, and the main
        ' window falls back to °C.
        Registry.SetValue(Schluessel, "unit", "metrisch")
        NewStart()
        Assert.Equal("Error reading settingfile", Forms.mainForm.ToolStripStatusLabel1.Text)
        Assert.Equal("°C", Forms.mainForm.TempUnitLabel.Text)
    End Sub

    <Fact>
    Public Sub PruefenFillsTheStationOrRefusesAWrongPassword()
        FirstStart()
        Dim settings As Global.MyRENNOVAN.Settingmenu = CheckAccount(Davis, DavisPassword)
        Assert.Equal("2077", settings.IDTextBox.Text)
        Assert.Equal("Graz", settings.OrtTextBox.Text)
        Assert.Equal("Davis Weather Link", settings.SoftwareTextBox.Text)
        Assert.True(settings.OK.Enabled)
        Assert.False(Forms.mainForm.Tempval.Enabled)

        settings.PasswordTextBox.Text = "falsch"
        settings.pruefenButton.PerformClick()
        Assert.True(Shows(settings.userStatus, Fehler))
        Assert.Equal("Benutzername oder Passwort Fehler", settings.ToolStripStatusLabel1.Text)
        Assert.True(settings.ToolStripStatusLabel1.Visible)
        Assert.Equal("", settings.IDTextBox.Text)
        Assert.False(settings.OK.Enabled)

        CheckAccount("hof&see", "see789")
        Assert.Equal("3011", settings.IDTextBox.Text)
    End Sub

End Class
