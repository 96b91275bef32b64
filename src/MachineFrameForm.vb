''' <summary>
''' The machine frame window, opened after the machine frame calculations.
''' The code shows nothing of what this window displays, so it holds no controls.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class MachineFrameForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'MachineFrameForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Name = "MachineFrameForm"
        Me.Text = "Machine frame"
        Me.ResumeLayout(False)

    End Sub

End Class
