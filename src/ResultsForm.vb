''' <summary>
''' The permissible stresses of the guide rails as the main window formats them: a and r for
''' normal use and loading, re for safety-gear operation, for the car (Cr) and the
''' counterweight (Cwr) rails.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ResultsForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_sigmaPerm_a_Cr = New System.Windows.Forms.TextBox()
        Me.txt_sigmaPerm_r_Cr = New System.Windows.Forms.TextBox()
        Me.txt_sigmaPerm_re_Cr = New System.Windows.Forms.TextBox()
        Me.txt_sigmaPerm_a_Cwr = New System.Windows.Forms.TextBox()
        Me.txt_sigmaPerm_r_Cwr = New System.Windows.Forms.TextBox()
        Me.txt_sigmaPerm_re_Cwr = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txt_sigmaPerm_a_Cr
        '
        Me.txt_sigmaPerm_a_Cr.Location = New System.Drawing.Point(12, 12)
        Me.txt_sigmaPerm_a_Cr.Name = "txt_sigmaPerm_a_Cr"
        Me.txt_sigmaPerm_a_Cr.Size = New System.Drawing.Size(120, 20)
        Me.txt_sigmaPerm_a_Cr.TabIndex = 0
        '
        'txt_sigmaPerm_r_Cr
        '
        Me.txt_sigmaPerm_r_Cr.Location = New System.Drawing.Point(138, 12)
        Me.txt_sigmaPerm_r_Cr.Name = "txt_sigmaPerm_r_Cr"
        Me.txt_sigmaPerm_r_Cr.Size = New System.Drawing.Size(120, 20)
        Me.txt_sigmaPerm_r_Cr.TabIndex = 1
        '
        'txt_sigmaPerm_re_Cr
        '
        Me.txt_sigmaPerm_re_Cr.Location = New System.Drawing.Point(264, 12)
        Me.txt_sigmaPerm_re_Cr.Name = "txt_sigmaPerm_re_Cr"
        Me.txt_sigmaPerm_re_Cr.Size = New System.Drawing.Size(120, 20)
        Me.txt_sigmaPerm_re_Cr.TabIndex = 2
        '
        'txt_sigmaPerm_a_Cwr
        '
        Me.txt_sigmaPerm_a_Cwr.Location = New System.Drawing.Point(12, 41)
        Me.txt_sigmaPerm_a_Cwr.Name = "txt_sigmaPerm_a_Cwr"
        Me.txt_sigmaPerm_a_Cwr.Size = New System.Drawing.Size(120, 20)
        Me.txt_sigmaPerm_a_Cwr.TabIndex = 3
        '
        'txt_sigmaPerm_r_Cwr
        '
        Me.txt_sigmaPerm_r_Cwr.Location = New System.Drawing.Point(138, 41)
        Me.txt_sigmaPerm_r_Cwr.Name = "txt_sigmaPerm_r_Cwr"
        Me.txt_sigmaPerm_r_Cwr.Size = New System.Drawing.Size(120, 20)
        Me.txt_sigmaPerm_r_Cwr.TabIndex = 4
        '
        'txt_sigmaPerm_re_Cwr
        '
        Me.txt_sigmaPerm_re_Cwr.Location = New System.Drawing.Point(264, 41)
        Me.txt_sigmaPerm_re_Cwr.Name = "txt_sigmaPerm_re_Cwr"
        Me.txt_sigmaPerm_re_Cwr.Size = New System.Drawing.Size(120, 20)
        Me.txt_sigmaPerm_re_Cwr.TabIndex = 5
        '
        'ResultsForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 120)
        Me.Controls.Add(Me.txt_sigmaPerm_a_Cr)
        Me.Controls.Add(Me.txt_sigmaPerm_r_Cr)
        Me.Controls.Add(Me.txt_sigmaPerm_re_Cr)
        Me.Controls.Add(Me.txt_sigmaPerm_a_Cwr)
        Me.Controls.Add(Me.txt_sigmaPerm_r_Cwr)
        Me.Controls.Add(Me.txt_sigmaPerm_re_Cwr)
        Me.Name = "ResultsForm"
        Me.Text = "Results"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_sigmaPerm_a_Cr As System.Windows.Forms.TextBox
    Friend WithEvents txt_sigmaPerm_r_Cr As System.Windows.Forms.TextBox
    Friend WithEvents txt_sigmaPerm_re_Cr As System.Windows.Forms.TextBox
    Friend WithEvents txt_sigmaPerm_a_Cwr As System.Windows.Forms.TextBox
    Friend WithEvents txt_sigmaPerm_r_Cwr As System.Windows.Forms.TextBox
    Friend WithEvents txt_sigmaPerm_re_Cwr As System.Windows.Forms.TextBox

End Class
