Public Class MainFormTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsPicturesFromTheResources()
        FirstStart()
        Dim main As Global.MyRENNOVAN.mainForm = Forms.mainForm
        For i As Integer = 1 To 25
            Assert.NotNull(CType(main.Controls("Picture" & i), PictureBox).Image)
        Next
        Assert.True(main.SystrayIcon.Visible)
        Assert.Equal("Temperatur:", main.TempLabel.Text)
        Assert.Equal("°C", main.TempUnitLabel.Text)
        Enter(main.Tempval, "12")
        Assert.True(Shows(main.tempStatus, Ok))
    End Sub

End Class
