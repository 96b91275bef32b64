<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Licenca
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Licenca))
        Me.LayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.CancelButtonControl = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.LicenseTextBox = New System.Windows.Forms.RichTextBox()
        Me.LayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutPanel
        '
        resources.ApplyResources(Me.LayoutPanel, "TableLayoutPanel1")
        Me.LayoutPanel.Controls.Add(Me.CancelButtonControl, 1, 0)
        Me.LayoutPanel.Controls.Add(Me.OkButton, 0, 0)
        Me.LayoutPanel.Name = "TableLayoutPanel1"
        '
        'CancelButtonControl
        '
        resources.ApplyResources(Me.CancelButtonControl, "Cancel_Button")
        Me.CancelButtonControl.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButtonControl.Name = "Cancel_Button"
        '
        'OkButton
        '
        resources.ApplyResources(Me.OkButton, "OK_Button")
        Me.OkButton.Name = "OK_Button"
        '
        'LicenseTextBox
        '
        resources.ApplyResources(Me.LicenseTextBox, "RichTextBox1")
        Me.LicenseTextBox.Name = "RichTextBox1"
        Me.LicenseTextBox.ReadOnly = True
        '
        'Licenca
        '
        Me.AcceptButton = Me.OkButton
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelButtonControl
        Me.Controls.Add(Me.LicenseTextBox)
        Me.Controls.Add(Me.LayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Licenca"
        Me.ShowInTaskbar = False
        Me.LayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButtonControl As System.Windows.Forms.Button
    Friend WithEvents LicenseTextBox As System.Windows.Forms.RichTextBox

End Class
