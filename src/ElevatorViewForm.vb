''' <summary>
''' The elevator view, shown and hidden from the main window's Ctrl+Alt+Z menu item. While its
''' check box is ticked, the main window opens the plan, car mounting, cylinder head and machine
''' frame windows without running their calculations first. The code shows nothing else of it.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ElevatorViewForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dep_afterCalcExsample_CheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'dep_afterCalcExsample_CheckBox
        '
        Me.dep_afterCalcExsample_CheckBox.Location = New System.Drawing.Point(12, 12)
        Me.dep_afterCalcExsample_CheckBox.Name = "dep_afterCalcExsample_CheckBox"
        Me.dep_afterCalcExsample_CheckBox.Size = New System.Drawing.Size(220, 24)
        Me.dep_afterCalcExsample_CheckBox.TabIndex = 0
        Me.dep_afterCalcExsample_CheckBox.Text = "After calc example"
        Me.dep_afterCalcExsample_CheckBox.UseVisualStyleBackColor = True
        '
        'ElevatorViewForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Controls.Add(Me.dep_afterCalcExsample_CheckBox)
        Me.Name = "ElevatorViewForm"
        Me.Text = "Elevator view"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dep_afterCalcExsample_CheckBox As System.Windows.Forms.CheckBox

End Class
