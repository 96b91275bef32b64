''' <summary>
''' The plan window, opened after the plan calculations.
''' The code shows nothing of what this window displays, so it holds no controls.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PlanForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'PlanForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Name = "PlanForm"
        Me.Text = "Plan"
        Me.ResumeLayout(False)

    End Sub

End Class
