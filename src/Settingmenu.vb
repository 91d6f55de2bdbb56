Imports System.IO
Imports System.Net

''' <summary>
''' Settings form: it checks the account against a web service and writes the settings under one
''' current-user registry key. It pushes some choices straight to mainForm and hands the screen back
''' to mainForm when closed.
''' </summary>
Public Class Settingmenu


    ''' <summary>
    ''' Encrypts the password with Crypto.Encrypt, then writes each setting in turn inside one Try.
    ''' If any write fails, the writes after it are skipped, but the user, passhash and timer
    ''' updates below still run.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim myKey As String = "ENCRYPTION_KEY_PLACEHOLDER"

        Dim encryptedPass As String = Crypto.Encrypt(PasswordTextBox.Text, myKey)


        Try
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "user", UsernameTextBox.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "pass", encryptedPass)
            ' SelectedIndex is stored as a number, so an empty selection is saved as -1.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "sprache", SpracheBox.SelectedIndex)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "unit", unitBox.SelectedIndex)
            ' ismanual is "0" or "1" as set by check_account, so this only holds a useful value
            ' after an account check has succeeded.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "manu", ismanual)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "ort", OrtTextBox.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "stationID", IDTextBox.Text)
            ' RegistryKey.SetValue rejects a Nothing value, so map fields that no successful check
            ' has filled are saved as empty strings.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "map", If(webmap, ""))
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "mapx", If(webmapx, ""))
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "mapy", If(webmapy, ""))
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "wdpfad", WDpfadBox.Text)
            ' A Boolean is not an integer type, so the registry stores it in its string form.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "wdaktiv", WDenableCheckBox.Checked)
            ' SelectedItem is Nothing when no interval has been chosen, hence the same
            ' empty-string fallback.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "wdinterval", If(WDuploadintervalComboBox.SelectedItem, ""))
        Catch ex As Exception

        End Try

        ' The shared user and passhash values change even if the registry writes failed, so the
        ' running session uses the new credentials either way.
        user = UsernameTextBox.Text
        passhash = mainForm.MD5StringHash(PasswordTextBox.Text)

        ' Enabling starts the timer and refreshes mainForm's display at once. Disabling also
        ' resets WDtimerticker to 0, so a later re-enable counts from the start.
        If WDenableCheckBox.Checked = True Then
            mainForm.WDtimer.Enabled = True
            mainForm.WDanzeigenupdate()
        Else
            mainForm.WDtimer.Enabled = False
            WDtimerticker = 0
        End If


        ' mainForm takes this form's position and is restored from minimized, so the swap back
        ' appears in the same place on screen.
        mainForm.Left = Me.Left
        mainForm.Top = Me.Top
        mainForm.WindowState = FormWindowState.Normal
        Me.Visible = False
        Me.Hide()

        mainForm.Left = Me.Left
        mainForm.Visible = True

    End Sub


    ''' <summary>
    ''' Nothing is saved here. Language and unit were already pushed to mainForm by their own
    ''' handlers, so Cancel does not undo them.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        mainForm.Left = Me.Left
        mainForm.Top = Me.Top
        Me.Visible = False
        Me.Hide()

        mainForm.Visible = True
    End Sub


    ''' <summary>
    ''' The language is applied when focus leaves the box, not on each selection change as the unit
    ''' is.
    ''' </summary>
    Private Sub SpracheBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpracheBox.Leave

        mainForm.setsprache(SpracheBox.SelectedIndex)


    End Sub

    Private Sub unitBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unitBox.SelectedIndexChanged

        mainForm.setunit(unitBox.SelectedIndex)


    End Sub

    ''' <summary>
    ''' Runs only when both username and password are non-empty. It sends the URL-encoded username
    ''' and mainForm.MD5StringHash of the password, separated by ';', then fills the form from the
    ''' reply. The request times out after 2000 ms.
    ''' </summary>
    Sub check_account()

        If Not UsernameTextBox.Text = "" And Not PasswordTextBox.Text = "" Then

            Dim url As String
            Dim ans As String
            Dim myResult As String
            Dim authentif As String
            Try
                ans = " "
                url = "http://www.weatherportal.example/extern/account.php"
                ' WebUtility.UrlEncode turns a space into '+', so the username "a b" gives
                ' "?val=a+b;<hash>;".
                url += "?val=" + WebUtility.UrlEncode(UsernameTextBox.Text) + ";" + mainForm.MD5StringHash(PasswordTextBox.Text) + ";"
                Dim myWebRequest As WebRequest
                ' Create a 'WebRequest' object with the specified url. 
                Try
                    myWebRequest = WebRequest.Create(url)
                    myWebRequest.Timeout = 2000
                    ' Send the 'WebRequest' and wait for response.
                    Dim myWebResponse As WebResponse = myWebRequest.GetResponse()
                    ' Obtain a 'Stream' object associated with the response object.
                    Dim ReceiveStream As Stream = myWebResponse.GetResponseStream()
                    ' Pipe the stream to a higher level stream reader. 
                    Dim readStream1 = New StreamReader(ReceiveStream)
                    myResult = readStream1.ReadToEnd()
                    myWebResponse.Close()
                Catch ex As Exception
                    ' After a network failure the result is empty, Mid returns "", and neither
                    ' branch below matches, so the form keeps its previous values.
                    myResult = ""
                    MsgBox(Fehlertext5)
                End Try

                ' The first character of the reply is a status flag: "?" rejects the account, "#"
                ' accepts it, and any other character changes nothing.
                authentif = Mid(myResult, 1, 1)
                If authentif = "?" Then 'User nicht anerkannt

                    userStatus.Image = My.Resources.fehler
                    ToolStripStatusLabel1.Text = Fehlertext1
                    IDTextBox.Text = ""
                    OrtTextBox.Text = ""
                    SoftwareTextBox.Text = "" 'kein mysoftware
                    ' Keeps rejected credentials from being saved through OK_Click.
                    OK.Enabled = False
                End If

                If authentif = "#" Then 'User okay
                    userStatus.Image = My.Resources.ok
                    ToolStripStatusLabel1.Text = ""

                    ' After the flag is stripped, the reply is split on ';'. Field 0 is the ID, 1
                    ' the setting code, 2 the location and 15 to 17 the map values. A reply with
                    ' fewer than 18 fields, such as "#12;3;Town", fills the ID, location and
                    ' software boxes and then fails at the map fields. The outer Catch then shows
                    ' the error, and the old map values stay.
                    myResult = Mid(myResult, 2)
                    Dim MyStringArray() As String = Split(myResult, ";")
                    IDTextBox.Text = MyStringArray(0) 'ID nummer schreiben
                    OrtTextBox.Text = MyStringArray(2) 'Inhalt ID = ort
                    mainForm.MainOrtLabel.Text = OrtTextBox.Text
                    Dim mysetting As String
                    mysetting = MyStringArray(1)
                    ' Every manual input control on mainForm is disabled first; only setting code
                    ' "0" turns them back on.
                    mainForm.Tempval.Enabled = False
                    mainForm.Humval.Enabled = False
                    mainForm.Windval.Enabled = False
                    mainForm.Boenval.Enabled = False
                    mainForm.WindrichtBox.Enabled = False
                    mainForm.Boenval.Enabled = False
                    mainForm.Regenval.Enabled = False
                    mainForm.Baroval.Enabled = False
                    OK.Enabled = True
                    ismanual = "0"
                    ' A code with no Case here, such as "13", leaves ans as the single space set
                    ' earlier, and that space is what the software box shows.
                    Select Case mysetting
                        Case "-9"
                            ans = "MyRENNOVAN Direct Link"
                        Case "-8"
                            ans = "Eusotec"
                        Case "-7"
                            ans = "Reinhardt Wetter32"
                        Case "-6"
                            ans = "Meteohub Direct Link"
                        Case "-5"
                            ans = "Sun&Rain Direct Link"
                        Case "-4"
                            ans = "WSWIN Direct Link"
                        Case "-3"
                            ans = "Weather Display Direct Link"
                        Case "-1"
                            ans = "WUHU Software"
                        Case "0"

                            ' Manual entry: the editable wind direction box replaces the read-only
                            ' value, and ismanual "1" is later saved as "manu".
                            ans = manualinput
                            mainForm.Tempval.Enabled = True
                            mainForm.Humval.Enabled = True
                            mainForm.Windval.Enabled = True
                            mainForm.Boenval.Enabled = True
                            mainForm.WindrichtBox.Enabled = True
                            mainForm.Boenval.Enabled = True
                            mainForm.Regenval.Enabled = True
                            mainForm.Baroval.Enabled = True
                            mainForm.Windrichtvalue.Visible = False
                            mainForm.WindrichtBox.Visible = True
                            ismanual = "1"

                        Case "1"
                            ans = "WSWIN rennovan.txt"
                        Case "2"
                            ans = "Virtual Weather Station (°C, hPa, km/h)"
                        Case "3" 'weatherdisplay5
                            ans = "Weather Display (rennovan.txt)"
                        Case "4" 'dvs 
                            ans = "Davis Weather Link"
                        Case "5" 'HW
                            ans = "Heavy Weather Station" 'Heavy Weather
                        Case "6" 'WD CLR
                            ans = "Weather Display (clientraw.txt)"
                        Case "7" 'VWS inch/Fahrenheit/mph
                            ans = "Virtual Weather Station (°F, in, mph)"
                        Case "8" 'FWX 
                            ans = "FreeWX"
                        Case "9" 'Cumulus
                            ans = "Cumulus"
                        Case "10" 'Webvind
                            ans = "Webvind"
                        Case "11" 'VWS °C, hPa, mph
                            ans = "Virtual Weather Station (°C, hPa, mph)"
                        Case "12" 'wview
                            ans = "wview"
                        Case "14" ' Davis Weather Link IP
                            ans = "Davis WeatherLink IP"
                        Case "15" ' meteoBase
                            ans = "meteoBase"

                    End Select
                    SoftwareTextBox.Text = ans
                    webmap = MyStringArray(15)
                    webmapx = MyStringArray(16)
                    webmapy = MyStringArray(17)
                End If

            Catch loadError As Exception
                ' Process the exception raised due to failed remote download. 
                ToolStripStatusLabel1.Text = "Fehler: " & loadError.Message
            End Try
        End If
    End Sub

    Private Sub pruefenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pruefenButton.Click
        ' The same check runs when the form is shown, so this button repeats it after the user
        ' edits the credentials.
        check_account()

    End Sub

    ''' <summary>
    ''' VisibleChanged fires on hide as well as show, so the hide in OK_Click or Cancel_Click also
    ''' runs a full account check and WDfilecheck.
    ''' </summary>
    Private Sub settingmenu_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        check_account()
        mainForm.WDfilecheck()
    End Sub


    Private Sub aenderLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles aenderLinkLabel.LinkClicked
        ' Opens changeurl through the shell's default handler.
        System.Diagnostics.Process.Start(changeurl)
    End Sub

    Private Sub Settingmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form opens over mainForm, and OK stays disabled until check_account accepts the
        ' account.
        Me.Location = mainForm.Location
        OK.Enabled = False

    End Sub

    Private Sub showPWDButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showPWDButton.Click
        ' Toggles the password mask. The button text names the view the next click will switch to.
        If PasswordTextBox.PasswordChar = "*" Then
            PasswordTextBox.PasswordChar = ""
            showPWDButton.Text = "***"
        Else
            PasswordTextBox.PasswordChar = "*"
            showPWDButton.Text = "abc"
        End If


    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The dialog result is not checked here; the path only changes in the FileOk handler,
        ' which runs only when the user confirms a file.
        WDOpenFileDialog.ShowDialog()
    End Sub

    Private Sub WDOpenFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WDOpenFileDialog.FileOk
        ' The chosen path goes into the box before mainForm.WDfilecheck runs, which is the order
        ' it is set in the VisibleChanged path as well.
        WDpfadBox.Text = WDOpenFileDialog.FileName
        mainForm.WDfilecheck()
    End Sub
End Class
