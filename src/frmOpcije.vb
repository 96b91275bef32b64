''' <summary>
''' The options window. The main window hides the mechanical transmission and compressor
''' choices on Load and copies the free-typed rail guide types into the two selectors.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frmOpcije
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbMehanickaPrijestnica = New System.Windows.Forms.CheckBox()
        Me.lblKompresor = New System.Windows.Forms.Label()
        Me.cbKompresor = New System.Windows.Forms.ComboBox()
        Me.cbSelectorOne = New System.Windows.Forms.ComboBox()
        Me.cbSelectorFour = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cbMehanickaPrijestnica
        '
        Me.cbMehanickaPrijestnica.Location = New System.Drawing.Point(12, 12)
        Me.cbMehanickaPrijestnica.Name = "cbMehanickaPrijestnica"
        Me.cbMehanickaPrijestnica.Size = New System.Drawing.Size(220, 24)
        Me.cbMehanickaPrijestnica.TabIndex = 0
        Me.cbMehanickaPrijestnica.Text = "Mehanicka prijestnica"
        Me.cbMehanickaPrijestnica.UseVisualStyleBackColor = True
        '
        'lblKompresor
        '
        Me.lblKompresor.Location = New System.Drawing.Point(12, 45)
        Me.lblKompresor.Name = "lblKompresor"
        Me.lblKompresor.Size = New System.Drawing.Size(120, 20)
        Me.lblKompresor.TabIndex = 1
        Me.lblKompresor.Text = "Kompresor"
        '
        'cbKompresor
        '
        Me.cbKompresor.Location = New System.Drawing.Point(138, 45)
        Me.cbKompresor.Name = "cbKompresor"
        Me.cbKompresor.Size = New System.Drawing.Size(160, 21)
        Me.cbKompresor.TabIndex = 2
        '
        'cbSelectorOne
        '
        Me.cbSelectorOne.Location = New System.Drawing.Point(12, 75)
        Me.cbSelectorOne.Name = "cbSelectorOne"
        Me.cbSelectorOne.Size = New System.Drawing.Size(160, 21)
        Me.cbSelectorOne.TabIndex = 3
        '
        'cbSelectorFour
        '
        Me.cbSelectorFour.Location = New System.Drawing.Point(178, 75)
        Me.cbSelectorFour.Name = "cbSelectorFour"
        Me.cbSelectorFour.Size = New System.Drawing.Size(160, 21)
        Me.cbSelectorFour.TabIndex = 4
        '
        'frmOpcije
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 120)
        Me.Controls.Add(Me.cbMehanickaPrijestnica)
        Me.Controls.Add(Me.lblKompresor)
        Me.Controls.Add(Me.cbKompresor)
        Me.Controls.Add(Me.cbSelectorOne)
        Me.Controls.Add(Me.cbSelectorFour)
        Me.Name = "frmOpcije"
        Me.Text = "Opcije"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbMehanickaPrijestnica As System.Windows.Forms.CheckBox
    Friend WithEvents lblKompresor As System.Windows.Forms.Label
    Friend WithEvents cbKompresor As System.Windows.Forms.ComboBox
    Friend WithEvents cbSelectorOne As System.Windows.Forms.ComboBox
    Friend WithEvents cbSelectorFour As System.Windows.Forms.ComboBox

End Class
