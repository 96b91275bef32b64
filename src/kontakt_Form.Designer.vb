<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kontakt_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kontakt_Form))
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.MessageTextBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.SubjectTextBox = New System.Windows.Forms.TextBox()
        Me.SubjectLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SubmitButton
        '
        resources.ApplyResources(Me.SubmitButton, "Button1")
        Me.SubmitButton.Name = "Button1"
        Me.SubmitButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        resources.ApplyResources(Me.TitleLabel, "Label1")
        Me.TitleLabel.Name = "Label1"
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "name_TextBox")
        Me.NameTextBox.Name = "name_TextBox"
        '
        'EmailTextBox
        '
        resources.ApplyResources(Me.EmailTextBox, "email_TextBox")
        Me.EmailTextBox.Name = "email_TextBox"
        '
        'MessageTextBox
        '
        resources.ApplyResources(Me.MessageTextBox, "message_TextBox")
        Me.MessageTextBox.Name = "message_TextBox"
        '
        'NameLabel
        '
        resources.ApplyResources(Me.NameLabel, "Label2")
        Me.NameLabel.Name = "Label2"
        '
        'EmailLabel
        '
        resources.ApplyResources(Me.EmailLabel, "Label3")
        Me.EmailLabel.Name = "Label3"
        '
        'SubjectTextBox
        '
        resources.ApplyResources(Me.SubjectTextBox, "subject_TextBox")
        Me.SubjectTextBox.Name = "subject_TextBox"
        '
        'SubjectLabel
        '
        resources.ApplyResources(Me.SubjectLabel, "Label4")
        Me.SubjectLabel.Name = "Label4"
        '
        'kontakt_Form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SubjectLabel)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.SubjectTextBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.MessageTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.SubmitButton)
        Me.Name = "kontakt_Form"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubjectLabel As System.Windows.Forms.Label
End Class
