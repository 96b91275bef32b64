''' <summary>
''' Form that adds a window class style bit when its window is created and is dismissed through its
''' OK button.
''' </summary>
Public Class opterecenjaGradevina_Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORing keeps every style the base form set and only adds this bit.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' Hiding rather than closing leaves the form undisposed, so the same instance can be shown
        ' again.
        Me.Hide()
    End Sub

End Class
