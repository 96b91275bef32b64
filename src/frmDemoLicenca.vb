''' <summary>
''' Shown when the trial period has run out. It only tells so: OK leads the main window on to
''' the new-project wizard, and the program ends either way.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frmDemoLicenca
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PorukaLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PorukaLabel
        '
        Me.PorukaLabel.Location = New System.Drawing.Point(12, 12)
        Me.PorukaLabel.Name = "PorukaLabel"
        Me.PorukaLabel.Size = New System.Drawing.Size(420, 90)
        Me.PorukaLabel.TabIndex = 0
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(12, 111)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 23)
        Me.OkButton.TabIndex = 1
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'frmDemoLicenca
        '
        Me.AcceptButton = Me.OkButton
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 146)
        Me.Controls.Add(Me.PorukaLabel)
        Me.Controls.Add(Me.OkButton)
        Me.Name = "frmDemoLicenca"
        Me.Text = "Demo licenca"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PorukaLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button

    ''' <summary>
    ''' The notice is the main window's text for the expired trial, in its language.
    ''' </summary>
    Private Sub frmDemoLicenca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PorukaLabel.Text = My.Forms.podaciDizalo_Form.demoNeregistriranaAplikacija_msg
    End Sub

End Class
