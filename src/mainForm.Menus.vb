' Handles the main window's menu and window events. Opening the settings or status window pushes
' the main window off-screen to x = -5000. Minimizing hides the main window together with any open
' settings or status window, first moving it to that window's position. Closing stores the window
' position in the registry under the current user's software key and deletes an ini file. The
' remaining menu items open web pages whose addresses combine Globaltexte fields with the station
' ID typed in the settings window.
Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    Private Sub mainForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The status window is checked before the settings window, so if both are open the main
        ' window ends up at the settings window's location before Me.Hide removes it from view.
        If Me.WindowState = FormWindowState.Minimized Then
            If statusForm.Visible = True Then
                Me.Location = statusForm.Location
                statusForm.Hide()
            End If
            If Settingmenu.Visible = True Then
                Me.Location = Settingmenu.Location
                Settingmenu.Hide()
            End If

            Me.Hide()
        End If
    End Sub
    Private Sub UeberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UeberToolStripMenuItem.Click
        aboutForm.Show()
        ' The About window opens 30 pixels right of and 150 pixels below the main window's
        ' top-left corner.
        aboutForm.Left = Me.Left + 30
        aboutForm.Top = Me.Top + 150
    End Sub
    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        ' The settings window takes the main window's place. Setting x = -5000 moves the main
        ' window off any normal screen while leaving it shown, and minimizing later copies the
        ' settings window's location back.
        Settingmenu.Left = Me.Left
        Settingmenu.Top = Me.Top
        Settingmenu.Show()
        Me.Left = -5000
    End Sub
    Private Sub StatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusToolStripMenuItem.Click

        ' Unlike settings, the status window keeps its own position; only the main window is moved
        ' off-screen.
        statusForm.Show()
        Me.Left = -5000
    End Sub
    Private Sub mainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "mainwindowx", Me.Left)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "mainwindowy", Me.Top)
        ' The ini file is looked up relative to the current working directory. The empty Catch
        ' ignores any failure, such as the file not existing.
        Try
            My.Computer.FileSystem.DeleteFile("myawekas.ini")
        Catch : End Try
    End Sub
    Private Sub HilfeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem1.Click
        Process.Start(Globaltexte.Helplink)
    End Sub
    Private Sub InstrumentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstrumentToolStripMenuItem.Click
        ' The station ID comes from the settings text box as currently typed and is inserted into
        ' the query unchanged.
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/instrument.php?id=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub UebersichtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UebersichtToolStripMenuItem.Click
        ' The map links share one pattern in which only the page name changes, with a fixed zoom
        ' of 80. For example, webland "de", webmapx "120", webmapy "340" and ID "42" give a path
        ' ending in /de/uebersicht.php?karte=...&x=120&y=340&up=42.
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/uebersicht.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub TemperaturToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemperaturToolStripMenuItem.Click
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/temp.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub WindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindToolStripMenuItem.Click
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/wind.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub LuftdruckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LuftdruckToolStripMenuItem.Click
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/baro.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub NiederschlagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NiederschlagToolStripMenuItem.Click
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/regen.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub SonneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonneToolStripMenuItem.Click
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/sun.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub SchneeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchneeToolStripMenuItem.Click
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/schnee.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub
    Private Sub UnterstuetzenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnterstuetzenToolStripMenuItem.Click
        ' The donation page depends only on webland.
        Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/donate.php")
    End Sub
End Class
