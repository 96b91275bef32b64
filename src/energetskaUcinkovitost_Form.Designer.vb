<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class energetskaUcinkovitost_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(energetskaUcinkovitost_Form))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.nwd_Label = New System.Windows.Forms.Label()
        Me.n_proc_Label = New System.Windows.Forms.Label()
        Me.n_proc_TextBox = New System.Windows.Forms.TextBox()
        Me.kategorijaUpotrebe_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.nwd_TextBox = New System.Windows.Forms.TextBox()
        Me.tw_TextBox = New System.Windows.Forms.TextBox()
        Me.tw_Label = New System.Windows.Forms.Label()
        Me.tstb_TextBox = New System.Windows.Forms.TextBox()
        Me.tstb_Label = New System.Windows.Forms.Label()
        Me.tw_unit_Label = New System.Windows.Forms.Label()
        Me.tstb_unit_Label = New System.Windows.Forms.Label()
        Me.Es_Label = New System.Windows.Forms.Label()
        Me.Esw_Label = New System.Windows.Forms.Label()
        Me.Pstb_Label = New System.Windows.Forms.Label()
        Me.Pstb_TextBox = New System.Windows.Forms.TextBox()
        Me.Pstb_unit_Label = New System.Windows.Forms.Label()
        Me.Esw_TextBox = New System.Windows.Forms.TextBox()
        Me.Es_TextBox = New System.Windows.Forms.TextBox()
        Me.Es_unit_Label = New System.Windows.Forms.Label()
        Me.Esw_unit_Label = New System.Windows.Forms.Label()
        Me.Eref_Label = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Eref_TextBox = New System.Windows.Forms.TextBox()
        Me.Eref_unit_Label = New System.Windows.Forms.Label()
        Me.Ed_unit_Label = New System.Windows.Forms.Label()
        Me.Ed_TextBox = New System.Windows.Forms.TextBox()
        Me.Ed_Label = New System.Windows.Forms.Label()
        Me.Ey_unit_Label = New System.Windows.Forms.Label()
        Me.Ey_TextBox = New System.Windows.Forms.TextBox()
        Me.Ey_Label = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.premaNamjeniGradevine_Label = New System.Windows.Forms.Label()
        Me.namjenaGradevine_Label = New System.Windows.Forms.Label()
        Me.Ok_Button = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'nwd_Label
        '
        resources.ApplyResources(Me.nwd_Label, "nwd_Label")
        Me.nwd_Label.Name = "nwd_Label"
        '
        'n_proc_Label
        '
        resources.ApplyResources(Me.n_proc_Label, "n_proc_Label")
        Me.n_proc_Label.Name = "n_proc_Label"
        '
        'n_proc_TextBox
        '
        resources.ApplyResources(Me.n_proc_TextBox, "n_proc_TextBox")
        Me.n_proc_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.n_proc_TextBox.Name = "n_proc_TextBox"
        '
        'kategorijaUpotrebe_ComboBox
        '
        resources.ApplyResources(Me.kategorijaUpotrebe_ComboBox, "kategorijaUpotrebe_ComboBox")
        Me.kategorijaUpotrebe_ComboBox.FormattingEnabled = True
        Me.kategorijaUpotrebe_ComboBox.Items.AddRange(New Object() {resources.GetString("kategorijaUpotrebe_ComboBox.Items"), resources.GetString("kategorijaUpotrebe_ComboBox.Items1"), resources.GetString("kategorijaUpotrebe_ComboBox.Items2"), resources.GetString("kategorijaUpotrebe_ComboBox.Items3"), resources.GetString("kategorijaUpotrebe_ComboBox.Items4")})
        Me.kategorijaUpotrebe_ComboBox.Name = "kategorijaUpotrebe_ComboBox"
        Me.kategorijaUpotrebe_ComboBox.Tag = "automatska_detekcija?"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Tag = "dozvoli odabir vrste upotrebe?"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'nwd_TextBox
        '
        resources.ApplyResources(Me.nwd_TextBox, "nwd_TextBox")
        Me.nwd_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.nwd_TextBox.Name = "nwd_TextBox"
        Me.nwd_TextBox.Tag = "linija_u_plavom"
        '
        'tw_TextBox
        '
        resources.ApplyResources(Me.tw_TextBox, "tw_TextBox")
        Me.tw_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.tw_TextBox.Name = "tw_TextBox"
        '
        'tw_Label
        '
        resources.ApplyResources(Me.tw_Label, "tw_Label")
        Me.tw_Label.Name = "tw_Label"
        '
        'tstb_TextBox
        '
        resources.ApplyResources(Me.tstb_TextBox, "tstb_TextBox")
        Me.tstb_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.tstb_TextBox.Name = "tstb_TextBox"
        '
        'tstb_Label
        '
        resources.ApplyResources(Me.tstb_Label, "tstb_Label")
        Me.tstb_Label.Name = "tstb_Label"
        '
        'tw_unit_Label
        '
        resources.ApplyResources(Me.tw_unit_Label, "tw_unit_Label")
        Me.tw_unit_Label.Name = "tw_unit_Label"
        '
        'tstb_unit_Label
        '
        resources.ApplyResources(Me.tstb_unit_Label, "tstb_unit_Label")
        Me.tstb_unit_Label.Name = "tstb_unit_Label"
        '
        'Es_Label
        '
        resources.ApplyResources(Me.Es_Label, "Es_Label")
        Me.Es_Label.Name = "Es_Label"
        '
        'Esw_Label
        '
        resources.ApplyResources(Me.Esw_Label, "Esw_Label")
        Me.Esw_Label.Name = "Esw_Label"
        '
        'Pstb_Label
        '
        resources.ApplyResources(Me.Pstb_Label, "Pstb_Label")
        Me.Pstb_Label.Name = "Pstb_Label"
        '
        'Pstb_TextBox
        '
        resources.ApplyResources(Me.Pstb_TextBox, "Pstb_TextBox")
        Me.Pstb_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Pstb_TextBox.Name = "Pstb_TextBox"
        Me.Pstb_TextBox.Tag = "linija_u_plavom"
        '
        'Pstb_unit_Label
        '
        resources.ApplyResources(Me.Pstb_unit_Label, "Pstb_unit_Label")
        Me.Pstb_unit_Label.Name = "Pstb_unit_Label"
        '
        'Esw_TextBox
        '
        resources.ApplyResources(Me.Esw_TextBox, "Esw_TextBox")
        Me.Esw_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Esw_TextBox.Name = "Esw_TextBox"
        Me.Esw_TextBox.Tag = "linija_u_plavom"
        '
        'Es_TextBox
        '
        resources.ApplyResources(Me.Es_TextBox, "Es_TextBox")
        Me.Es_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Es_TextBox.Name = "Es_TextBox"
        Me.Es_TextBox.Tag = "linija_u_plavom"
        '
        'Es_unit_Label
        '
        resources.ApplyResources(Me.Es_unit_Label, "Es_unit_Label")
        Me.Es_unit_Label.Name = "Es_unit_Label"
        '
        'Esw_unit_Label
        '
        resources.ApplyResources(Me.Esw_unit_Label, "Esw_unit_Label")
        Me.Esw_unit_Label.Name = "Esw_unit_Label"
        '
        'Eref_Label
        '
        resources.ApplyResources(Me.Eref_Label, "Eref_Label")
        Me.Eref_Label.Name = "Eref_Label"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Name = "Label15"
        '
        'Eref_TextBox
        '
        resources.ApplyResources(Me.Eref_TextBox, "Eref_TextBox")
        Me.Eref_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Eref_TextBox.Name = "Eref_TextBox"
        '
        'Eref_unit_Label
        '
        resources.ApplyResources(Me.Eref_unit_Label, "Eref_unit_Label")
        Me.Eref_unit_Label.Name = "Eref_unit_Label"
        '
        'Ed_unit_Label
        '
        resources.ApplyResources(Me.Ed_unit_Label, "Ed_unit_Label")
        Me.Ed_unit_Label.Name = "Ed_unit_Label"
        '
        'Ed_TextBox
        '
        resources.ApplyResources(Me.Ed_TextBox, "Ed_TextBox")
        Me.Ed_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ed_TextBox.Name = "Ed_TextBox"
        Me.Ed_TextBox.Tag = "linija_u_plavom"
        '
        'Ed_Label
        '
        resources.ApplyResources(Me.Ed_Label, "Ed_Label")
        Me.Ed_Label.Name = "Ed_Label"
        '
        'Ey_unit_Label
        '
        resources.ApplyResources(Me.Ey_unit_Label, "Ey_unit_Label")
        Me.Ey_unit_Label.Name = "Ey_unit_Label"
        '
        'Ey_TextBox
        '
        resources.ApplyResources(Me.Ey_TextBox, "Ey_TextBox")
        Me.Ey_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ey_TextBox.Name = "Ey_TextBox"
        '
        'Ey_Label
        '
        resources.ApplyResources(Me.Ey_Label, "Ey_Label")
        Me.Ey_Label.Name = "Ey_Label"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Name = "Label21"
        '
        'premaNamjeniGradevine_Label
        '
        resources.ApplyResources(Me.premaNamjeniGradevine_Label, "premaNamjeniGradevine_Label")
        Me.premaNamjeniGradevine_Label.ForeColor = System.Drawing.SystemColors.GrayText
        Me.premaNamjeniGradevine_Label.Name = "premaNamjeniGradevine_Label"
        '
        'namjenaGradevine_Label
        '
        resources.ApplyResources(Me.namjenaGradevine_Label, "namjenaGradevine_Label")
        Me.namjenaGradevine_Label.ForeColor = System.Drawing.Color.Red
        Me.namjenaGradevine_Label.Name = "namjenaGradevine_Label"
        '
        'Ok_Button
        '
        resources.ApplyResources(Me.Ok_Button, "Ok_Button")
        Me.Ok_Button.Name = "Ok_Button"
        Me.Ok_Button.UseVisualStyleBackColor = True
        '
        'energetskaUcinkovitost_Form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Ok_Button)
        Me.Controls.Add(Me.kategorijaUpotrebe_ComboBox)
        Me.Controls.Add(Me.namjenaGradevine_Label)
        Me.Controls.Add(Me.premaNamjeniGradevine_Label)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Ey_unit_Label)
        Me.Controls.Add(Me.Ey_Label)
        Me.Controls.Add(Me.Ed_unit_Label)
        Me.Controls.Add(Me.Ed_Label)
        Me.Controls.Add(Me.Eref_unit_Label)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Eref_Label)
        Me.Controls.Add(Me.Esw_unit_Label)
        Me.Controls.Add(Me.Es_unit_Label)
        Me.Controls.Add(Me.Pstb_unit_Label)
        Me.Controls.Add(Me.Pstb_Label)
        Me.Controls.Add(Me.Esw_Label)
        Me.Controls.Add(Me.Es_Label)
        Me.Controls.Add(Me.tstb_unit_Label)
        Me.Controls.Add(Me.tw_unit_Label)
        Me.Controls.Add(Me.tstb_Label)
        Me.Controls.Add(Me.tw_Label)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.n_proc_TextBox)
        Me.Controls.Add(Me.tw_TextBox)
        Me.Controls.Add(Me.tstb_TextBox)
        Me.Controls.Add(Me.nwd_TextBox)
        Me.Controls.Add(Me.Pstb_TextBox)
        Me.Controls.Add(Me.Eref_TextBox)
        Me.Controls.Add(Me.Esw_TextBox)
        Me.Controls.Add(Me.Ed_TextBox)
        Me.Controls.Add(Me.Ey_TextBox)
        Me.Controls.Add(Me.Es_TextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.nwd_Label)
        Me.Controls.Add(Me.n_proc_Label)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "energetskaUcinkovitost_Form"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents nwd_Label As System.Windows.Forms.Label
    Friend WithEvents n_proc_Label As System.Windows.Forms.Label
    Friend WithEvents n_proc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents kategorijaUpotrebe_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents nwd_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tw_Label As System.Windows.Forms.Label
    Friend WithEvents tstb_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tstb_Label As System.Windows.Forms.Label
    Friend WithEvents tw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents tstb_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Es_Label As System.Windows.Forms.Label
    Friend WithEvents Esw_Label As System.Windows.Forms.Label
    Friend WithEvents Pstb_Label As System.Windows.Forms.Label
    Friend WithEvents Pstb_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pstb_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Esw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Es_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Es_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Esw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Eref_Label As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Eref_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Eref_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Ed_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Ed_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ed_Label As System.Windows.Forms.Label
    Friend WithEvents Ey_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Ey_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ey_Label As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents premaNamjeniGradevine_Label As System.Windows.Forms.Label
    Friend WithEvents namjenaGradevine_Label As System.Windows.Forms.Label
    Friend WithEvents Ok_Button As System.Windows.Forms.Button
End Class
