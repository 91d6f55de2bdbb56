Imports System.Text
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.ComponentModel
Imports System.Threading

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns the MD5 digest of the text as 32 uppercase hex digits, two per byte.
    ''' </summary>
    Public Function MD5StringHash(ByVal strString As String) As String

        Dim binText As Byte()
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim retVal As String = ""
        Dim strHex As String = ""
        ' ASCII turns every non-ASCII character into "?", so texts that differ only in such
        ' characters get the same hash.
        binText = System.Text.Encoding.ASCII.GetBytes(strString)
        Dim result As Byte() = md5.ComputeHash(binText)
        For i As Integer = 0 To result.Length - 1
            strHex = Hex(result(i))
            ' Hex drops leading zeros, so a byte of 10 gives "A". Padding it to "0A" keeps every
            ' byte at two digits and the result at 32 characters.
            If Len(strHex) = 1 Then strHex = "0" & strHex
            retVal = retVal & strHex
        Next
        Return retVal

    End Function


    ''' <summary>
    ''' Counts ticks and runs the file check and upload once enough ticks have passed.
    ''' </summary>
    Private Sub WDtimer_Tick(sender As System.Object, e As System.EventArgs) Handles WDtimer.Tick

        Globaltexte.WDtimerticker = Globaltexte.WDtimerticker + 1
        ' The selected interval times 60 is the tick limit: a choice of 5 waits for 300 ticks. If
        ' nothing is selected, CInt(Nothing) is 0, so every tick meets the limit.
        If Globaltexte.WDtimerticker >= CInt(Settingmenu.WDuploadintervalComboBox.SelectedItem) * 60 Then
            ' The counter is reset before the check, so the next interval starts even if the check
            ' or upload fails.
            Globaltexte.WDtimerticker = 0
            WDfilecheck()
            If wdstatus = True Then
                WDupload()
            End If
        End If

    End Sub

End Class
