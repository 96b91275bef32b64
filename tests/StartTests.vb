Public Class StartTests

    <Fact>
    Public Sub SplashShowsItsImageAndMarksLoadFinished()
        My.MySettings.Default.LoadFinished = False
        Using splash As New splashForm()
            splash.Show()
            Assert.True(My.MySettings.Default.LoadFinished)
            Assert.NotNull(splash.PictureBox1.Image)
        End Using
    End Sub

End Class
