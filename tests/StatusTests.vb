Public Class StatusTests

    <Fact>
    Public Sub StatusWindowShowsTheNetworksAnswers()
        FirstStart()
        SaveAccount(Davis, DavisPassword)
        Forms.mainForm.StatusToolStripMenuItem.PerformClick()
        Dim status As Global.MyRENNOVAN.statusForm = Forms.statusForm
        Assert.True(Pump(Function() status.Admin9Image.Image IsNot Nothing))

        Assert.True(Shows(status.VerbindungImage, Ok))
        Assert.Equal("  Davis WeatherLink", status.SoftwareTextBox.Text)
        Assert.True(Shows(status.AktivImage, Ok))
        Assert.True(Shows(status.VersionImage, Ok))
        Assert.True(status.UpgradeLabel.Visible)
        Assert.False(status.UpgradeLinkLabel.Visible)
        Assert.True(Shows(status.Admin1Image, Ok))
        Assert.True(Shows(status.Admin9Image, Fehler))
        Assert.StartsWith("  ", status.TransferAutoStatusItem.Text)
    End Sub

End Class
