''' <summary>
''' Dialog form that turns off its own close button, so the OK button is the intended way to dismiss
''' it, hiding it rather than disposing it.
''' </summary>
Public Class izracunPogonUzadTrakcija_Form

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams

        Get
            Dim ret As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Class style 0x200 is the Win32 CS_NOCLOSE flag, which disables the window's close
            ' button.
            ret.ClassStyle = ret.ClassStyle Or &H200

            Return ret
        End Get
    End Property


    Private Sub Ok_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        ' Hiding keeps the form instance alive, so the caller can show it again.
        Hide()
    End Sub

End Class
