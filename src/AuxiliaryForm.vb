''' <summary>
''' The auxiliary window, closed with the main window.
''' The code shows nothing of what this window displays, so it holds no controls.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class AuxiliaryForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'AuxiliaryForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Name = "AuxiliaryForm"
        Me.Text = "Auxiliary"
        Me.ResumeLayout(False)

    End Sub

End Class
