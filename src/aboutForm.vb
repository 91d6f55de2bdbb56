''' <summary>
''' About window that opens at the main form's corner, hides itself and shows the main form again
''' when closed, and opens a web page from its link.
''' </summary>
Public Class aboutForm


    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Visible = False
        mainForm.Show()
    End Sub


    Private Sub aboutForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' This runs on hiding as well as showing, so each appearance starts at the main form's
        ' current position.
        Me.Left = mainForm.Left
        Me.Top = mainForm.Top
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.rennovan.at")
    End Sub

    Private Sub aboutForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
