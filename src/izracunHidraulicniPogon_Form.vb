''' <summary>
''' Dialog form with its title-bar close button disabled, dismissed through the OK button, which
''' hides rather than disposes it.
''' </summary>
Public Class izracunHidraulicniPogon_Form
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' &H200 is the Win32 CS_NOCLOSE class style, which greys out the window's close
            ' command.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' Hide keeps the instance alive so it can be shown again.
        Me.Hide()
    End Sub
End Class
