''' <summary>
''' Report options. The main window enables them and marks their Tags for the report by the
''' number of piston stages (postaviKlipove), so every Tag starts as an empty text.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class OutputForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbdop1 = New System.Windows.Forms.CheckBox()
        Me.cbdop2 = New System.Windows.Forms.CheckBox()
        Me.RBalocr_dopuno = New System.Windows.Forms.RadioButton()
        Me.cball_dop = New System.Windows.Forms.CheckBox()
        Me.tcball_dop = New System.Windows.Forms.CheckBox()
        Me.cbalo_dop = New System.Windows.Forms.CheckBox()
        Me.tcbalo_dop = New System.Windows.Forms.CheckBox()
        Me.cbdoplogu2 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'cbdop1
        '
        Me.cbdop1.Location = New System.Drawing.Point(12, 12)
        Me.cbdop1.Name = "cbdop1"
        Me.cbdop1.Size = New System.Drawing.Size(220, 24)
        Me.cbdop1.TabIndex = 0
        Me.cbdop1.Tag = ""
        Me.cbdop1.Text = "dop1"
        Me.cbdop1.UseVisualStyleBackColor = True
        '
        'cbdop2
        '
        Me.cbdop2.Location = New System.Drawing.Point(238, 12)
        Me.cbdop2.Name = "cbdop2"
        Me.cbdop2.Size = New System.Drawing.Size(220, 24)
        Me.cbdop2.TabIndex = 1
        Me.cbdop2.Tag = ""
        Me.cbdop2.Text = "dop2"
        Me.cbdop2.UseVisualStyleBackColor = True
        '
        'RBalocr_dopuno
        '
        Me.RBalocr_dopuno.Location = New System.Drawing.Point(12, 45)
        Me.RBalocr_dopuno.Name = "RBalocr_dopuno"
        Me.RBalocr_dopuno.Size = New System.Drawing.Size(220, 24)
        Me.RBalocr_dopuno.TabIndex = 2
        Me.RBalocr_dopuno.Tag = ""
        Me.RBalocr_dopuno.Text = "alocr dopuno"
        Me.RBalocr_dopuno.UseVisualStyleBackColor = True
        '
        'cball_dop
        '
        Me.cball_dop.Location = New System.Drawing.Point(12, 78)
        Me.cball_dop.Name = "cball_dop"
        Me.cball_dop.Size = New System.Drawing.Size(220, 24)
        Me.cball_dop.TabIndex = 3
        Me.cball_dop.Tag = ""
        Me.cball_dop.Text = "all dop"
        Me.cball_dop.UseVisualStyleBackColor = True
        '
        'tcball_dop
        '
        Me.tcball_dop.Location = New System.Drawing.Point(238, 78)
        Me.tcball_dop.Name = "tcball_dop"
        Me.tcball_dop.Size = New System.Drawing.Size(220, 24)
        Me.tcball_dop.TabIndex = 4
        Me.tcball_dop.Tag = ""
        Me.tcball_dop.Text = "tcball dop"
        Me.tcball_dop.UseVisualStyleBackColor = True
        '
        'cbalo_dop
        '
        Me.cbalo_dop.Location = New System.Drawing.Point(12, 111)
        Me.cbalo_dop.Name = "cbalo_dop"
        Me.cbalo_dop.Size = New System.Drawing.Size(220, 24)
        Me.cbalo_dop.TabIndex = 5
        Me.cbalo_dop.Tag = ""
        Me.cbalo_dop.Text = "alo dop"
        Me.cbalo_dop.UseVisualStyleBackColor = True
        '
        'tcbalo_dop
        '
        Me.tcbalo_dop.Location = New System.Drawing.Point(238, 111)
        Me.tcbalo_dop.Name = "tcbalo_dop"
        Me.tcbalo_dop.Size = New System.Drawing.Size(220, 24)
        Me.tcbalo_dop.TabIndex = 6
        Me.tcbalo_dop.Tag = ""
        Me.tcbalo_dop.Text = "tcbalo dop"
        Me.tcbalo_dop.UseVisualStyleBackColor = True
        '
        'cbdoplogu2
        '
        Me.cbdoplogu2.Location = New System.Drawing.Point(12, 144)
        Me.cbdoplogu2.Name = "cbdoplogu2"
        Me.cbdoplogu2.Size = New System.Drawing.Size(220, 24)
        Me.cbdoplogu2.TabIndex = 7
        Me.cbdoplogu2.Tag = ""
        Me.cbdoplogu2.Text = "doplogu2"
        Me.cbdoplogu2.UseVisualStyleBackColor = True
        '
        'OutputForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 180)
        Me.Controls.Add(Me.cbdop1)
        Me.Controls.Add(Me.cbdop2)
        Me.Controls.Add(Me.RBalocr_dopuno)
        Me.Controls.Add(Me.cball_dop)
        Me.Controls.Add(Me.tcball_dop)
        Me.Controls.Add(Me.cbalo_dop)
        Me.Controls.Add(Me.tcbalo_dop)
        Me.Controls.Add(Me.cbdoplogu2)
        Me.Name = "OutputForm"
        Me.Text = "Output"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbdop1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbdop2 As System.Windows.Forms.CheckBox
    Friend WithEvents RBalocr_dopuno As System.Windows.Forms.RadioButton
    Friend WithEvents cball_dop As System.Windows.Forms.CheckBox
    Friend WithEvents tcball_dop As System.Windows.Forms.CheckBox
    Friend WithEvents cbalo_dop As System.Windows.Forms.CheckBox
    Friend WithEvents tcbalo_dop As System.Windows.Forms.CheckBox
    Friend WithEvents cbdoplogu2 As System.Windows.Forms.CheckBox

End Class
