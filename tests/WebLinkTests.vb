' Under Mono, Process.Start(url) looks the address up as a program under each PATH folder
' (shared/PROJECT.md, "The browser"), so a script at that place shows the address that a link built.
Public Class WebLinkTests

    <Fact>
    Public Sub WebLinksOpenTheAddressesOfTheCheckedStation()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        FirstStart()
        Dim settings As Global.MyRENNOVAN.Settingmenu = CheckAccount(Station, StationPassword)
        settings.SpracheBox.SelectedIndex = 1
        Raise(settings.SpracheBox, "OnLeave")
        settings.OK.PerformClick()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm

        Opens(folder, "http://www.weathernet.example/en/instrument.php?id=1042", main.InstrumentToolStripMenuItem)
        Opens(folder, "http://www.weathernet.example/en/wind.php?karte=oberoesterreich&action=zoom&zoom=80&zoomold=80&x=312&y=148&up=1042", main.WindToolStripMenuItem)
        Opens(folder, "http://www.weathernet.example/forum/viewtopic.php?t=3881", main.HilfeToolStripMenuItem1)
        main.StatusToolStripMenuItem.PerformClick()
        Opens(folder, "http://www.weathernet.example/en/donate.php", Forms.statusForm.UnterstuetzenToolStripMenuItem)
    End Sub

    ''' <summary>Puts a script at the address under the folder, chooses the item and waits for the script to run.</summary>
    Private Sub Opens(ByVal folder As String, ByVal url As String, ByVal item As ToolStripMenuItem)
        Dim script As String = folder & "/" & url.Replace("//", "/")
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        item.PerformClick()
        Assert.True(Pump(Function() File.Exists(script & ".ran"), 5), url)
    End Sub

End Class
