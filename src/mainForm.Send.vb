Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports System.Resources
Imports Microsoft.Win32
Imports System.Threading

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form


#Region "Wetterdaten senden Formular"


    ''' <summary>
    ''' Validates the weather data file named in the settings, fills the WD fields in metric units
    ''' and sets wdstatus. WDtimer_Tick uploads only while wdstatus is True. Values are read by
    ''' fixed line index, so the file layout must not shift.
    ''' </summary>
    Public Sub WDfilecheck()
        Dim pfad As String = Settingmenu.WDpfadBox.Text
        If My.Computer.FileSystem.FileExists(pfad) Then

            ' The error image is set first. Only a successful template check later replaces it
            ' with the ok image, so every other path, including the outer Catch, leaves the error
            ' showing.
            Settingmenu.WDuploadstatusPic.Image = My.Resources.fehler ' Bild ändern --> FEhler

            Try
                Dim Inhalt As String = My.Computer.FileSystem.ReadAllText(pfad, System.Text.Encoding.Default)
                ' Splitting on CR alone leaves the LF at the start of every later line. VB Trim
                ' removes only spaces, so text fields strip the LF explicitly. Number parsing
                ' tolerates it as leading whitespace.
                Dim arrStr() As String = Inhalt.Split(ControlChars.Cr)
                Dim Vergleichstext1 As String = "RENNOVAN_Template_start"

                ' The first line must equal the marker exactly once "<br>" is removed. Any other
                ' text fails the whole file.
                Dim Originaltext As String = Replace(arrStr(0), "<br>", "",,, CompareMethod.Binary)

                If Originaltext = Vergleichstext1 Then

                    ' Temperatureinheit --------------------
                    Dim temp_unit As String = Trim(Replace(arrStr(22), "<br>", "",,, CompareMethod.Binary))
                    ' The character at index 2 is compared case-insensitively with "f". A line
                    ' shorter than three characters throws, and the outer Catch disables the
                    ' upload.
                    temp_unit = temp_unit.Substring(2, 1)

                    ' Temperatur
                    Dim str As String
                    str = Trim(Replace(arrStr(1), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wtemp As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        If temp_unit.ToLower = "f" Then
                            ' Fahrenheit is turned into Celsius with one decimal, e.g. 68 gives
                            ' (68 - 32) / 1.8 = 20.0.
                            wtemp = Math.Round((wtemp - 32) / 1.8, 1)
                        End If
                        WDtemp = wtemp
                    Catch ex As Exception
                        ' A value that does not parse becomes 0 and is sent as 0.
                        WDtemp = 0
                    End Try

                    ' Bodentemperatur
                    str = Trim(Replace(arrStr(21), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wtemp As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        If temp_unit.ToLower = "f" Then
                            wtemp = Math.Round((wtemp - 32) / 1.8, 1)
                        End If
                        WDsoiltemp = wtemp
                    Catch ex As Exception
                        WDsoiltemp = 0
                    End Try

                    ' relative Luftfeuchtigkeit
                    str = Trim(Replace(arrStr(2), "<br>", "",,, CompareMethod.Binary))
                    Try
                        ' ToInt32 accepts whole numbers only, so a humidity written as "55.0" ends
                        ' up as 0.
                        WDhum = Convert.ToInt32(str, Globalization.NumberFormatInfo.InvariantInfo)
                    Catch ex As Exception
                        WDhum = 0
                    End Try

                    ' Luftdruck Einheit -------------------
                    Dim baro_unit As String = Trim(Replace(arrStr(25), "<br>", "",,, CompareMethod.Binary)).Trim(ControlChars.Lf)

                    ' Luftdruck
                    str = Trim(Replace(arrStr(3), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wbaro As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        ' Units other than "mm" and "in" pass through unchanged as hPa. For
                        ' example, 29.92 inHg × 33.864 = 1013.21, which rounds to 1013.2 hPa.
                        If baro_unit = "mm" Then   ' Umrechnung mmHg
                            wbaro = Math.Round(wbaro * 1.333223684211, 1)
                        End If
                        If baro_unit = "in" Then   ' Umrechnung inHg
                            wbaro = Math.Round(wbaro * 33.864, 1)
                        End If
                        WDbaro = wbaro
                    Catch ex As Exception
                        WDbaro = 0
                    End Try

                    ' Barometer Tendenz steady, falling slowly, falling rapidly, rising slowly, rising rapidly
                    str = Trim(Replace(arrStr(9), "<br>", "",,, CompareMethod.Binary)).Trim(ControlChars.Lf)
                    ' Text that matches none of the five cases leaves WDtendenz at its previous
                    ' value. The tendency maps to 2, 1, 0, -1 or -2, rising to falling.
                    str = str.ToLower
                    If str = "rising rapidly" Then
                        WDtendenz = 2
                    End If
                    If str = "rising slowly" Then
                        WDtendenz = 1
                    End If
                    If (str = "steady") Or (str = "estable") Then
                        WDtendenz = 0
                    End If
                    If str = "falling slowly" Then
                        WDtendenz = -1
                    End If
                    If str = "falling rapidly" Then
                        WDtendenz = -2
                    End If


                    ' Windgeschwindigkeit Einheit m/s, mph, kt, ---------
                    Dim velocity_unit As String = Trim(Replace(arrStr(24), "<br>", "",,, CompareMethod.Binary)).Trim(ControlChars.Lf)

                    ' Windgeschwindigkeit
                    str = Trim(Replace(arrStr(5), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wwind As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        ' Speeds are stored in km/h. For example, 10 m/s gives 36.0, 10 mph gives
                        ' 16.0935 and rounds to 16.1, and 10 kt gives 18.5. Any other unit is
                        ' taken as km/h.
                        If velocity_unit = "m/s" Then   ' Umrechnung m/s
                            wwind = Math.Round(wwind * 3.6, 1)
                        End If
                        If velocity_unit = "mph" Then   ' Umrechnung mph
                            wwind = Math.Round(wwind * 1.60935, 1)
                        End If
                        If velocity_unit = "kt" Then   ' Umrechnung knots
                            wwind = Math.Round(wwind * 1.852, 1)
                        End If
                        WDwindgesch = wwind   ' in Km/h
                    Catch ex As Exception
                        WDwindgesch = 0
                    End Try

                    ' Windböe
                    str = Trim(Replace(arrStr(17), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wboe As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        ' Gusts use the same unit line and factors as the mean wind speed.
                        If velocity_unit = "m/s" Then   ' Umrechnung m/s
                            wboe = Math.Round(wboe * 3.6, 1)
                        End If
                        If velocity_unit = "mph" Then   ' Umrechnung mph
                            wboe = Math.Round(wboe * 1.60935, 1)
                        End If
                        If velocity_unit = "kt" Then   ' Umrechnung knots
                            wboe = Math.Round(wboe * 1.852, 1)
                        End If
                        WDboen = wboe   ' in Km/h
                    Catch ex As Exception
                        WDboen = 0
                    End Try

                    ' Windrichtung
                    str = Trim(Replace(arrStr(6), "<br>", "",,, CompareMethod.Binary))
                    Try
                        WDwindricht = Convert.ToInt32(str, Globalization.NumberFormatInfo.InvariantInfo)
                        ' A readable direction shows the numeric label and hides the manual
                        ' direction box. A failure does the reverse, so the direction can be
                        ' chosen by hand.
                        Windrichtvalue.Visible = True
                        WindrichtBox.Visible = False
                    Catch ex As Exception
                        WDwindricht = 0
                        Windrichtvalue.Visible = False
                        WindrichtBox.Visible = True
                    End Try

                    ' Regen Rate Einheit
                    Dim rain_unit As String = Trim(Replace(arrStr(26), "<br>", "",,, CompareMethod.Binary)).Trim(ControlChars.Lf)

                    ' Regen
                    str = Trim(Replace(arrStr(4), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wrg As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        ' Inches become millimetres, e.g. 0.5 in gives 12.7 mm. The same unit line
                        ' also governs the rain rate.
                        If rain_unit = "in" Then   ' Umrechnung
                            wrg = Math.Round(wrg * 25.4, 1)
                        End If
                        WDregen = wrg
                    Catch ex As Exception
                        WDregen = 0
                    End Try

                    ' Regen Rate
                    str = Trim(Replace(arrStr(20), "<br>", "",,, CompareMethod.Binary))
                    Try
                        Dim wrg As Double = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                        If rain_unit = "in" Then   ' Umrechnung
                            wrg = Math.Round(wrg * 25.4, 1)
                        End If
                        WDrainrate = wrg
                    Catch ex As Exception
                        WDrainrate = 0.0
                    End Try

                    ' UV
                    str = Trim(Replace(arrStr(19), "<br>", "",,, CompareMethod.Binary))
                    Try
                        WDuv = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                    Catch ex As Exception
                        WDuv = 0.0
                    End Try

                    ' Radiation
                    str = Trim(Replace(arrStr(18), "<br>", "",,, CompareMethod.Binary))
                    Try
                        WDsolar = Convert.ToDouble(str, Globalization.NumberFormatInfo.InvariantInfo)
                    Catch ex As Exception
                        WDsolar = 0.0
                    End Try

                    ' Check Templatereihe 30
                    str = Trim(Replace(arrStr(30), "<br>", "",,, CompareMethod.Binary))
                    Dim Vergleichstext2 As String = "Template_"
                    ' Index 0 is skipped because it holds the LF left by the split. The line needs
                    ' at least ten characters, or Substring throws.
                    If str.Substring(1, 9) = Vergleichstext2 Then
                        Settingmenu.WDuploadstatusPic.Image = My.Resources.ok    ' Bild ändern --> Ok
                        Settingmenu.WDenableCheckBox.Enabled = True
                        wdstatus = True
                        ' The display is refreshed only when both template markers match.
                        WDanzeigenupdate()
                    Else
                        Settingmenu.WDuploadstatusPic.Image = My.Resources.fehler    ' Bild ändern --> FEhler
                        Settingmenu.WDenableCheckBox.Enabled = False
                        Settingmenu.WDenableCheckBox.Checked = False
                        wdstatus = False

                    End If

                Else
                    'Datei angepasst?? Nicht vorhanden!!

                    Settingmenu.WDuploadstatusPic.Image = My.Resources.fehler    ' Bild ändern --> FEhler
                    Settingmenu.WDenableCheckBox.Enabled = False
                    Settingmenu.WDenableCheckBox.Checked = False
                    wdstatus = False
                End If

            Catch ex As Exception
                ' This is reached on a missing line or a too-short line. The image keeps the error
                ' state set at the start.
                Settingmenu.WDenableCheckBox.Enabled = False
                Settingmenu.WDenableCheckBox.Checked = False
                wdstatus = False
            End Try

        Else

            ' A missing file disables the upload checkbox without reading anything.
            Settingmenu.WDuploadstatusPic.Image = My.Resources.fehler    ' Bild ändern --> FEhler
            Settingmenu.WDenableCheckBox.Checked = False
            Settingmenu.WDenableCheckBox.Enabled = False
            wdstatus = False
        End If


    End Sub

    ''' <summary>
    ''' The WD fields are always metric. This converts them for display according to the unit
    ''' choice. With no unit selected, no case matches and the labels keep their old text.
    ''' </summary>
    Sub WDanzeigenupdate()


        ' Anzeige im Tab
        Humval.Text = WDhum
        Windrichtvalue.Text = WDwindricht

        Select Case Settingmenu.unitBox.SelectedIndex
            Case 0 'Metrisch
                Tempval.Text = WDtemp
                Windval.Text = WDwindgesch
                Boenval.Text = WDboen
                Regenval.Text = WDregen
                Baroval.Text = WDbaro
            Case 1 'UK
                Tempval.Text = WDtemp  '°C
                ' Index 1 shows wind in m/s, e.g. 36 km/h becomes 10.
                Windval.Text = Math.Round(WDwindgesch / 3.6, 2)
                Boenval.Text = Math.Round(WDboen / 3.6, 2)
                Regenval.Text = WDregen  'mm
                Baroval.Text = WDbaro  ' hPa
            Case 2 ' Imperial
                ' Index 2 converts everything, e.g. 20 °C gives 68 and 1013.2 hPa gives 29.92
                ' inHg.
                Tempval.Text = Math.Round((WDtemp * 9 / 5) + 32, 2)  ' °F
                Windval.Text = Math.Round(WDwindgesch * 0.621, 2) ' mph
                Boenval.Text = Math.Round(WDboen * 0.621, 2)  ' mph
                Regenval.Text = Math.Round(WDregen * 0.03937007874015748, 3) ' inch
                Baroval.Text = Math.Round(WDbaro * 0.0295333727, 2)  ' inHg
            Case 3
                Tempval.Text = WDtemp  '°C
                Windval.Text = Math.Round(WDwindgesch * 0.621, 2) ' mph
                Boenval.Text = Math.Round(WDboen * 0.621, 2)  ' mph
                Regenval.Text = WDregen  'mm
                Baroval.Text = WDbaro  ' hPa
        End Select

    End Sub


    ''' <summary>
    ''' Runs on the BackgroundWorker thread. It sends the WD fields with the user and passhash
    ''' loaded in mainForm_Load, and touches the form only through Invoke.
    ''' </summary>
    Public Sub WDuploadbackgroundworker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles WDuploadbackgroundworker.DoWork

        Try
            Dim url As String
            Dim query As String
            Dim datum As String
            Dim statusmeldung As String
            Dim akt_zeit As DateTime = Now
            ' The hour is not padded but the minute always has two digits, e.g. 9:05. The date is
            ' written as day.month.year.
            Dim zeit As String = CStr(Hour(akt_zeit)) & ":" & Format(Minute(akt_zeit), "00")
            datum = Format(DateAndTime.Day(akt_zeit), "00") & "." & Format(Month(akt_zeit), "00") & "." & CStr(Year(akt_zeit))


            Try

                'Stringbildung für Versand im abgesicherten Mode

                url = "http://www.wetterportal.example/extern/eingabe_pruefung.php"
                ' Fields are joined by semicolons in fixed positions. Runs of empty fields keep
                ' the slots this upload does not fill. Only the user name is URL-encoded, and CStr
                ' formats the numbers with the current culture.
                query = "?val=" & WebUtility.UrlEncode(user) & ";" & passhash & ";" & datum & ";" & zeit & ";" & CStr(WDtemp) & ";" & CStr(WDhum) & ";" & CStr(WDbaro) & ";" & CStr(WDregen) & ";" & CStr(WDwindgesch) & ";" & CStr(WDwindricht) & ";;;;;"
                query = query & CStr(WDtendenz) & ";" & CStr(WDboen) & ";" & CStr(WDsolar) & ";" & CStr(WDuv) & ";;;" & CStr(WDsoiltemp) & ";" & CStr(WDrainrate) & ";MyAWEKDL_" & ProgVersion
                url = url & query

                Dim statusDL As String


                ' Upload Status auslesen
                Try
                    Dim req As WebRequest = WebRequest.Create(url)
                    ' A server slower than 500 ms raises a timeout. The Catch below then shows
                    ' Fehlertext5 and records an empty status.
                    req.Timeout = 500   ' Reuqest Timeout nach 500 ms
                    Dim resp As WebResponse = req.GetResponse()
                    Dim respStream As Stream = resp.GetResponseStream()
                    Dim sr As StreamReader = New StreamReader(respStream)
                    statusDL = sr.ReadToEnd()
                    resp.Close()

                    statusDL = Replace(statusDL, "<br>", "",,, CompareMethod.Binary)

                    statusmeldung = " " & datum & " " & zeit & " : " & statusDL

                    ' The 80-character cut applies before the "DirectLink: " prefix, so the shown
                    ' text can be longer.
                    statusmeldung = "DirectLink: " & Mid(statusmeldung, 1, 80)
                Catch ex As Exception
                    statusDL = ""
                    statusmeldung = datum & " " & zeit & " : " & Fehlertext5
                End Try

                ' Invoke marshals the status update to the UI thread and waits until it has run.
                Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = statusmeldung))


                Try
                    ' Failures to store the time and status are ignored, so they never end the
                    ' upload.
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "lastsendDL", akt_zeit)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "laststatDL", statusDL)
                Catch ex As Exception

                End Try

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception

        End Try

    End Sub

    Public Sub WDupload()

        ' RunWorkerAsync throws if the previous upload is still running, so calls must not
        ' overlap.
        WDuploadbackgroundworker.RunWorkerAsync()

    End Sub



    ''' <summary>
    ''' Sends the hand-entered values synchronously on the UI thread, then starts the 100-tick lock
    ''' that Timer1_Tick counts down.
    ''' </summary>
    Private Sub ButtonSenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSenden.Click

        Dim url As String
        Dim query As String
        Dim datum As String
        Dim statusmeldung As String
        Dim akt_zeit As DateTime = Now
        Dim Zeit As String = CStr(Hour(akt_zeit)) & ":" & Format(Minute(akt_zeit), "00")
        datum = Format(DateAndTime.Day(akt_zeit), "00") & "." & Format(Month(akt_zeit), "00") & "." & CStr(Year(akt_zeit))

        winddir = WindrichtBox.SelectedIndex
        ' Each direction entry is 45 degrees apart, e.g. index 2 gives 90. With no selection, -1
        ' gives -45, which is sent as an empty field.
        winddir = winddir * 45
        If winddir < 0 Then
            winddirStr = ""
        Else
            winddirStr = CStr(winddir)
        End If
        cond = wetterisset
        ' A condition of 0 means none was chosen and is sent as an empty field.
        If cond = 0 Then
            condStr = ""
        Else
            condStr = CStr(cond)
        End If
        warntext = warnTextBox.Text


        'Stringbildung für Versand
        Try


            url = "http://www.wetterportal.example/extern/eingabe_pruefung.php"
            ' Unlike the automatic upload, the password is hashed from the settings box at send
            ' time, and the warning text is URL-encoded as well.
            query = "?val=" & WebUtility.UrlEncode(Settingmenu.UsernameTextBox.Text) & ";" & MD5StringHash(Settingmenu.PasswordTextBox.Text) & ";" & datum & ";" & Zeit & ";" & tempStr & ";" & humStr & ";"
            query = query & baroStr & ";" & regenStr & ";" & windStr & ";"
            query = query & winddirStr & ";" & condStr & ";" & WebUtility.UrlEncode(warntext) & ";" & schneeStr & ";" & ";" & ";" & boenStr & ";;;;;;;MyRENNOVAN_" & ProgVersion
            url = url & query
            Dim Statusdata As String

            ' Upload Status auslesen
            Try
                Dim req As WebRequest = WebRequest.Create(url)
                req.Timeout = 500   ' Reuqest Timeout nach 500 ms
                Dim resp As WebResponse = req.GetResponse()
                Dim respStream As Stream = resp.GetResponseStream()
                Dim sr As StreamReader = New StreamReader(respStream)
                Statusdata = sr.ReadToEnd()
                resp.Close()

                Statusdata = Replace(Statusdata, "<br>", "",,, CompareMethod.Binary)

                statusmeldung = statustext & " " & datum & " " & Zeit & " : " & Statusdata
                ' The whole message, status text included, is cut to 80 characters.
                statusmeldung = Mid(statusmeldung, 1, 80)
            Catch ex As Exception
                Statusdata = ""
                statusmeldung = datum & " " & Zeit & " : " & Fehlertext5
            End Try


            ToolStripStatusLabel1.Text = statusmeldung
            ' The lock and the disabled button apply even when the request failed.
            Timer1.Enabled = True
            ButtonSenden.Enabled = False
            ReloadLabel.Visible = True
            ReloadProgressBar.Visible = True

            ' Daten in Registry ablegen -------------------------------------------
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "lastsend", akt_zeit)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "laststat", Statusdata)

            ' neuste Version auf Webserver
            Dim newvers As Boolean = Statusdata.Contains("new")
            If newvers Then
                splashinfo.Visible = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub





#End Region


End Class
