''' <summary>
''' Feeds the program WeatherLink data files: the sample beside the tests, or copies of it with
''' chosen rows replaced. Each file is set as the settings window's path and checked by WDfilecheck.
''' The tests check that the sample is accepted and uploaded on the timer, that imperial rows are
''' converted into the values kept in Globaltexte, and that files whose template rows differ from
''' the sample's are refused.
''' </summary>
Public Class WeatherLinkTests
    Private ReadOnly sample As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "rennovan.txt")

    ''' <summary>The sample file with some rows replaced, written as Davis WeatherLink does.</summary>
    Private Function DataFile(ByVal ParamArray rows() As String) As String
        ' The rows are split on CRLF and written back with CRLF, so the copy differs from the
        ' sample only in the replaced rows.
        Dim zeilen() As String = File.ReadAllText(sample).Split({vbCrLf}, StringSplitOptions.None)
        ' Arguments come in pairs of row number and text; for example ("1", "54.5") makes row 1
        ' read 54.5<br>.
        For i As Integer = 0 To rows.Length - 1 Step 2
            zeilen(CInt(rows(i))) = rows(i + 1) & "<br>"
        Next
        Dim pfad As String = Path.GetTempFileName()
        File.WriteAllText(pfad, String.Join(vbCrLf, zeilen))
        Return pfad
    End Function

    Private Sub Choose(ByVal pfad As String)
        Forms.Settingmenu.WDpfadBox.Text = pfad
        ' The check runs at once, without pressing the settings window's OK.
        Forms.mainForm.WDfilecheck()
    End Sub

    <Fact>
    Public Sub TheSampleFileIsUploadedAfterTheInterval()
        FirstStart()
        SaveAccount(Davis, DavisPassword)
        Forms.mainForm.EinstellungenToolStripMenuItem.PerformClick()
        Dim settings As Global.MyRENNOVAN.Settingmenu = Forms.Settingmenu
        Choose(sample)
        Assert.True(Shows(settings.WDuploadstatusPic, Ok))
        Assert.True(settings.WDenableCheckBox.Enabled)
        settings.WDenableCheckBox.Checked = True
        settings.WDuploadintervalComboBox.SelectedItem = "5"
        settings.OK.PerformClick()

        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        Assert.Equal(CStr(12.5), main.Tempval.Text)
        ' A 1 ms interval makes the upload start within Pump's wait. The timer is then turned off,
        ' so no further upload changes the status line or the kept reports during the checks.
        main.WDtimer.Interval = 1
        Assert.True(Pump(Function() main.ToolStripStatusLabel1.Text.StartsWith("DirectLink:")))
        main.WDtimer.Enabled = False
        Assert.EndsWith(": OK", main.ToolStripStatusLabel1.Text)
        Dim kept() As String = File.ReadAllLines(Reports).Last().Split(";"c)
        Assert.Equal(Davis, kept(1))
        ' Kept fields 5 to 22 are val fields 4 to 21. Their first six match the values typed in
        ' ReportTests' send, in the same order.
        Assert.Equal(String.Join(";", CStr(12.5), "81", CStr(1013.2), CStr(0.4), CStr(10.5), "225", "", "", "", "", "1", "18", "0", "0", "", "", CStr(8.1), "0"),
                     String.Join(";", kept.Skip(5).Take(18)))
        Assert.StartsWith("MyAWEKDL_", kept.Last())

        ' Each upload hands its connection back, so later uploads go through as well.
        For i As Integer = 1 To 2
            Assert.True(Pump(Function() Not main.WDuploadbackgroundworker.IsBusy))
            ' The status line is emptied after the worker finishes, so Pump sees the answer to
            ' this upload rather than the one before.
            main.ToolStripStatusLabel1.Text = ""
            main.WDupload()
            Assert.True(Pump(Function() main.ToolStripStatusLabel1.Text <> ""))
            Assert.EndsWith(": OK", main.ToolStripStatusLabel1.Text)
        Next
    End Sub

    <Fact>
    Public Sub AnImperialFileIsConvertedAndItsTendencyRead()
        FirstStart()
        ' Rows 22 to 26 switch the file to °F, mph and inches, and row 9 holds the pressure
        ' tendency.
        Choose(DataFile("1", "54.5", "3", "29.92", "4", "0.5", "5", "10", "9", "Falling Rapidly", "17", "20",
                        "22", "°F", "24", "mph", "25", "in", "26", "in"))
        ' 54.5 °F is (54.5 − 32) × 5/9 = 12.5 °C.
        Assert.Equal(12.5, Global.MyRENNOVAN.Globaltexte.WDtemp)
        Assert.Equal(1013.2, Global.MyRENNOVAN.Globaltexte.WDbaro)
        ' 0.5 in is 12.7 mm. Row 5's 10 mph is 16.09 km/h, kept as 16.1, and row 17's 20 mph is
        ' 32.19 km/h, kept as 32.2.
        Assert.Equal(12.7, Global.MyRENNOVAN.Globaltexte.WDregen)
        Assert.Equal(16.1, Global.MyRENNOVAN.Globaltexte.WDwindgesch)
        Assert.Equal(32.2, Global.MyRENNOVAN.Globaltexte.WDboen)
        ' Falling Rapidly is read as −2.
        Assert.Equal(-2, Global.MyRENNOVAN.Globaltexte.WDtendenz)
    End Sub

    <Fact>
    Public Sub FilesWithoutTheTemplateRowsAreRefused()
        FirstStart()
        Dim settings As Global.MyRENNOVAN.Settingmenu = Forms.Settingmenu
        ' Replacing row 0 or row 30 with other text gets the file refused. Choosing the sample
        ' first each time shows that a refusal undoes an earlier acceptance.
        For Each falsch In {DataFile("0", "WeatherLink"), DataFile("30", "Vorlage_Ende")}
            Choose(sample)
            Assert.True(settings.WDenableCheckBox.Enabled)
            Choose(falsch)
            Assert.True(Shows(settings.WDuploadstatusPic, Fehler))
            Assert.False(settings.WDenableCheckBox.Enabled)
        Next
    End Sub

End Class
