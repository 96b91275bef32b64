''' <summary>
''' The cylinder head window, opened after the cylinder head calculations.
''' The code shows nothing of what this window displays, so it holds no controls.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CylinderHeadForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'CylinderHeadForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Name = "CylinderHeadForm"
        Me.Text = "Cylinder head"
        Me.ResumeLayout(False)

    End Sub

End Class
