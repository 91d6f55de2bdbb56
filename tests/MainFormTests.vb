''' <summary>
''' Checks the main window after a first start: its 25 pictures and tray icon are set, and a typed
''' temperature is accepted. It also checks that the about and status windows show version 1.0.0,
''' and that a tray click hides the main window together with any window it has shown. Each test
''' begins with FirstStart, so no stored settings carry over.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsPicturesFromTheResources()
        FirstStart()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        For i As Integer = 1 To 25
            Assert.NotNull(CType(main.Controls("Picture" & i), PictureBox).Image)
        Next
        Assert.True(main.SystrayIcon.Visible)
        Assert.Equal("Temperatur:", main.TempLabel.Text)
        Assert.Equal("°C", main.TempUnitLabel.Text)
        Enter(main.Tempval, "12")
        Assert.True(Shows(main.tempStatus, Ok))
    End Sub

    <Fact>
    Public Sub InfoAndStatusShowTheProgramsVersion()
        FirstStart()
        Forms.mainForm.UeberToolStripMenuItem.PerformClick()
        Assert.True(Forms.aboutForm.Visible)
        Assert.Equal("Version 1.0.0", Forms.aboutForm.VersionLabel.Text)
        Forms.mainForm.StatusToolStripMenuItem.PerformClick()
        Assert.Equal("1.0.0", Forms.statusForm.VersionItem.Text)
    End Sub

    <Fact>
    Public Sub TrayClickHidesTheShownWindows()
        FirstStart()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        main.StatusToolStripMenuItem.PerformClick()
        Assert.True(Forms.statusForm.Visible)
        ' NotifyIcon's OnMouseClick is not public, so reflection invokes it with a left-button
        ' click, as a user's click on the tray icon would.
        GetType(NotifyIcon).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.SystrayIcon, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Assert.False(main.Visible)
        Assert.False(Forms.statusForm.Visible)
    End Sub

End Class
