''' <summary>
''' Shows a notice near the bottom-right of the primary screen, closes itself after 100 ticks of
''' Timer1, and starts the setup download when its label is clicked.
''' </summary>
Public NotInheritable Class splashinfo


    Private Sub splashinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = Screen.PrimaryScreen.WorkingArea.Width - 280
        Me.Top = Screen.PrimaryScreen.WorkingArea.Height - 80
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The count lives in Globaltexte, so it is reset before closing; this lets the next
        ' showing of the form count from zero again.
        Globaltexte.Timerticker2 = Globaltexte.Timerticker2 + 1

        If Globaltexte.Timerticker2 = 100 Then
            Globaltexte.Timerticker2 = 0
            Timer1.Enabled = False
            Me.Close()
        End If

    End Sub
    'Anzeige Hinweis auf Updatemöglichkeit
    Private Sub infoLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoLabel.Click
        Process.Start("http://www.download.example/client/setup.exe")
    End Sub
End Class
