<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class narudzbaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(narudzbaForm))
        Me.ime_TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.prezime_TextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.email_TextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nazivTvrtke_TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.brojLicenci_TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.telefon_TextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OIB_TextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.adresa_TextBox = New System.Windows.Forms.TextBox()
        Me.language_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.promo_TextBox = New System.Windows.Forms.TextBox()
        Me.promo_Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ime_TextBox
        '
        resources.ApplyResources(Me.ime_TextBox, "ime_TextBox")
        Me.ime_TextBox.Name = "ime_TextBox"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'prezime_TextBox
        '
        resources.ApplyResources(Me.prezime_TextBox, "prezime_TextBox")
        Me.prezime_TextBox.Name = "prezime_TextBox"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'email_TextBox
        '
        resources.ApplyResources(Me.email_TextBox, "email_TextBox")
        Me.email_TextBox.Name = "email_TextBox"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'nazivTvrtke_TextBox
        '
        resources.ApplyResources(Me.nazivTvrtke_TextBox, "nazivTvrtke_TextBox")
        Me.nazivTvrtke_TextBox.Name = "nazivTvrtke_TextBox"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'brojLicenci_TextBox
        '
        resources.ApplyResources(Me.brojLicenci_TextBox, "brojLicenci_TextBox")
        Me.brojLicenci_TextBox.Name = "brojLicenci_TextBox"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'telefon_TextBox
        '
        resources.ApplyResources(Me.telefon_TextBox, "telefon_TextBox")
        Me.telefon_TextBox.Name = "telefon_TextBox"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'OIB_TextBox
        '
        resources.ApplyResources(Me.OIB_TextBox, "OIB_TextBox")
        Me.OIB_TextBox.Name = "OIB_TextBox"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'adresa_TextBox
        '
        resources.ApplyResources(Me.adresa_TextBox, "adresa_TextBox")
        Me.adresa_TextBox.Name = "adresa_TextBox"
        '
        'language_ComboBox
        '
        resources.ApplyResources(Me.language_ComboBox, "language_ComboBox")
        Me.language_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.language_ComboBox.FormattingEnabled = True
        Me.language_ComboBox.Items.AddRange(New Object() {resources.GetString("language_ComboBox.Items"), resources.GetString("language_ComboBox.Items1")})
        Me.language_ComboBox.Name = "language_ComboBox"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'promo_TextBox
        '
        resources.ApplyResources(Me.promo_TextBox, "promo_TextBox")
        Me.promo_TextBox.Name = "promo_TextBox"
        '
        'promo_Label
        '
        resources.ApplyResources(Me.promo_Label, "promo_Label")
        Me.promo_Label.Name = "promo_Label"
        '
        'narudzbaForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.promo_Label)
        Me.Controls.Add(Me.promo_TextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.language_ComboBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.OIB_TextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.adresa_TextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.nazivTvrtke_TextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.brojLicenci_TextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.telefon_TextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.email_TextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.prezime_TextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ime_TextBox)
        Me.Name = "narudzbaForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ime_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prezime_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents email_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nazivTvrtke_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents brojLicenci_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents telefon_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents OIB_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents adresa_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents language_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents promo_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents promo_Label As System.Windows.Forms.Label
End Class
