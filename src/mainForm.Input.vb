' Validates the weather-report values typed into the main form and decides when ButtonSenden may
' be enabled. Each value has a check routine run by a Leave handler, or by TextChanged for snow.
' The routine normalises the text, parses it with German number rules, converts it to metric units
' according to masseh (set by setunit), and tests a fixed range. It then sets a status icon, an
' error flag and a string field holding the converted value. A failing check disables the send
' button directly, while checkFehler is the only code here that enables it again, once all nine
' flags are zero. The 25 picture boxes act as a single-choice weather picker kept in wetterisset,
' and the tray icon and exit menu control the main form together with its companion forms.
Imports System.IO.Ports


Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the chosen unit system in masseh and relabels the unit captions; the check routines
    ''' read masseh to convert entries back to °C, hPa, km/h, mm and cm. A value outside 0 to 3
    ''' matches no Case, so masseh and the labels stay unchanged. Fields already checked are not
    ''' rechecked here, so their stored strings keep the conversion made under the previous unit
    ''' until their check runs again.
    ''' </summary>
    Public Sub setunit(ByVal unit As Integer)
        Select Case unit
            Case 0
                masseh = 0
                TempUnitLabel.Text = "°C"
                BaroUnitLabel.Text = "hPa"
                WindUnitLabel.Text = "km/h"
                BoenUnitLabel.Text = "km/h"
                RegenUnitLabel.Text = "mm"
                SchneeUnitLabel.Text = "cm"
            ' Differs from case 0 only for wind and gusts, which checkwind and checkboen multiply
            ' by 3.6 to reach km/h.
            Case 1
                masseh = 1
                TempUnitLabel.Text = "°C"
                BaroUnitLabel.Text = "hPa"
                WindUnitLabel.Text = "m/s"
                BoenUnitLabel.Text = "m/s"
                RegenUnitLabel.Text = "mm"
                SchneeUnitLabel.Text = "cm"
            ' Imperial entry: checktemp converts °F to °C, checkbaro multiplies inHg by 33.86,
            ' wind and gusts use 1.60935, rain uses 25.4 and snow uses 2.54.
            Case 2
                masseh = 2
                TempUnitLabel.Text = "°F"
                BaroUnitLabel.Text = "inHg"
                WindUnitLabel.Text = "mph"
                BoenUnitLabel.Text = "mph"
                RegenUnitLabel.Text = "in"
                SchneeUnitLabel.Text = "in"
            ' Only wind and gusts are converted in this mode; checkbaro has no branch for masseh
            ' 3, so millibar values pass unchanged, since 1 mb equals 1 hPa.
            Case 3
                masseh = 3
                TempUnitLabel.Text = "°C"
                BaroUnitLabel.Text = "mb"
                WindUnitLabel.Text = "mph"
                BoenUnitLabel.Text = "mph"
                RegenUnitLabel.Text = "mm"
                SchneeUnitLabel.Text = "cm"
        End Select
    End Sub
    ''' <summary>
    ''' Every one of the 25 pictures has the same three handlers, and the number in the control name
    ''' is the index passed on. Hover previews that picture's text from wetter, leaving restores the
    ''' current selection through picout, and clicking goes to pictureclick.
    ''' </summary>
    Private Sub PictureBox1_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture1.MouseHover
        Wetterlage.Text = wetter(1)
    End Sub

    ''' <summary>
    ''' Without this restore the last hovered description would stay in Wetterlage even though a
    ''' different picture, or none, is selected.
    ''' </summary>
    Private Sub PictureBox1_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture1.MouseLeave
        picout()
    End Sub

    ''' <summary>
    ''' The literal 1 must match both the control name Picture1 and the entry in wetter, because
    ''' pictureclick rebuilds the control name from this number.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture1.Click
        pictureclick(1)
    End Sub


    Private Sub PictureBox2_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture2.MouseHover
        Wetterlage.Text = wetter(2)
    End Sub

    Private Sub PictureBox2_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture2.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture2.Click
        pictureclick(2)
    End Sub

    Private Sub PictureBox3_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture3.MouseHover
        Wetterlage.Text = wetter(3)
    End Sub

    Private Sub PictureBox3_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture3.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture3.Click
        pictureclick(3)
    End Sub

    Private Sub PictureBox4_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture4.MouseHover
        Wetterlage.Text = wetter(4)
    End Sub

    Private Sub PictureBox4_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture4.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture4.Click
        pictureclick(4)
    End Sub

    Private Sub PictureBox5_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture5.MouseHover
        Wetterlage.Text = wetter(5)
    End Sub

    Private Sub PictureBox5_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture5.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture5.Click
        pictureclick(5)
    End Sub

    Private Sub PictureBox6_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture6.MouseHover
        Wetterlage.Text = wetter(6)
    End Sub

    Private Sub PictureBox6_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture6.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture6.Click
        pictureclick(6)
    End Sub

    Private Sub PictureBox7_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture7.MouseHover
        Wetterlage.Text = wetter(7)
    End Sub

    Private Sub PictureBox7_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture7.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture7.Click
        pictureclick(7)
    End Sub

    Private Sub PictureBox8_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture8.MouseHover
        Wetterlage.Text = wetter(8)
    End Sub

    Private Sub PictureBox8_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture8.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture8.Click
        pictureclick(8)
    End Sub

    Private Sub PictureBox9_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture9.MouseHover
        Wetterlage.Text = wetter(9)
    End Sub

    Private Sub PictureBox9_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture9.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture9.Click
        pictureclick(9)
    End Sub

    Private Sub PictureBox10_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture10.MouseHover
        Wetterlage.Text = wetter(10)
    End Sub

    Private Sub PictureBox10_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture10.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture10.Click
        pictureclick(10)
    End Sub

    Private Sub PictureBox11_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture11.MouseHover
        Wetterlage.Text = wetter(11)
    End Sub

    Private Sub PictureBox11_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture11.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture11.Click
        pictureclick(11)
    End Sub

    Private Sub PictureBox12_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture12.MouseHover
        Wetterlage.Text = wetter(12)
    End Sub

    Private Sub PictureBox12_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture12.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture12.Click
        pictureclick(12)
    End Sub

    Private Sub PictureBox13_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture13.MouseHover
        Wetterlage.Text = wetter(13)
    End Sub

    Private Sub PictureBox13_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture13.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture13.Click
        pictureclick(13)
    End Sub

    Private Sub PictureBox14_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture14.MouseHover
        Wetterlage.Text = wetter(14)
    End Sub

    Private Sub PictureBox14_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture14.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture14.Click
        pictureclick(14)
    End Sub

    Private Sub PictureBox15_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture15.MouseHover
        Wetterlage.Text = wetter(15)
    End Sub

    Private Sub PictureBox15_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture15.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture15.Click
        pictureclick(15)
    End Sub

    Private Sub PictureBox16_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture16.MouseHover
        Wetterlage.Text = wetter(16)
    End Sub

    Private Sub PictureBox16_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture16.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture16.Click
        pictureclick(16)
    End Sub

    Private Sub PictureBox17_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture17.MouseHover
        Wetterlage.Text = wetter(17)
    End Sub

    Private Sub PictureBox17_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture17.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture17.Click
        pictureclick(17)
    End Sub

    Private Sub PictureBox18_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture18.MouseHover
        Wetterlage.Text = wetter(18)
    End Sub

    Private Sub PictureBox18_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture18.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture18.Click
        pictureclick(18)
    End Sub

    Private Sub PictureBox19_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture19.MouseHover
        Wetterlage.Text = wetter(19)
    End Sub

    Private Sub PictureBox19_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture19.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture19.Click
        pictureclick(19)
    End Sub

    Private Sub PictureBox20_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture20.MouseHover
        Wetterlage.Text = wetter(20)
    End Sub

    Private Sub PictureBox20_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture20.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture20.Click
        pictureclick(20)
    End Sub

    Private Sub PictureBox21_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture21.MouseHover
        Wetterlage.Text = wetter(21)
    End Sub

    Private Sub PictureBox21_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture21.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture21.Click
        pictureclick(21)
    End Sub

    Private Sub PictureBox22_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture22.MouseHover
        Wetterlage.Text = wetter(22)
    End Sub

    Private Sub PictureBox22_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture22.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture22.Click
        pictureclick(22)
    End Sub

    Private Sub PictureBox23_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture23.MouseHover
        Wetterlage.Text = wetter(23)
    End Sub

    Private Sub PictureBox23_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture23.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture23.Click
        pictureclick(23)
    End Sub

    Private Sub PictureBox24_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture24.MouseHover
        Wetterlage.Text = wetter(24)
    End Sub

    Private Sub PictureBox24_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture24.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture24.Click
        pictureclick(24)
    End Sub

    Private Sub PictureBox25_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture25.MouseHover
        Wetterlage.Text = wetter(25)
    End Sub

    Private Sub PictureBox25_Hout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture25.MouseLeave
        picout()
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture25.Click
        pictureclick(25)
    End Sub
    ''' <summary>
    ''' wetterisset below 1 means no picture is selected, since pictureclick sets 0 on deselect. A
    ''' single space is shown in that case; otherwise the selected picture's text replaces any hover
    ''' preview.
    ''' </summary>
    Public Sub picout()
        If (wetterisset < 1) Then
            Wetterlage.Text = " "
        Else
            Wetterlage.Text = wetter(wetterisset)
        End If

    End Sub
    ''' <summary>
    ''' Toggles the weather selection. Clicking the picture that is already selected clears it;
    ''' clicking any other picture selects it and moves the 3D border there.
    ''' </summary>
    Public Sub pictureclick(ByVal picnum As Integer)
        Wetterlage.Text = wetter(picnum)
        ' The test compares texts rather than indexes: Wetterlage now holds the clicked picture's
        ' text, and it is checked against the text of the current selection.
        If wetter(wetterisset) = Wetterlage.Text Then
            ' Deselecting hides the warning controls through borderdelete and clears warnfehler. A
            ' warning requirement left from picture 22 therefore no longer blocks sending, and
            ' checkFehler may enable the button again.
            wetterisset = 0
            borderdelete()
            warnfehler = 0
            checkFehler()
        Else
            wetterisset = picnum
            ' borderdelete runs before the new border is drawn, so at most one picture shows a
            ' border. It also hides the warning controls, which only the branch for 22 shows
            ' again.
            borderdelete()
            ' Picture 22 is the only choice that needs accompanying text. An empty warnTextBox
            ' flags an error at once; otherwise warnfehler keeps its earlier value until
            ' warnTextBox_Leave runs.
            If picnum = 22 Then
                warnTextBox.Visible = True
                WarntextLabel.Visible = True
                warnStatus.Visible = True

                If warnTextBox.Text = "" Then
                    warnStatus.Image = My.Resources.fehler
                    warnfehler = 1
                    ButtonSenden.Enabled = False
                End If
                checkFehler()
            Else
                ' Any other picture hides the warning text box, so its requirement is dropped.
                warnfehler = 0
                checkFehler()
            End If

            ' The picture is found by name in the form's own Controls collection: picnum 7 gives
            ' "Picture7". If that control is not a direct child of the form, the lookup returns
            ' Nothing and setting BorderStyle throws a NullReferenceException.
            DirectCast(Me.Controls("Picture" & picnum.ToString), System.Windows.Forms.PictureBox).BorderStyle = BorderStyle.Fixed3D

        End If

    End Sub
    ''' <summary>
    ''' Resets the picker to show no selection by clearing all 25 borders, and hides the three
    ''' warning controls that pictureclick shows only for picture 22. wetterisset is left unchanged.
    ''' </summary>
    Public Sub borderdelete()
        Picture1.BorderStyle = BorderStyle.None
        Picture2.BorderStyle = BorderStyle.None
        Picture3.BorderStyle = BorderStyle.None
        Picture4.BorderStyle = BorderStyle.None
        Picture5.BorderStyle = BorderStyle.None
        Picture6.BorderStyle = BorderStyle.None
        Picture7.BorderStyle = BorderStyle.None
        Picture8.BorderStyle = BorderStyle.None
        Picture9.BorderStyle = BorderStyle.None
        Picture10.BorderStyle = BorderStyle.None
        Picture11.BorderStyle = BorderStyle.None
        Picture12.BorderStyle = BorderStyle.None
        Picture13.BorderStyle = BorderStyle.None
        Picture14.BorderStyle = BorderStyle.None
        Picture15.BorderStyle = BorderStyle.None
        Picture16.BorderStyle = BorderStyle.None
        Picture17.BorderStyle = BorderStyle.None
        Picture18.BorderStyle = BorderStyle.None
        Picture19.BorderStyle = BorderStyle.None
        Picture20.BorderStyle = BorderStyle.None
        Picture21.BorderStyle = BorderStyle.None
        Picture22.BorderStyle = BorderStyle.None
        Picture23.BorderStyle = BorderStyle.None
        Picture24.BorderStyle = BorderStyle.None
        Picture25.BorderStyle = BorderStyle.None
        warnTextBox.Visible = False
        WarntextLabel.Visible = False
        warnStatus.Visible = False
    End Sub
    Private Sub Tempval_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tempval.Leave
        checktemp()
    End Sub
    ''' <summary>
    ''' Temperature check, the template the other numeric checks follow. It leaves tempStr as the
    ''' Celsius value or "", and tempfehler as 0 or 1.
    ''' </summary>
    Sub checktemp()

        tempStr = Trim(Tempval.Text)
        tempStr = Replace(tempStr, " ", "")
        ' Under de-DE the comma is the decimal separator and the dot groups thousands, so without
        ' this replacement "12.5" would parse as 125. Both "12.5" and "12,5" become 12.5.
        tempStr = Replace(tempStr, ".", ",")

        Try
            ' Empty input skips parsing, so temp keeps its previous value, and the range test
            ' below is skipped because tempStr is empty.
            If tempStr <> "" Then temp = Convert.ToDouble(tempStr, Globalization.CultureInfo.GetCultureInfo("de-DE"))
        Catch
            tempStatus.Image = My.Resources.fehler
            tempfehler = 1
            tempStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try
        ' Fahrenheit is converted to Celsius to two decimals: 50 °F gives (50 - 32) * 5 / 9 = 10.
        If masseh = 2 Then temp = Math.Round((temp - 32) * 5 / 9, 2)

        If (tempStr <> "") Then
            ' The range is -40 to 40 °C after conversion, which for Fahrenheit entry means -40 to
            ' 104 °F.
            If temp < -40 Or temp > 40 Then
                tempStatus.Image = My.Resources.fehler
                tempfehler = 1
                tempStr = ""
                ButtonSenden.Enabled = False
            Else
                tempStatus.Image = My.Resources.ok
                tempfehler = 0
                ' The stored string is the converted value formatted by CStr, so its decimal
                ' separator follows the current culture rather than de-DE.
                tempStr = CStr(temp)
                checkFehler()
            End If
        Else
            tempStr = ""
            ' Whitespace-only text such as "  " leaves tempStr empty while Tempval.Text is not "",
            ' so the icon and flag keep whatever state they had. Only a truly empty box resets
            ' them.
            If Tempval.Text = "" Then
                tempStatus.Image = Nothing
                tempfehler = 0
                checkFehler()
            End If
        End If

    End Sub
    Private Sub Humval_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Humval.Leave
        checkhum()
    End Sub
    ''' <summary>
    ''' Humidity must be a whole number from 0 to 100. Convert.ToInt16 accepts no decimal part, so
    ''' "55.5", which becomes "55,5", fails to parse and is flagged. Values beyond the Int16 range
    ''' overflow and land in the same Catch. No unit conversion applies.
    ''' </summary>
    Sub checkhum()

        humStr = Trim(Humval.Text)
        humStr = Replace(humStr, " ", "")
        humStr = Replace(humStr, ".", ",")

        Try
            If humStr <> "" Then hum = Convert.ToInt16(humStr)
        Catch
            humStatus.Image = My.Resources.fehler
            humfehler = 1
            humStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try

        If (humStr <> "") Then
            If hum < 0 Or hum > 100 Then
                humStatus.Image = My.Resources.fehler
                humfehler = 1
                humStr = ""
                ButtonSenden.Enabled = False
            Else
                humStatus.Image = My.Resources.ok
                humfehler = 0
                humStr = CStr(hum)
                checkFehler()
            End If
        Else
            humStr = ""
            If Humval.Text = "" Then
                humStatus.Image = Nothing
                humfehler = 0
                checkFehler()
            End If
        End If

    End Sub
    Private Sub Baroval_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Baroval.Leave
        checkbaro()
    End Sub
    ''' <summary>
    ''' Air-pressure check; the stored value is always in hPa.
    ''' </summary>
    Sub checkbaro()

        baroStr = Trim(Baroval.Text)
        baroStr = Replace(baroStr, " ", "")
        baroStr = Replace(baroStr, ".", ",")

        Try
            If baroStr <> "" Then baro = Convert.ToDouble(baroStr, Globalization.CultureInfo.GetCultureInfo("de-DE"))
        Catch
            baroStatus.Image = My.Resources.fehler
            barofehler = 1
            baroStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try

        ' Converts inHg to hPa to one decimal: 29.92 inHg gives 29.92 * 33.86 = 1013.09, rounded
        ' to 1013.1.
        If masseh = 2 Then baro = Math.Round(baro * 33.86, 1)

        If (baroStr <> "") Then
            ' Accepts 800 to 1100 hPa after conversion.
            If baro < 800 Or baro > 1100 Then
                baroStatus.Image = My.Resources.fehler
                barofehler = 1
                baroStr = ""
                ButtonSenden.Enabled = False
            Else
                baroStatus.Image = My.Resources.ok
                barofehler = 0
                baroStr = CStr(baro)
                checkFehler()
            End If
        Else
            baroStr = ""
            If Baroval.Text = "" Then
                baroStatus.Image = Nothing
                barofehler = 0
                checkFehler()
            End If
        End If

    End Sub
    Private Sub Windval_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Windval.Leave
        checkwind()
    End Sub
    ''' <summary>
    ''' Wind-speed check; the stored value is km/h, accepted from 0 to 250.
    ''' </summary>
    Sub checkwind()

        windStr = Trim(Windval.Text)
        windStr = Replace(windStr, " ", "")
        windStr = Replace(windStr, ".", ",")

        Try
            If windStr <> "" Then wind = Convert.ToDouble(windStr, Globalization.CultureInfo.GetCultureInfo("de-DE"))
        Catch
            windStatus.Image = My.Resources.fehler
            windfehler = 1
            windStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try

        ' Converts m/s to km/h: 10 m/s gives 36.
        If masseh = 1 Then wind = Math.Round(wind * 3.6, 1)
        ' Converts mph to km/h to one decimal: 20 mph gives 32.187, rounded to 32.2.
        If masseh = 2 Or masseh = 3 Then wind = Math.Round(wind * 1.60935, 1)

        If (windStr <> "") Then
            If wind < 0 Or wind > 250 Then
                windStatus.Image = My.Resources.fehler
                windfehler = 1
                windStr = ""
                ButtonSenden.Enabled = False
            Else
                windStatus.Image = My.Resources.ok
                windfehler = 0
                windStr = CStr(wind)

                ' A valid wind speed needs a direction. Without one the direction is flagged, so
                ' the checkFehler call below leaves sending blocked; a direction already picked is
                ' checked again.
                If WindrichtBox.Text = "" Then
                    winddirStatus.Image = My.Resources.fehler
                    winddirfehler = 1
                    ButtonSenden.Enabled = False
                Else
                    ' Calling the direction handler directly applies its rule that both speed
                    ' flags must be clear. windfehler was just cleared, so a gust error still
                    ' leaves the direction flagged.
                    WindrichtBox_SelectedIndexChanged(WindrichtBox, EventArgs.Empty)
                End If
                checkFehler()

            End If
        Else
            windStr = ""
            If Windval.Text = "" Then
                windStatus.Image = Nothing
                windfehler = 0
                checkFehler()
                ' The direction is released only when both speed boxes are empty. If gusts are
                ' still filled, the direction keeps its state.
                If Boenval.Text = "" And Windval.Text = "" Then
                    WindrichtBox.Text = Nothing
                    winddirStatus.Image = Nothing
                    winddirfehler = 0
                    checkFehler()
                End If
            End If
        End If
    End Sub
    Private Sub Boenval_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boenval.Leave
        checkboen()
    End Sub
    ''' <summary>
    ''' Gust check, matching checkwind in parsing, conversion, the 0 to 250 km/h range and its
    ''' handling of wind direction.
    ''' </summary>
    Sub checkboen()

        boenStr = Trim(Boenval.Text)
        boenStr = Replace(boenStr, " ", "")
        boenStr = Replace(boenStr, ".", ",")

        Try
            If boenStr <> "" Then boen = Convert.ToDouble(boenStr, Globalization.CultureInfo.GetCultureInfo("de-DE"))
        Catch
            boenStatus.Image = My.Resources.fehler
            boenfehler = 1
            boenStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try

        ' Gusts use the same factors as wind speed, so both are compared in km/h: 15 m/s gives 54.
        If masseh = 1 Then boen = Math.Round(boen * 3.6, 1)
        If masseh = 2 Or masseh = 3 Then boen = Math.Round(boen * 1.60935, 1)

        If (boenStr <> "") Then
            If boen < 0 Or boen > 250 Then
                boenStatus.Image = My.Resources.fehler
                boenfehler = 1
                boenStr = ""
                ButtonSenden.Enabled = False
            Else
                boenStatus.Image = My.Resources.ok
                boenfehler = 0
                boenStr = CStr(boen)
                ' A valid gust value needs a direction, just as wind speed does.
                If WindrichtBox.Text = "" Then
                    winddirStatus.Image = My.Resources.fehler
                    winddirfehler = 1
                    ButtonSenden.Enabled = False
                Else
                    WindrichtBox_SelectedIndexChanged(WindrichtBox, EventArgs.Empty)
                End If
                checkFehler()
            End If
        Else
            boenStr = ""
            If Boenval.Text = "" Then
                boenStatus.Image = Nothing
                boenfehler = 0
                checkFehler()
                ' Clearing gusts releases the direction only if wind speed is also empty.
                If Boenval.Text = "" And Windval.Text = "" Then
                    WindrichtBox.Text = Nothing
                    winddirStatus.Image = Nothing
                    winddirfehler = 0
                    checkFehler()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A direction counts as valid only when a direction is chosen and neither speed field is in
    ''' error. Choosing a direction with both speed boxes empty is therefore also accepted, because
    ''' both flags are 0 then.
    ''' </summary>
    Private Sub WindrichtBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindrichtBox.SelectedIndexChanged
        If boenfehler = 0 And windfehler = 0 And WindrichtBox.Text <> "" Then
            winddirStatus.Image = My.Resources.ok
            winddirfehler = 0
            checkFehler()
        Else
            winddirStatus.Image = My.Resources.fehler
            winddirfehler = 1
        End If
    End Sub
    Private Sub Regenval_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Regenval.Leave
        checkregen()
    End Sub
    ''' <summary>
    ''' Rain check; the stored value is in mm, accepted from 0 to 200.
    ''' </summary>
    Sub checkregen()

        regenStr = Trim(Regenval.Text)
        regenStr = Replace(regenStr, " ", "")
        regenStr = Replace(regenStr, ".", ",")

        Try
            If regenStr <> "" Then regen = Convert.ToDouble(regenStr, Globalization.CultureInfo.GetCultureInfo("de-DE"))
        Catch
            regenstatus.Image = My.Resources.fehler
            regenfehler = 1
            regenStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try

        ' Converts inches to mm to two decimals: 0.5 in gives 12.7.
        If masseh = 2 Then regen = Math.Round(regen * 25.4, 2)

        If (regenStr <> "") Then
            If regen < 0 Or regen > 200 Then
                regenstatus.Image = My.Resources.fehler
                regenfehler = 1
                regenStr = ""
                ButtonSenden.Enabled = False
            Else
                regenstatus.Image = My.Resources.ok
                regenfehler = 0
                regenStr = CStr(regen)
                checkFehler()
            End If
        Else
            regenStr = ""
            If Regenval.Text = "" Then
                regenstatus.Image = Nothing
                regenfehler = 0
                checkFehler()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Unlike the other fields, snow is checked on every keystroke. Partial entries such as "-" or
    ''' "," fail to parse and show the error icon until the entry is complete.
    ''' </summary>
    Private Sub Schneeval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schneeval.TextChanged
        checkschnee()
    End Sub
    ''' <summary>
    ''' Snow check; the stored value is in cm, accepted from 0 to 8000.
    ''' </summary>
    Sub checkschnee()

        schneeStr = Trim(Schneeval.Text)
        schneeStr = Replace(schneeStr, " ", "")
        schneeStr = Replace(schneeStr, ".", ",")

        Try
            If schneeStr <> "" Then schnee = Convert.ToDouble(schneeStr, Globalization.CultureInfo.GetCultureInfo("de-DE"))
        Catch
            schneestatus.Image = My.Resources.fehler
            schneefehler = 1
            schneeStr = ""
            ButtonSenden.Enabled = False
            Exit Sub
        End Try

        ' Converts inches to cm to two decimals: 10 in gives 25.4.
        If masseh = 2 Then schnee = Math.Round(schnee * 2.54, 2)

        If (schneeStr <> "") Then
            If schnee < 0 Or schnee > 8000 Then
                schneestatus.Image = My.Resources.fehler
                schneefehler = 1
                schneeStr = ""
                ButtonSenden.Enabled = False
            Else
                schneestatus.Image = My.Resources.ok
                schneefehler = 0
                schneeStr = CStr(schnee)
                checkFehler()
            End If
        Else
            schneeStr = ""
            If Schneeval.Text = "" Then
                schneestatus.Image = Nothing
                schneefehler = 0
                checkFehler()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Warning text only needs to be non-empty; there is no length or content rule. An empty box
    ''' disables sending directly, because checkFehler never disables the button.
    ''' </summary>
    Private Sub warnTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles warnTextBox.Leave
        If warnTextBox.Text <> "" Then
            warnfehler = 0
            warnStatus.Image = My.Resources.ok
            checkFehler()
        Else
            ButtonSenden.Enabled = False
            warnfehler = 1
            warnStatus.Image = My.Resources.fehler
        End If
    End Sub
    ''' <summary>
    ''' Enables sending only when all nine error flags are 0 and Globaltexte.Timerticker is 0. If
    ''' any condition fails, the button is left as it is; the failing check has already disabled it.
    ''' </summary>
    Sub checkFehler()
        If tempfehler = 0 And humfehler = 0 And barofehler = 0 And windfehler = 0 And boenfehler = 0 And winddirfehler = 0 And regenfehler = 0 And schneefehler = 0 And warnfehler = 0 Then
            If Globaltexte.Timerticker = 0 Then
                ButtonSenden.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The three companion forms are closed before the main form itself.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Settingmenu.Close()
        aboutForm.Close()
        statusForm.Close()
        Close()
    End Sub

    ''' <summary>
    ''' Alternates between bringing the main form back and hiding it. Before showing, the form takes
    ''' the position of an open status or settings form; if both are open, Settingmenu's position
    ''' wins because it is applied last.
    ''' </summary>
    Private Sub SystrayIcon_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SystrayIcon.MouseClick
        If statusForm.Visible = True Then
            Me.Left = statusForm.Left
            Me.Location = statusForm.Location
        End If

        If Settingmenu.Visible = True Then
            Me.Left = Settingmenu.Left
            Me.Location = Settingmenu.Location
        End If
        ' Show is called before the window state is tested, so a form hidden from an earlier click
        ' is visible again before it is either restored or minimised and hidden.
        Me.Show()

        ' When restored, the companion forms are hidden so the main form takes their place on
        ' screen. In the other case every form is hidden, leaving only the tray icon.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal

            Settingmenu.Hide()
            statusForm.Hide()
            aboutForm.Hide()
        Else
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Settingmenu.Hide()
            statusForm.Hide()
            aboutForm.Hide()
        End If
    End Sub

End Class
