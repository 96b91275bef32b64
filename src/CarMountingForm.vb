''' <summary>
''' The car mounting window, opened after the car mounting calculation.
''' The code shows nothing of what this window displays, so it holds no controls.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CarMountingForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'CarMountingForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Name = "CarMountingForm"
        Me.Text = "Car mounting"
        Me.ResumeLayout(False)

    End Sub

End Class
