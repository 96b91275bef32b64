<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opterecenjaGradevina_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(opterecenjaGradevina_Form))
        Me.OkButton = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FmchTextBox = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.FsTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.FbCwTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.FbCTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.FcwrTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FcrTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FsLabel = New System.Windows.Forms.Label()
        Me.FbCLabel = New System.Windows.Forms.Label()
        Me.FbCwLabel = New System.Windows.Forms.Label()
        Me.FcwrLabel = New System.Windows.Forms.Label()
        Me.FcrLabel = New System.Windows.Forms.Label()
        Me.FmchLabel = New System.Windows.Forms.Label()
        Me.SileKabinaGroupBox = New System.Windows.Forms.GroupBox()
        Me.FyCrLabel = New System.Windows.Forms.Label()
        Me.FxCrLabel = New System.Windows.Forms.Label()
        Me.FyCrTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FxCrTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.FxCwrTextBox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FyCwrTextBox = New System.Windows.Forms.TextBox()
        Me.FxCwrLabel = New System.Windows.Forms.Label()
        Me.FyCwrLabel = New System.Windows.Forms.Label()
        Me.SileProtuutegGroupBox = New System.Windows.Forms.GroupBox()
        Me.FcrPictureBox = New System.Windows.Forms.PictureBox()
        Me.FcyrTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FcyrLabel = New System.Windows.Forms.Label()
        Me.FcwrPictureBox = New System.Windows.Forms.PictureBox()
        Me.FbcPictureBox = New System.Windows.Forms.PictureBox()
        Me.FbcwPictureBox = New System.Windows.Forms.PictureBox()
        Me.FsPictureBox = New System.Windows.Forms.PictureBox()
        Me.FcyrPictureBox = New System.Windows.Forms.PictureBox()
        Me.FmchPictureBox = New System.Windows.Forms.PictureBox()
        Me.SileKabinaGroupBox.SuspendLayout()
        Me.SileProtuutegGroupBox.SuspendLayout()
        CType(Me.FcrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FcwrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FbcPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FbcwPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FcyrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FmchPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkButton
        '
        resources.ApplyResources(Me.OkButton, "Ok_Button")
        Me.OkButton.Name = "Ok_Button"
        Me.OkButton.Tag = ""
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.Label9.Tag = ""
        '
        'FmchTextBox
        '
        resources.ApplyResources(Me.FmchTextBox, "Fmch_TextBox")
        Me.FmchTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FmchTextBox.Name = "Fmch_TextBox"
        Me.FmchTextBox.Tag = ""
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.Label26.Tag = ""
        '
        'FsTextBox
        '
        resources.ApplyResources(Me.FsTextBox, "Fs_TextBox")
        Me.FsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FsTextBox.Name = "Fs_TextBox"
        Me.FsTextBox.Tag = ""
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.Label25.Tag = ""
        '
        'FbCwTextBox
        '
        resources.ApplyResources(Me.FbCwTextBox, "Fb_cw_TextBox")
        Me.FbCwTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FbCwTextBox.Name = "Fb_cw_TextBox"
        Me.FbCwTextBox.Tag = ""
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.Label24.Tag = ""
        '
        'FbCTextBox
        '
        resources.ApplyResources(Me.FbCTextBox, "Fb_c_TextBox")
        Me.FbCTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FbCTextBox.Name = "Fb_c_TextBox"
        Me.FbCTextBox.Tag = ""
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.Label23.Tag = ""
        '
        'FcwrTextBox
        '
        resources.ApplyResources(Me.FcwrTextBox, "Fcwr_TextBox")
        Me.FcwrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FcwrTextBox.Name = "Fcwr_TextBox"
        Me.FcwrTextBox.Tag = ""
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.Label11.Tag = ""
        '
        'FcrTextBox
        '
        resources.ApplyResources(Me.FcrTextBox, "Fcr_TextBox")
        Me.FcrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FcrTextBox.Name = "Fcr_TextBox"
        Me.FcrTextBox.Tag = ""
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.Label10.Tag = ""
        '
        'FsLabel
        '
        resources.ApplyResources(Me.FsLabel, "Fs_Label")
        Me.FsLabel.Name = "Fs_Label"
        Me.FsLabel.Tag = ""
        '
        'FbCLabel
        '
        resources.ApplyResources(Me.FbCLabel, "Fb_c_Label")
        Me.FbCLabel.Name = "Fb_c_Label"
        Me.FbCLabel.Tag = ""
        '
        'FbCwLabel
        '
        resources.ApplyResources(Me.FbCwLabel, "Fb_cw_Label")
        Me.FbCwLabel.Name = "Fb_cw_Label"
        Me.FbCwLabel.Tag = ""
        '
        'FcwrLabel
        '
        resources.ApplyResources(Me.FcwrLabel, "Fcwr_Label")
        Me.FcwrLabel.Name = "Fcwr_Label"
        Me.FcwrLabel.Tag = ""
        '
        'FcrLabel
        '
        resources.ApplyResources(Me.FcrLabel, "Fcr_Label")
        Me.FcrLabel.Name = "Fcr_Label"
        Me.FcrLabel.Tag = ""
        '
        'FmchLabel
        '
        resources.ApplyResources(Me.FmchLabel, "Fmch_Label")
        Me.FmchLabel.Name = "Fmch_Label"
        Me.FmchLabel.Tag = ""
        '
        'SileKabinaGroupBox
        '
        resources.ApplyResources(Me.SileKabinaGroupBox, "sileKabina_GroupBox")
        Me.SileKabinaGroupBox.Controls.Add(Me.FyCrLabel)
        Me.SileKabinaGroupBox.Controls.Add(Me.FxCrLabel)
        Me.SileKabinaGroupBox.Controls.Add(Me.FyCrTextBox)
        Me.SileKabinaGroupBox.Controls.Add(Me.Label12)
        Me.SileKabinaGroupBox.Controls.Add(Me.FxCrTextBox)
        Me.SileKabinaGroupBox.Controls.Add(Me.Label13)
        Me.SileKabinaGroupBox.Name = "sileKabina_GroupBox"
        Me.SileKabinaGroupBox.TabStop = False
        Me.SileKabinaGroupBox.Tag = ""
        '
        'FyCrLabel
        '
        resources.ApplyResources(Me.FyCrLabel, "Fy_cr_Label")
        Me.FyCrLabel.Name = "Fy_cr_Label"
        Me.FyCrLabel.Tag = ""
        '
        'FxCrLabel
        '
        resources.ApplyResources(Me.FxCrLabel, "Fx_cr_Label")
        Me.FxCrLabel.Name = "Fx_cr_Label"
        Me.FxCrLabel.Tag = ""
        '
        'FyCrTextBox
        '
        resources.ApplyResources(Me.FyCrTextBox, "Fy_cr_TextBox")
        Me.FyCrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FyCrTextBox.Name = "Fy_cr_TextBox"
        Me.FyCrTextBox.Tag = ""
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.Label12.Tag = ""
        '
        'FxCrTextBox
        '
        resources.ApplyResources(Me.FxCrTextBox, "Fx_cr_TextBox")
        Me.FxCrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FxCrTextBox.Name = "Fx_cr_TextBox"
        Me.FxCrTextBox.Tag = ""
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.Label13.Tag = ""
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.Label19.Tag = ""
        '
        'FxCwrTextBox
        '
        resources.ApplyResources(Me.FxCwrTextBox, "Fx_cwr_TextBox")
        Me.FxCwrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FxCwrTextBox.Name = "Fx_cwr_TextBox"
        Me.FxCwrTextBox.Tag = ""
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.Label18.Tag = ""
        '
        'FyCwrTextBox
        '
        resources.ApplyResources(Me.FyCwrTextBox, "Fy_cwr_TextBox")
        Me.FyCwrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FyCwrTextBox.Name = "Fy_cwr_TextBox"
        Me.FyCwrTextBox.Tag = ""
        '
        'FxCwrLabel
        '
        resources.ApplyResources(Me.FxCwrLabel, "Fx_cwr_Label")
        Me.FxCwrLabel.Name = "Fx_cwr_Label"
        Me.FxCwrLabel.Tag = ""
        '
        'FyCwrLabel
        '
        resources.ApplyResources(Me.FyCwrLabel, "Fy_cwr_Label")
        Me.FyCwrLabel.Name = "Fy_cwr_Label"
        Me.FyCwrLabel.Tag = ""
        '
        'SileProtuutegGroupBox
        '
        resources.ApplyResources(Me.SileProtuutegGroupBox, "sileProtuuteg_GroupBox")
        Me.SileProtuutegGroupBox.Controls.Add(Me.FyCwrLabel)
        Me.SileProtuutegGroupBox.Controls.Add(Me.FxCwrLabel)
        Me.SileProtuutegGroupBox.Controls.Add(Me.FyCwrTextBox)
        Me.SileProtuutegGroupBox.Controls.Add(Me.Label18)
        Me.SileProtuutegGroupBox.Controls.Add(Me.FxCwrTextBox)
        Me.SileProtuutegGroupBox.Controls.Add(Me.Label19)
        Me.SileProtuutegGroupBox.Name = "sileProtuuteg_GroupBox"
        Me.SileProtuutegGroupBox.TabStop = False
        Me.SileProtuutegGroupBox.Tag = ""
        '
        'FcrPictureBox
        '
        resources.ApplyResources(Me.FcrPictureBox, "Fcr_PictureBox")
        Me.FcrPictureBox.BackColor = System.Drawing.Color.White
        Me.FcrPictureBox.Image = ImageResources.BitmapResource50
        Me.FcrPictureBox.Name = "Fcr_PictureBox"
        Me.FcrPictureBox.TabStop = False
        Me.FcrPictureBox.Tag = ""
        '
        'FcyrTextBox
        '
        resources.ApplyResources(Me.FcyrTextBox, "Fcyr_TextBox")
        Me.FcyrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FcyrTextBox.Name = "Fcyr_TextBox"
        Me.FcyrTextBox.Tag = ""
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.Label2.Tag = ""
        '
        'FcyrLabel
        '
        resources.ApplyResources(Me.FcyrLabel, "Fcyr_Label")
        Me.FcyrLabel.Name = "Fcyr_Label"
        Me.FcyrLabel.Tag = ""
        '
        'FcwrPictureBox
        '
        resources.ApplyResources(Me.FcwrPictureBox, "Fcwr_PictureBox")
        Me.FcwrPictureBox.BackColor = System.Drawing.Color.White
        Me.FcwrPictureBox.Image = ImageResources.BitmapResource52
        Me.FcwrPictureBox.Name = "Fcwr_PictureBox"
        Me.FcwrPictureBox.TabStop = False
        Me.FcwrPictureBox.Tag = ""
        '
        'FbcPictureBox
        '
        resources.ApplyResources(Me.FbcPictureBox, "Fbc_PictureBox")
        Me.FbcPictureBox.BackColor = System.Drawing.Color.White
        Me.FbcPictureBox.Image = ImageResources.BitmapResource42
        Me.FbcPictureBox.Name = "Fbc_PictureBox"
        Me.FbcPictureBox.TabStop = False
        Me.FbcPictureBox.Tag = ""
        '
        'FbcwPictureBox
        '
        resources.ApplyResources(Me.FbcwPictureBox, "Fbcw_PictureBox")
        Me.FbcwPictureBox.BackColor = System.Drawing.Color.White
        Me.FbcwPictureBox.Image = ImageResources.BitmapResource44
        Me.FbcwPictureBox.Name = "Fbcw_PictureBox"
        Me.FbcwPictureBox.TabStop = False
        Me.FbcwPictureBox.Tag = ""
        '
        'FsPictureBox
        '
        resources.ApplyResources(Me.FsPictureBox, "Fs_PictureBox")
        Me.FsPictureBox.BackColor = System.Drawing.Color.White
        Me.FsPictureBox.Image = ImageResources.BitmapResource49
        Me.FsPictureBox.Name = "Fs_PictureBox"
        Me.FsPictureBox.TabStop = False
        Me.FsPictureBox.Tag = ""
        '
        'FcyrPictureBox
        '
        resources.ApplyResources(Me.FcyrPictureBox, "Fcyr_PictureBox")
        Me.FcyrPictureBox.BackColor = System.Drawing.Color.White
        Me.FcyrPictureBox.Image = ImageResources.BitmapResource45
        Me.FcyrPictureBox.Name = "Fcyr_PictureBox"
        Me.FcyrPictureBox.TabStop = False
        Me.FcyrPictureBox.Tag = ""
        '
        'FmchPictureBox
        '
        resources.ApplyResources(Me.FmchPictureBox, "Fmch_PictureBox")
        Me.FmchPictureBox.BackColor = System.Drawing.Color.White
        Me.FmchPictureBox.Image = ImageResources.BitmapResource48
        Me.FmchPictureBox.Name = "Fmch_PictureBox"
        Me.FmchPictureBox.TabStop = False
        Me.FmchPictureBox.Tag = ""
        '
        'opterecenjaGradevina_Form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FcyrLabel)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.FmchLabel)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.FcrLabel)
        Me.Controls.Add(Me.FcwrLabel)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.FbCwLabel)
        Me.Controls.Add(Me.SileKabinaGroupBox)
        Me.Controls.Add(Me.FcrPictureBox)
        Me.Controls.Add(Me.FcrTextBox)
        Me.Controls.Add(Me.SileProtuutegGroupBox)
        Me.Controls.Add(Me.FcwrPictureBox)
        Me.Controls.Add(Me.FcwrTextBox)
        Me.Controls.Add(Me.FbcPictureBox)
        Me.Controls.Add(Me.FbCTextBox)
        Me.Controls.Add(Me.FbcwPictureBox)
        Me.Controls.Add(Me.FbCwTextBox)
        Me.Controls.Add(Me.FsPictureBox)
        Me.Controls.Add(Me.FsTextBox)
        Me.Controls.Add(Me.FmchPictureBox)
        Me.Controls.Add(Me.FmchTextBox)
        Me.Controls.Add(Me.FcyrPictureBox)
        Me.Controls.Add(Me.FcyrTextBox)
        Me.Controls.Add(Me.FbCLabel)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.FsLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "opterecenjaGradevina_Form"
        Me.SileKabinaGroupBox.ResumeLayout(False)
        Me.SileKabinaGroupBox.PerformLayout()
        Me.SileProtuutegGroupBox.ResumeLayout(False)
        Me.SileProtuutegGroupBox.PerformLayout()
        CType(Me.FcrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FcwrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FbcPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FbcwPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FcyrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FmchPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FmchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents FsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents FbCwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents FbCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents FcwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FcrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FsLabel As System.Windows.Forms.Label
    Friend WithEvents FbCLabel As System.Windows.Forms.Label
    Friend WithEvents FbCwLabel As System.Windows.Forms.Label
    Friend WithEvents FcwrLabel As System.Windows.Forms.Label
    Friend WithEvents FcrLabel As System.Windows.Forms.Label
    Friend WithEvents FmchLabel As System.Windows.Forms.Label
    Friend WithEvents SileKabinaGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FyCrLabel As System.Windows.Forms.Label
    Friend WithEvents FxCrLabel As System.Windows.Forms.Label
    Friend WithEvents FyCrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FxCrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents FxCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents FyCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FxCwrLabel As System.Windows.Forms.Label
    Friend WithEvents FyCwrLabel As System.Windows.Forms.Label
    Friend WithEvents SileProtuutegGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FcrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FcyrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FcyrLabel As System.Windows.Forms.Label
    Friend WithEvents FcwrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FbcPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FbcwPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FcyrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FmchPictureBox As System.Windows.Forms.PictureBox

End Class
