Public Class ReportTests

    <Fact>
    Public Sub SendingTypedValuesReachesTheNetworkAndLocksSendingForAWhile()
        FirstStart()
        SaveAccount(Station, StationPassword)
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        Enter(main.Tempval, "12.5")
        Enter(main.Humval, "81")
        Enter(main.Baroval, "1013.2")
        Enter(main.Windval, "10.5")
        main.WindrichtBox.SelectedIndex = 5
        Enter(main.Regenval, "0.4")
        ' Picture 19 picks a weather condition (its hover text is thunderstorm in SettingsTests),
        ' and it reaches the report as 19.
        Raise(main.Picture19, "OnClick")
        main.ButtonSenden.PerformClick()

        Assert.EndsWith(": OK", main.ToolStripStatusLabel1.Text)
        Dim kept() As String = File.ReadAllLines(Reports).Last().Split(";"c)
        Assert.Equal(Station, kept(1))
        Assert.Equal(String.Join(";", CStr(12.5), "81", CStr(1013.2), CStr(0.4), CStr(10.5), "225", "19"), String.Join(";", kept.Skip(5).Take(7)))
        Assert.Equal("OK", Registry.GetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "laststat", ""))
        ' Right after a send, the button stays off and the reload label shows until Timer1 ends
        ' the lock.
        Assert.False(main.ButtonSenden.Enabled)
        Assert.True(main.ReloadLabel.Visible)

        ' A 1 ms interval lets the lock run out within a few passes of the message loop, well
        ' inside Pump's 20-second default.
        main.Timer1.Interval = 1
        Assert.True(Pump(Function() Not main.ReloadLabel.Visible))
        ' The test expects Timer1 to switch itself off once the lock is over.
        Assert.False(main.Timer1.Enabled)
        Assert.True(main.ButtonSenden.Enabled)

        ' Each send hands its connection back, so later sends go through as well.
        For i As Integer = 1 To 2
            main.ButtonSenden.PerformClick()
            Assert.EndsWith(": OK", main.ToolStripStatusLabel1.Text)
            ' Timer1 keeps the 1 ms interval set above, so each later lock also ends within Pump's
            ' wait.
            Assert.True(Pump(Function() main.ButtonSenden.Enabled))
        Next
    End Sub

    <Fact>
    Public Sub ANewerVersionOnTheNetworkShowsTheUpdateNotice()
        FirstStart()
        SaveAccount(Station, StationPassword)
        Dim newer As Global.NetworkServer = StartNetwork("9.0.0", Path.GetTempFileName())
        Try
            Enter(Forms.mainForm.Humval, "55")
            Forms.mainForm.ButtonSenden.PerformClick()
            Assert.EndsWith(": OK new", Forms.mainForm.ToolStripStatusLabel1.Text)
            Dim notice As Global.MyRENNOVAN.splashinfo = Forms.splashinfo
            Assert.True(notice.Visible)
            ' The notice closes itself through its own Timer1, and a 1 ms interval makes it
            ' dispose within Pump's wait.
            notice.Timer1.Interval = 1
            Assert.True(Pump(Function() notice.IsDisposed))
        Finally
            newer.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ChecksReadDecimalValuesAndRejectOutOfRangeOnes()
        FirstStart()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        For Each feld In {Tuple.Create(main.Tempval, main.tempStatus), Tuple.Create(main.Baroval, main.baroStatus),
                          Tuple.Create(main.Windval, main.windStatus), Tuple.Create(main.Boenval, main.boenStatus),
                          Tuple.Create(main.Regenval, main.regenstatus), Tuple.Create(main.Schneeval, main.schneestatus)}
            ' Pressure gets 1013.2 and every other box gets 10.5. Each must show the OK picture,
            ' and the box name in the message tells which one failed.
            Enter(feld.Item1, If(feld.Item1 Is main.Baroval, "1013.2", "10.5"))
            Assert.True(Shows(feld.Item2, Ok), feld.Item1.Name)
        Next
        ' 40.5 °C is refused although 10.5 passed, and humidity refuses 55.5. While a refused
        ' value shows, sending stays off.
        Enter(main.Tempval, "40.5")
        Assert.True(Shows(main.tempStatus, Fehler))
        Enter(main.Humval, "55.5")
        Assert.True(Shows(main.humStatus, Fehler))
        Assert.False(main.ButtonSenden.Enabled)
    End Sub

    <Fact>
    Public Sub ImperialValuesAreConvertedBeforeTheRangeCheck()
        FirstStart()
        ' Unit index 2 is the one whose labels read °F and mph, as SettingsTests checks.
        Forms.Settingmenu.unitBox.SelectedIndex = 2
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        ' 95.5 °F is (95.5 − 32) × 5/9 ≈ 35.3 °C and passes, while 95.5 read as Celsius would lie
        ' far above the 40.5 refused in the test before.
        Enter(main.Tempval, "95.5")
        Assert.True(Shows(main.tempStatus, Ok))
        ' 29.92 inHg is about 1013.2 hPa.
        Enter(main.Baroval, "29.92")
        Assert.True(Shows(main.baroStatus, Ok))
        ' 200 mph is about 322 km/h, and the 10 in of rain below is 254 mm.
        Enter(main.Windval, "200")
        Assert.True(Shows(main.windStatus, Fehler))
        Enter(main.Regenval, "10")
        Assert.True(Shows(main.regenstatus, Fehler))
        Enter(main.Schneeval, "3200")
        Assert.True(Shows(main.schneestatus, Fehler))
    End Sub

    <Fact>
    Public Sub SendingNeedsADirectionForWindAndAWarningTextForPicture22()
        FirstStart()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        ' A wind speed with no direction picked marks the direction as wrong and turns sending
        ' off; picking a direction turns it back on.
        Enter(main.Windval, "10")
        Assert.True(Shows(main.winddirStatus, Fehler))
        Assert.False(main.ButtonSenden.Enabled)
        main.WindrichtBox.SelectedIndex = 2
        Assert.True(main.ButtonSenden.Enabled)

        ' Emptied again, wind or gust takes its flagged direction along; a corrected wind speed
        ' accepts the direction picked while it was wrong.
        For Each box In {main.Windval, main.Boenval}
            Enter(box, "")
            Enter(box, "10")
            Assert.False(main.ButtonSenden.Enabled)
            Enter(box, "")
            Assert.True(main.ButtonSenden.Enabled, box.Name)
        Next
        Enter(main.Windval, "300")
        main.WindrichtBox.SelectedIndex = 2
        Enter(main.Windval, "10")
        Assert.True(Shows(main.winddirStatus, Ok))
        Assert.True(main.ButtonSenden.Enabled)

        ' Picture 22 opens the warning text box and keeps sending off until some text is left in
        ' it.
        Raise(main.Picture22, "OnClick")
        Assert.True(main.warnTextBox.Visible)
        Assert.False(main.ButtonSenden.Enabled)
        Enter(main.warnTextBox, "Sturmwarnung")
        Assert.True(main.ButtonSenden.Enabled)
    End Sub

End Class
