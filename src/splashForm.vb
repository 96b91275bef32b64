Public Class splashForm

    Private Sub splashForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadFinished stays False until the splash image has been set.
        My.Settings.LoadFinished = False
        Me.PictureBox1.Image = ImageResources.BitmapResource103
        My.Settings.LoadFinished = True
    End Sub

End Class
