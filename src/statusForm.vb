''' <summary>
''' Shows the status of the user's station account. When the window becomes visible, it reads the
''' last transfer time and status from the current user's registry key and passes the MD5 hash of
''' the password typed in Settingmenu to BackgroundWorker1. The worker downloads one
''' semicolon-separated reply from the web service and fills the form from its fields. Labels are
''' set through Invoke-marshalled helpers and pictures through ImageSet, because controls may only
''' be touched on the UI thread. Each status picture ends up showing either My.Resources.ok or
''' My.Resources.fehler, and the remaining handlers switch between this form, mainForm, Settingmenu
''' and aboutForm by copying positions, or open web pages.
''' </summary>
Public Class statusForm
    'Delegation für Form Instrumentenmenu zur Anzeigen der Sofware
    Private Delegate Sub DelegationSoftware(ByVal software As String)
    'Delegation für Form Instrumentenmenu zur Anzeigen der Automatischen Wetterübertragung
    Private Delegate Sub DelegationUpdatetime(ByVal timestamp As String)
    'Delegation für Form Instrumentenmenu zur Anzeigen des Upgrades
    Private Delegate Sub DelegationUpgradeLabel(ByVal updatelevel As String)
    'Delegation für Form Instrumentenmenu zur Eraeugung des LinkLabels
    Private Delegate Sub DelegationUpgradeLinkLabel(ByVal updatelinklevel As String)
    'Delegation für Form Instrumentenmenu zum Setzen der Statusbilder
    Private Delegate Sub DelegationImage(ByVal bild As PictureBox, ByVal image As Image)
    ' close event 
    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        ' mainForm takes this form's position before it is shown, so it appears exactly where this
        ' window was.
        mainForm.Left = Me.Left
        mainForm.Top = Me.Top
        Me.Hide()
        mainForm.Show()
    End Sub
    'Beim öffnen des Fenster die aktuellen Daten aus der Registry auslesen
    Private Sub statusForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Dim passwort As String
        Dim lasttransfer As Object
        Dim laststat As Object
        Dim statustext As String = ""
        ' GetValue returns Nothing when the key or value is absent, so both values below are
        ' converted inside Try blocks.
        lasttransfer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "lastsend", Nothing)
        laststat = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "laststat", Nothing)
        Try
            ' A value that CDate cannot convert throws into the empty Catch and leaves
            ' TransferStatusItem with whatever text it had before.
            Dim showdate As Date = CDate(lasttransfer)
            ' Date and time use the machine's short date and long time formats, joined by a dash
            ' and prefixed with two spaces like the other status texts.
            TransferStatusItem.Text = "  " & FormatDateTime(showdate, DateFormat.ShortDate) & " - " & FormatDateTime(showdate, DateFormat.LongTime)
        Catch ex As Exception

        End Try
        Try
            statustext = Trim(CStr(laststat))
        Catch ex As Exception

        End Try
        ' Trim of a missing value yields an empty string, so a missing laststat falls to the error
        ' picture; only the exact text OK after trimming counts as success.
        If statustext = "OK" Then
            MyawekasTransferImage.Image = My.Resources.ok
        Else
            MyawekasTransferImage.Image = My.Resources.fehler
        End If
        'MD5-Hash des Kennworts berechnen (Passwort wird auf der Homepage als MD5-Hash gespeichert)
        passwort = mainForm.MD5StringHash(Settingmenu.PasswordTextBox.Text)
        'BGW asyncron starten (als Übergabewert wid der MD5-Hash des Passworts übergeben)
        Try
            ' VisibleChanged fires on hiding as well as showing, so a query starts either way; if
            ' the previous run is still busy, RunWorkerAsync throws InvalidOperationException,
            ' which the empty Catch swallows, so at most one query runs at a time.
            Me.BackgroundWorker1.RunWorkerAsync(passwort)
        Catch ex As Exception

        End Try
    End Sub

    'Delegation zum Ausgeben der software im Instrumentenmenu
    Private Sub SoftwareLabelSet(ByVal software As String)
        ' Invoked on the UI thread from BackgroundWorker1_DoWork; the text arrives with its two
        ' leading spaces already added.
        SoftwareTextBox.Text = software
    End Sub
    'Delegation zum Ausgeben der automatischen Übertragungszeit im Instrumentenmenu
    Private Sub AutoupdatetimeSet(ByVal timestamp As String)
        ' Receives the formatted local time of the last automatic upload computed in
        ' BackgroundWorker1_DoWork.
        TransferAutoStatusItem.Text = timestamp
    End Sub

    'Delegation zum Ausgeben des Upgradehinweises im Instrumentenmenu
    Private Sub UpgradeLabelSet(ByVal updatelevel As String)
        ' Shows the plain upgrade label and hides the link; UpgradeLinkLabelSet does the opposite,
        ' so exactly one of the two is visible after either call.
        UpgradeLinkLabel.Visible = False
        UpgradeLabel.Visible = True
    End Sub

    'Delegation zum Ausgeben des Upgradelinks im Instrumentenmenu
    Private Sub UpgradeLinkLabelSet(ByVal updatelinklevel As String)
        UpgradeLinkLabel.Visible = True
        UpgradeLabel.Visible = False
    End Sub

    'Delegation zum Setzen eines Statusbilds im Instrumentenmenu (aus dem BGW über Invoke)
    Private Sub ImageSet(ByVal bild As PictureBox, ByVal image As Image)
        ' When called from the worker thread, the method re-invokes itself on the control's UI
        ' thread, where InvokeRequired is false and the second call assigns the image; the worker
        ' waits until that finishes.
        If bild.InvokeRequired Then
            bild.Invoke(New DelegationImage(AddressOf ImageSet), bild, image)
        Else
            bild.Image = image
        End If
    End Sub

    'Verbindung zur Homepage herstellen (Auslesen der automatischen Wetterdaten)
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The argument is the MD5 hash handed to RunWorkerAsync in statusForm_VisibleChanged.
        Dim passwort As String = e.Argument.ToString
        Dim user As String = ""
        'ID (username) aus der Registry holen
        Dim tempvalue As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\RENNOVAN\MyRENNOVAN", "user", Nothing)
        'String ID (username) erstellen
        Try
            user = CStr(tempvalue)
        Catch ex As Exception

        End Try
        ' The connection picture starts as error and only turns to ok once the download returns,
        ' so any earlier failure leaves it at error.
        ImageSet(VerbindungImage, My.Resources.fehler)
        Dim wc As New System.Net.WebClient

        Try
            Dim firstmark As String
            Dim backvalue As String
            Dim dataarray() As String
            Dim softwarecode As String
            Dim url As String
            Dim userpassvalue As String
            Dim softwareversionstrings() As String
            Dim kontoaktiv As String
            Dim software As String = " "
            Dim productversionarray() As String
            Dim autoupdatetimestring As String
            Dim lastuploadinteger As Integer
            Dim homepageversionstring As String

            url = "http://www.weathernet.example/extern/myawekas.php"
            ' The query value is the URL-encoded user, then the hash, each followed by a
            ' semicolon.
            userpassvalue = "?val=" & System.Net.WebUtility.UrlEncode(user) & ";" & passwort & ";"
            url = url & userpassvalue
            ' DownloadString blocks this worker thread until the reply arrives; a network or HTTP
            ' failure throws and jumps to the Catch at the end.
            backvalue = wc.DownloadString(url)
            ImageSet(VerbindungImage, My.Resources.ok)
            ' Only a reply starting with # is parsed; any other reply leaves the connection and
            ' transfer pictures at ok and every other control as it was.
            firstmark = Mid(backvalue, 1, 1)
            ImageSet(RennovanTransferImage, My.Resources.ok)
            If firstmark = "#" Then
                backvalue = Mid(backvalue, 2)
                ' After the marker is stripped, fields are indexed from 0: 1 software code, 3
                ' account flag, 4 last upload in seconds, 5 server version, 6 to 14 nine lock
                ' flags; a reply with fewer than 15 fields throws IndexOutOfRangeException into
                ' the Catch.
                dataarray = Split(backvalue, ";")
                softwarecode = dataarray(1)
                ' Codes not listed, such as 13 or -2, keep software at its initial single space,
                ' so the label then shows three spaces.
                Select Case softwarecode
                    Case "-6"
                        software = "Meteohub Direct Link"
                    Case "-5"
                        software = "Sun&Rain Direct Link"
                    Case "-4"
                        software = "WSWIN Direct Link"
                    Case "-3"
                        software = "Weather Display Direct Link"
                    Case "-1"
                        software = "WUHU Software"
                    Case "0"
                        software = Globaltexte.manualinput
                    Case "1"
                        software = "WSWIN rennovan.txt"
                    Case "2"
                        software = "Virtual Weather Station (°C, hPa, km/h)"
                    Case "3"
                        software = "Weather Display (rennovan.txt)"
                    Case "4"
                        software = "Davis WeatherLink"
                    Case "5"
                        software = "Heavy Weather Station"
                    Case "6"
                        software = "Weather Display (clientraw.txt)"
                    Case "7"
                        software = "Virtual Weather Station (°F, in, mph)"
                    Case "8"
                        software = "FreeWX"
                    Case "9"
                        software = "Cumulus"
                    Case "10"
                        software = "Webvind"
                    Case "11"
                        software = "Virtual Weather Station (°C, hPa, mph)"
                    Case "12"
                        software = "wview"
                    Case "14"
                        software = "Davis WeatherLink IP"
                End Select
                'Software Label (Delegation aufrufen)
                If Me.InvokeRequired Then
                    ' DoWork runs on a thread-pool thread, so InvokeRequired is true here and
                    ' Invoke runs SoftwareLabelSet on the UI thread.
                    Dim d As New DelegationSoftware(AddressOf SoftwareLabelSet)
                    Me.Invoke(d, "  " & software)
                End If

                kontoaktiv = dataarray(3)
                ' Only the exact string 1 marks the account active; any other value shows the
                ' error picture.
                If kontoaktiv = "1" Then
                    ImageSet(AktivImage, My.Resources.ok)
                Else
                    ImageSet(AktivImage, My.Resources.fehler)
                End If
                Dim upgradeversion As Integer = 0
                homepageversionstring = dataarray(5)
                softwareversionstrings = Split(homepageversionstring, ".")
                Dim homepageversion As Integer = 0
                Dim actuallyversion As Integer = 0
                productversionarray = Split(Application.ProductVersion, ".")
                ' Each version is packed into one integer as major*1000000 + minor*1000 + build,
                ' e.g. 2.5.12 gives 2005012; ordering holds only while minor and build stay below
                ' 1000, and missing or non-numeric parts throw into the Catch.
                homepageversion = CInt(softwareversionstrings(0)) * 1000000 + CInt(softwareversionstrings(1)) * 1000 + CInt(softwareversionstrings(2))
                actuallyversion = CInt(productversionarray(0)) * 1000000 + CInt(productversionarray(1)) * 1000 + CInt(productversionarray(2))
                ' A newer server version, e.g. 2005012 against a local 2004900, sets
                ' upgradeversion and shows the download link; an equal or older one shows the
                ' plain label.
                If homepageversion > actuallyversion Then
                    upgradeversion = 1
                End If
                If upgradeversion = 1 Then
                    ImageSet(VersionImage, My.Resources.fehler)
                    'Delegation zum anzeigen und verbergen des Links starten
                    If Me.InvokeRequired Then
                        Dim d As New DelegationUpgradeLinkLabel(AddressOf UpgradeLinkLabelSet)
                        Me.Invoke(d, "  ")
                    End If

                Else
                    ImageSet(VersionImage, My.Resources.ok)
                    'Delegation zum anzeigen und verbergen des Labels starten (Upgradehinweis)
                    If Me.InvokeRequired Then
                        Dim d As New DelegationUpgradeLabel(AddressOf UpgradeLabelSet)
                        Me.Invoke(d, "  ")
                    End If

                End If

                '##################################
                '##  Berechnung des letzten Uploads
                Dim referenzdate As Date = CDate("01.01.1970 00:00:00")
                ' Field 4 counts seconds from the reference instant above; CInt restricts it to
                ' Integer range, and a non-numeric value throws into the Catch.
                lastuploadinteger = CInt(dataarray(4))
                referenzdate = referenzdate.AddSeconds(lastuploadinteger)
                ' The parsed reference date has no kind, so ToLocalTime treats the sum as UTC and
                ' shifts it to the machine's time zone.
                referenzdate = referenzdate.ToLocalTime()
                autoupdatetimestring = "  " & FormatDateTime(referenzdate, DateFormat.ShortDate) & " - " & FormatDateTime(referenzdate, DateFormat.LongTime)
                If Me.InvokeRequired Then
                    Dim d As New DelegationUpdatetime(AddressOf AutoupdatetimeSet)
                    Me.Invoke(d, autoupdatetimestring)
                End If
                '##     Ende Timeberechnung
                '###########################################

                '##################
                '##  Lock werte
                '##################
                If dataarray(6) = "1" Then
                    ' Lock flags read opposite to the account flag: 1 means locked and shows the
                    ' error picture, anything else shows ok; fields 6 to 14 map in order to
                    ' Admin1Image through Admin9Image.
                    ImageSet(Admin1Image, My.Resources.fehler)
                Else
                    ImageSet(Admin1Image, My.Resources.ok)
                End If

                If dataarray(7) = "1" Then
                    ImageSet(Admin2Image, My.Resources.fehler)
                Else
                    ImageSet(Admin2Image, My.Resources.ok)
                End If

                If dataarray(8) = "1" Then
                    ImageSet(Admin3Image, My.Resources.fehler)
                Else
                    ImageSet(Admin3Image, My.Resources.ok)
                End If

                If dataarray(9) = "1" Then
                    ImageSet(Admin4Image, My.Resources.fehler)
                Else
                    ImageSet(Admin4Image, My.Resources.ok)
                End If

                If dataarray(10) = "1" Then
                    ImageSet(Admin5Image, My.Resources.fehler)
                Else
                    ImageSet(Admin5Image, My.Resources.ok)
                End If

                If dataarray(11) = "1" Then
                    ImageSet(Admin6Image, My.Resources.fehler)
                Else
                    ImageSet(Admin6Image, My.Resources.ok)
                End If

                If dataarray(12) = "1" Then
                    ImageSet(Admin7Image, My.Resources.fehler)
                Else
                    ImageSet(Admin7Image, My.Resources.ok)
                End If

                If dataarray(13) = "1" Then
                    ImageSet(Admin8Image, My.Resources.fehler)
                Else
                    ImageSet(Admin8Image, My.Resources.ok)
                End If

                If dataarray(14) = "1" Then
                    ImageSet(Admin9Image, My.Resources.fehler)
                Else
                    ImageSet(Admin9Image, My.Resources.ok)
                End If

            End If
        Catch ex As Exception
            ' Any exception from the download or the parsing lands here and sets the connection
            ' picture back to error, even after a successful download; controls already updated
            ' keep their new state.
            ImageSet(VerbindungImage, My.Resources.fehler)
        End Try
        ' Placed after the Try so the WebClient is released on the success path and the exception
        ' path alike.
        wc.Dispose()

    End Sub
    ' upgradelinkklicked event
    Private Sub UpgradeLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UpgradeLinkLabel.LinkClicked
        ' Starts the setup download address with the shell's handler for that URL.
        System.Diagnostics.Process.Start("http://www.weathernet.example/myawekas/setup.exe")
    End Sub
    ' Openmenuetool strip Setting
    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        ' Settingmenu is shown, moved onto this form's position, and then this form hides, so the
        ' settings window takes this window's place.
        Settingmenu.Show()
        Settingmenu.Left = Me.Left
        Settingmenu.Top = Me.Top
        Me.Hide()
    End Sub
    ' Openmenuetoolstrip About
    Private Sub UeberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UeberToolStripMenuItem.Click
        ' aboutForm appears offset 30 pixels right and 150 down from this form, and this form
        ' stays visible behind it.
        aboutForm.Show()
        aboutForm.Left = Me.Left + 30
        aboutForm.Top = Me.Top + 150
    End Sub
    'Close programm
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closes aboutForm, Settingmenu and this form before mainForm, which is closed last.
        aboutForm.Close()
        Settingmenu.Close()
        Me.Close()
        mainForm.Close()
    End Sub

    ''' <summary>
    ''' Same swap back to mainForm as closeButton_Click, except that mainForm is shown before it is
    ''' moved.
    ''' </summary>
    Private Sub MeldenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeldenToolStripMenuItem1.Click
        mainForm.Show()
        mainForm.Left = Me.Left
        mainForm.Top = Me.Top
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The help address comes from Globaltexte.Helplink.
    ''' </summary>
    Private Sub HilfeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem1.Click
        System.Diagnostics.Process.Start(Globaltexte.Helplink)
    End Sub

    Private Sub statusForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs only before the first display, so later showings keep the form's last position
        ' unless a caller moves it.
        Me.Location = mainForm.Location
    End Sub

    Private Sub InfoLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles InfoLinkLabel.LinkClicked
        Try
            Dim url As String
            ' The lock information page receives the station ID from Settingmenu.IDTextBox; the
            ' Try swallows any failure to start the browser.
            url = Globaltexte.Locklink & "?id=" & Settingmenu.IDTextBox.Text
            System.Diagnostics.Process.Start(url)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub InstrumentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstrumentToolStripMenuItem.Click
        ' The instrument page address combines the path segment in Globaltexte.webland with the
        ' station ID.
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/instrument.php?id=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub UebersichtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UebersichtToolStripMenuItem.Click
        ' This and the following map handlers up to SchneeToolStripMenuItem_Click share one query
        ' pattern and differ only in page name: map from webmap, zoom 80, centre webmapx and
        ' webmapy, and up set to the station ID from Settingmenu.
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/uebersicht.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub TemperaturToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemperaturToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/temp.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub WindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/wind.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub LuftdruckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LuftdruckToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/baro.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub NiederschlagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NiederschlagToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/regen.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub SonneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonneToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/sun.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub SchneeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchneeToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/schnee.php?karte=" & Globaltexte.webmap & "&action=zoom&zoom=80&zoomold=80&x=" & Globaltexte.webmapx & "&y=" & Globaltexte.webmapy & "&up=" & Settingmenu.IDTextBox.Text)
    End Sub

    Private Sub UnterstuetzenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnterstuetzenToolStripMenuItem.Click
        ' The donation page is the only web page here opened without the station ID.
        System.Diagnostics.Process.Start("http://www.weathernet.example/" & Globaltexte.webland & "/donate.php")
    End Sub
End Class
