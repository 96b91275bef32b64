''' <summary>
''' Dialog form whose two buttons set DialogResult to OK or Cancel and then close it, so a caller
''' using ShowDialog can tell which button was pressed.
''' </summary>
Public Class Licenca

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelButtonControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButtonControl.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
