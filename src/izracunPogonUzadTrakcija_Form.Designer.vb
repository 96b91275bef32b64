<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class izracunPogonUzadTrakcija_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(izracunPogonUzadTrakcija_Form))
        Me.groupBoxTwo2 = New System.Windows.Forms.GroupBox
        Me.groupBoxNine = New System.Windows.Forms.GroupBox
        Me.vsMiSection3Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section3Label2 = New System.Windows.Forms.Label
        Me.vsMiSection3TextBox = New System.Windows.Forms.TextBox
        Me.t2Section3UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection3TextBox = New System.Windows.Forms.TextBox
        Me.t1Section3UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection3Label2 = New System.Windows.Forms.Label
        Me.t1T2Section3Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section3TextBox2 = New System.Windows.Forms.TextBox
        Me.t1Section3TextBox = New System.Windows.Forms.TextBox
        Me.t2Section3TextBox = New System.Windows.Forms.TextBox
        Me.labelThirtyNine2 = New System.Windows.Forms.Label
        Me.t1T2Section3TextBox = New System.Windows.Forms.TextBox
        Me.t2Section3Label2 = New System.Windows.Forms.Label
        Me.t1Section3Label2 = New System.Windows.Forms.Label
        Me.groupBoxThirteen = New System.Windows.Forms.GroupBox
        Me.vsMiSection2Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section2Label2 = New System.Windows.Forms.Label
        Me.vsMiSection2TextBox = New System.Windows.Forms.TextBox
        Me.t2Section2UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection2TextBox = New System.Windows.Forms.TextBox
        Me.t1Section2UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection2Label2 = New System.Windows.Forms.Label
        Me.t1T2Section2Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section2TextBox = New System.Windows.Forms.TextBox
        Me.t1Section2TextBox = New System.Windows.Forms.TextBox
        Me.t2Section2TextBox = New System.Windows.Forms.TextBox
        Me.labelSixtyFive2 = New System.Windows.Forms.Label
        Me.t1T2Section2TextBox = New System.Windows.Forms.TextBox
        Me.t2Section2Label2 = New System.Windows.Forms.Label
        Me.t1Section2Label2 = New System.Windows.Forms.Label
        Me.groupBoxSix2 = New System.Windows.Forms.GroupBox
        Me.vsMiSection5Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section5Label2 = New System.Windows.Forms.Label
        Me.vsMiSection5TextBox = New System.Windows.Forms.TextBox
        Me.t2Section5UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection5TextBox2 = New System.Windows.Forms.TextBox
        Me.t1Section5UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection5Label2 = New System.Windows.Forms.Label
        Me.t1T2Section5Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section5TextBox = New System.Windows.Forms.TextBox
        Me.t1Section5TextBox = New System.Windows.Forms.TextBox
        Me.t2Section5TextBox = New System.Windows.Forms.TextBox
        Me.labelSeventyFive2 = New System.Windows.Forms.Label
        Me.t1T2Section5TextBox = New System.Windows.Forms.TextBox
        Me.t2Section5Label2 = New System.Windows.Forms.Label
        Me.t1Section5Label2 = New System.Windows.Forms.Label
        Me.groupBoxTen = New System.Windows.Forms.GroupBox
        Me.vsMiSection1Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section1Label2 = New System.Windows.Forms.Label
        Me.vsMiSection1TextBox = New System.Windows.Forms.TextBox
        Me.t2Section1UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection1TextBox = New System.Windows.Forms.TextBox
        Me.t1Section1UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection1Label2 = New System.Windows.Forms.Label
        Me.t1T2Section1Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section1TextBox = New System.Windows.Forms.TextBox
        Me.t1Section1TextBox = New System.Windows.Forms.TextBox
        Me.t2Section1TextBox = New System.Windows.Forms.TextBox
        Me.labelFiftySix2 = New System.Windows.Forms.Label
        Me.t1T2Section1TextBox = New System.Windows.Forms.TextBox
        Me.t2Section1Label2 = New System.Windows.Forms.Label
        Me.t1Section1Label2 = New System.Windows.Forms.Label
        Me.groupBoxTwelve2 = New System.Windows.Forms.GroupBox
        Me.vsMiSection4Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section4Label2 = New System.Windows.Forms.Label
        Me.vsMiSection4TextBox = New System.Windows.Forms.TextBox
        Me.t2Section4UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection4TextBox = New System.Windows.Forms.TextBox
        Me.t1Section4UnitLabel2 = New System.Windows.Forms.Label
        Me.vsFSection4Label = New System.Windows.Forms.Label
        Me.t1T2Section4Label2 = New System.Windows.Forms.Label
        Me.extraT1T2Section4TextBox = New System.Windows.Forms.TextBox
        Me.t1Section4TextBox = New System.Windows.Forms.TextBox
        Me.t2Section4TextBox = New System.Windows.Forms.TextBox
        Me.labelFortyOne2 = New System.Windows.Forms.Label
        Me.t1T2Section4TextBox = New System.Windows.Forms.TextBox
        Me.t2Section4Label2 = New System.Windows.Forms.Label
        Me.t1Section4Label2 = New System.Windows.Forms.Label
        Me.labelTwenty2 = New System.Windows.Forms.Label
        Me.labelFifteen2 = New System.Windows.Forms.Label
        Me.labelFourteen2 = New System.Windows.Forms.Label
        Me.labelThirteen2 = New System.Windows.Forms.Label
        Me.okButton = New System.Windows.Forms.Button
        Me.loadPanel2 = New System.Windows.Forms.Panel
        Me.groupBoxFour = New System.Windows.Forms.GroupBox
        Me.kpFsTextBox2 = New System.Windows.Forms.TextBox
        Me.nprFsTextBox = New System.Windows.Forms.TextBox
        Me.npsFsTextBox = New System.Windows.Forms.TextBox
        Me.neqPTextBox = New System.Windows.Forms.TextBox
        Me.neqTTextBox = New System.Windows.Forms.TextBox
        Me.neqTextBox = New System.Windows.Forms.TextBox
        Me.labelTwo2 = New System.Windows.Forms.Label
        Me.kpCwTextBox2 = New System.Windows.Forms.TextBox
        Me.labelEightySix2 = New System.Windows.Forms.Label
        Me.labelEightySeven2 = New System.Windows.Forms.Label
        Me.labelEightyNine2 = New System.Windows.Forms.Label
        Me.sfMinEn81TextBox = New System.Windows.Forms.TextBox
        Me.sfMinTextBox = New System.Windows.Forms.TextBox
        Me.labelOne2 = New System.Windows.Forms.Label
        Me.sfTextBox = New System.Windows.Forms.TextBox
        Me.kpCTextBox = New System.Windows.Forms.TextBox
        Me.neqPLabel2 = New System.Windows.Forms.Label
        Me.neqTLabel2 = New System.Windows.Forms.Label
        Me.neqLabel2 = New System.Windows.Forms.Label
        Me.kpCLabel2 = New System.Windows.Forms.Label
        Me.groupBoxEight = New System.Windows.Forms.GroupBox
        Me.ddMinTextBox = New System.Windows.Forms.TextBox
        Me.labelHundredThree2 = New System.Windows.Forms.Label
        Me.dtsDrTextBox = New System.Windows.Forms.TextBox
        Me.labelThree2 = New System.Windows.Forms.Label
        Me.labelHundredSix2 = New System.Windows.Forms.Label
        Me.groupBoxSeven = New System.Windows.Forms.GroupBox
        Me.strUnitLabel2 = New System.Windows.Forms.Label
        Me.strTextBox2 = New System.Windows.Forms.TextBox
        Me.labelHundredOne2 = New System.Windows.Forms.Label
        Me.groupBoxThree = New System.Windows.Forms.GroupBox
        Me.pgdUnitLabel2 = New System.Windows.Forms.Label
        Me.pgTextBox2 = New System.Windows.Forms.TextBox
        Me.pgdTextBox = New System.Windows.Forms.TextBox
        Me.labelNinetySix2 = New System.Windows.Forms.Label
        Me.pgUnitLabel2 = New System.Windows.Forms.Label
        Me.labelFour2 = New System.Windows.Forms.Label
        Me.labelNinetyTwo2 = New System.Windows.Forms.Label
        Me.groupBoxOne = New System.Windows.Forms.GroupBox
        Me.slUnitLabel2 = New System.Windows.Forms.Label
        Me.pelLabel2 = New System.Windows.Forms.Label
        Me.melLabel2 = New System.Windows.Forms.Label
        Me.slTextBox2 = New System.Windows.Forms.TextBox
        Me.v0TextBox2 = New System.Windows.Forms.TextBox
        Me.v0Label2 = New System.Windows.Forms.Label
        Me.slLabel2 = New System.Windows.Forms.Label
        Me.v0UnitLabel2 = New System.Windows.Forms.Label
        Me.melTextBox = New System.Windows.Forms.TextBox
        Me.melUnitLabel2 = New System.Windows.Forms.Label
        Me.pelTextBox = New System.Windows.Forms.TextBox
        Me.pelUnitLabel2 = New System.Windows.Forms.Label
        Me.groupBoxTwo2.SuspendLayout()
        Me.groupBoxNine.SuspendLayout()
        Me.groupBoxThirteen.SuspendLayout()
        Me.groupBoxSix2.SuspendLayout()
        Me.groupBoxTen.SuspendLayout()
        Me.groupBoxTwelve2.SuspendLayout()
        Me.loadPanel2.SuspendLayout()
        Me.groupBoxFour.SuspendLayout()
        Me.groupBoxEight.SuspendLayout()
        Me.groupBoxSeven.SuspendLayout()
        Me.groupBoxThree.SuspendLayout()
        Me.groupBoxOne.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBoxTwo2
        '
        resources.ApplyResources(Me.groupBoxTwo2, "GroupBox2")
        Me.groupBoxTwo2.BackColor = System.Drawing.Color.Transparent
        Me.groupBoxTwo2.Controls.Add(Me.groupBoxNine)
        Me.groupBoxTwo2.Controls.Add(Me.groupBoxThirteen)
        Me.groupBoxTwo2.Controls.Add(Me.groupBoxSix2)
        Me.groupBoxTwo2.Controls.Add(Me.groupBoxTen)
        Me.groupBoxTwo2.Controls.Add(Me.groupBoxTwelve2)
        Me.groupBoxTwo2.Controls.Add(Me.labelTwenty2)
        Me.groupBoxTwo2.Controls.Add(Me.labelFifteen2)
        Me.groupBoxTwo2.Controls.Add(Me.labelFourteen2)
        Me.groupBoxTwo2.Controls.Add(Me.labelThirteen2)
        Me.groupBoxTwo2.Name = "GroupBox2"
        Me.groupBoxTwo2.TabStop = False
        '
        'groupBoxNine
        '
        resources.ApplyResources(Me.groupBoxNine, "GroupBox9")
        Me.groupBoxNine.BackColor = System.Drawing.SystemColors.Control
        Me.groupBoxNine.CausesValidation = False
        Me.groupBoxNine.Controls.Add(Me.vsMiSection3Label2)
        Me.groupBoxNine.Controls.Add(Me.extraT1T2Section3Label2)
        Me.groupBoxNine.Controls.Add(Me.vsMiSection3TextBox)
        Me.groupBoxNine.Controls.Add(Me.t2Section3UnitLabel2)
        Me.groupBoxNine.Controls.Add(Me.vsFSection3TextBox)
        Me.groupBoxNine.Controls.Add(Me.t1Section3UnitLabel2)
        Me.groupBoxNine.Controls.Add(Me.vsFSection3Label2)
        Me.groupBoxNine.Controls.Add(Me.t1T2Section3Label2)
        Me.groupBoxNine.Controls.Add(Me.extraT1T2Section3TextBox2)
        Me.groupBoxNine.Controls.Add(Me.t1Section3TextBox)
        Me.groupBoxNine.Controls.Add(Me.t2Section3TextBox)
        Me.groupBoxNine.Controls.Add(Me.labelThirtyNine2)
        Me.groupBoxNine.Controls.Add(Me.t1T2Section3TextBox)
        Me.groupBoxNine.Controls.Add(Me.t2Section3Label2)
        Me.groupBoxNine.Controls.Add(Me.t1Section3Label2)
        Me.groupBoxNine.Name = "GroupBox9"
        Me.groupBoxNine.TabStop = False
        '
        'vsMiSection3Label2
        '
        resources.ApplyResources(Me.vsMiSection3Label2, "vsMi_s3_Label")
        Me.vsMiSection3Label2.Name = "vsMi_s3_Label"
        '
        'extraT1T2Section3Label2
        '
        resources.ApplyResources(Me.extraT1T2Section3Label2, "eT1T2_s3_Label")
        Me.extraT1T2Section3Label2.Name = "eT1T2_s3_Label"
        '
        'vsMiSection3TextBox
        '
        resources.ApplyResources(Me.vsMiSection3TextBox, "vsMi_s3_TextBox")
        Me.vsMiSection3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsMiSection3TextBox.Name = "vsMi_s3_TextBox"
        '
        't2Section3UnitLabel2
        '
        resources.ApplyResources(Me.t2Section3UnitLabel2, "T2_s3_unit_Label")
        Me.t2Section3UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t2Section3UnitLabel2.Name = "T2_s3_unit_Label"
        '
        'vsFSection3TextBox
        '
        resources.ApplyResources(Me.vsFSection3TextBox, "vsF_s3_TextBox")
        Me.vsFSection3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsFSection3TextBox.Name = "vsF_s3_TextBox"
        '
        't1Section3UnitLabel2
        '
        resources.ApplyResources(Me.t1Section3UnitLabel2, "T1_s3_unit_Label")
        Me.t1Section3UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t1Section3UnitLabel2.Name = "T1_s3_unit_Label"
        '
        'vsFSection3Label2
        '
        resources.ApplyResources(Me.vsFSection3Label2, "vsF_s3_Label")
        Me.vsFSection3Label2.Name = "vsF_s3_Label"
        '
        't1T2Section3Label2
        '
        resources.ApplyResources(Me.t1T2Section3Label2, "T1T2_s3_Label")
        Me.t1T2Section3Label2.Name = "T1T2_s3_Label"
        '
        'extraT1T2Section3TextBox2
        '
        resources.ApplyResources(Me.extraT1T2Section3TextBox2, "eT1T2_s3_Textbox")
        Me.extraT1T2Section3TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.extraT1T2Section3TextBox2.Name = "eT1T2_s3_Textbox"
        Me.extraT1T2Section3TextBox2.Tag = StringLookup.aeo(-457096830)
        '
        't1Section3TextBox
        '
        resources.ApplyResources(Me.t1Section3TextBox, "T1_s3_TextBox")
        Me.t1Section3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1Section3TextBox.Name = "T1_s3_TextBox"
        '
        't2Section3TextBox
        '
        resources.ApplyResources(Me.t2Section3TextBox, "T2_s3_TextBox")
        Me.t2Section3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t2Section3TextBox.Name = "T2_s3_TextBox"
        '
        'labelThirtyNine2
        '
        resources.ApplyResources(Me.labelThirtyNine2, "Label39")
        Me.labelThirtyNine2.ForeColor = System.Drawing.Color.Red
        Me.labelThirtyNine2.Name = "Label39"
        Me.labelThirtyNine2.Tag = StringLookup.aeo(-457096537)
        '
        't1T2Section3TextBox
        '
        resources.ApplyResources(Me.t1T2Section3TextBox, "T1T2_s3_Textbox")
        Me.t1T2Section3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1T2Section3TextBox.CausesValidation = False
        Me.t1T2Section3TextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t1T2Section3TextBox.Name = "T1T2_s3_Textbox"
        '
        't2Section3Label2
        '
        resources.ApplyResources(Me.t2Section3Label2, "T2_s3_Label")
        Me.t2Section3Label2.Name = "T2_s3_Label"
        '
        't1Section3Label2
        '
        resources.ApplyResources(Me.t1Section3Label2, "T1_s3_Label")
        Me.t1Section3Label2.Name = "T1_s3_Label"
        '
        'groupBoxThirteen
        '
        resources.ApplyResources(Me.groupBoxThirteen, "GroupBox13")
        Me.groupBoxThirteen.BackColor = System.Drawing.SystemColors.Control
        Me.groupBoxThirteen.Controls.Add(Me.vsMiSection2Label2)
        Me.groupBoxThirteen.Controls.Add(Me.extraT1T2Section2Label2)
        Me.groupBoxThirteen.Controls.Add(Me.vsMiSection2TextBox)
        Me.groupBoxThirteen.Controls.Add(Me.t2Section2UnitLabel2)
        Me.groupBoxThirteen.Controls.Add(Me.vsFSection2TextBox)
        Me.groupBoxThirteen.Controls.Add(Me.t1Section2UnitLabel2)
        Me.groupBoxThirteen.Controls.Add(Me.vsFSection2Label2)
        Me.groupBoxThirteen.Controls.Add(Me.t1T2Section2Label2)
        Me.groupBoxThirteen.Controls.Add(Me.extraT1T2Section2TextBox)
        Me.groupBoxThirteen.Controls.Add(Me.t1Section2TextBox)
        Me.groupBoxThirteen.Controls.Add(Me.t2Section2TextBox)
        Me.groupBoxThirteen.Controls.Add(Me.labelSixtyFive2)
        Me.groupBoxThirteen.Controls.Add(Me.t1T2Section2TextBox)
        Me.groupBoxThirteen.Controls.Add(Me.t2Section2Label2)
        Me.groupBoxThirteen.Controls.Add(Me.t1Section2Label2)
        Me.groupBoxThirteen.Name = "GroupBox13"
        Me.groupBoxThirteen.TabStop = False
        '
        'vsMiSection2Label2
        '
        resources.ApplyResources(Me.vsMiSection2Label2, "vsMi_s2_Label")
        Me.vsMiSection2Label2.Name = "vsMi_s2_Label"
        '
        'extraT1T2Section2Label2
        '
        resources.ApplyResources(Me.extraT1T2Section2Label2, "eT1T2_s2_Label")
        Me.extraT1T2Section2Label2.Name = "eT1T2_s2_Label"
        '
        'vsMiSection2TextBox
        '
        resources.ApplyResources(Me.vsMiSection2TextBox, "vsMi_s2_TextBox")
        Me.vsMiSection2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsMiSection2TextBox.Name = "vsMi_s2_TextBox"
        '
        't2Section2UnitLabel2
        '
        resources.ApplyResources(Me.t2Section2UnitLabel2, "T2_s2_unit_Label")
        Me.t2Section2UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t2Section2UnitLabel2.Name = "T2_s2_unit_Label"
        '
        'vsFSection2TextBox
        '
        resources.ApplyResources(Me.vsFSection2TextBox, "vsF_s2_TextBox")
        Me.vsFSection2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsFSection2TextBox.Name = "vsF_s2_TextBox"
        '
        't1Section2UnitLabel2
        '
        resources.ApplyResources(Me.t1Section2UnitLabel2, "T1_s2_unit_Label")
        Me.t1Section2UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t1Section2UnitLabel2.Name = "T1_s2_unit_Label"
        '
        'vsFSection2Label2
        '
        resources.ApplyResources(Me.vsFSection2Label2, "vsF_s2_Label")
        Me.vsFSection2Label2.Name = "vsF_s2_Label"
        '
        't1T2Section2Label2
        '
        resources.ApplyResources(Me.t1T2Section2Label2, "T1T2_s2_Label")
        Me.t1T2Section2Label2.Name = "T1T2_s2_Label"
        '
        'extraT1T2Section2TextBox
        '
        resources.ApplyResources(Me.extraT1T2Section2TextBox, "eT1T2_s2_Textbox")
        Me.extraT1T2Section2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.extraT1T2Section2TextBox.Name = "eT1T2_s2_Textbox"
        Me.extraT1T2Section2TextBox.Tag = StringLookup.aeo(-457096830)
        '
        't1Section2TextBox
        '
        resources.ApplyResources(Me.t1Section2TextBox, "T1_s2_TextBox")
        Me.t1Section2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1Section2TextBox.Name = "T1_s2_TextBox"
        '
        't2Section2TextBox
        '
        resources.ApplyResources(Me.t2Section2TextBox, "T2_s2_TextBox")
        Me.t2Section2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t2Section2TextBox.Name = "T2_s2_TextBox"
        '
        'labelSixtyFive2
        '
        resources.ApplyResources(Me.labelSixtyFive2, "Label65")
        Me.labelSixtyFive2.ForeColor = System.Drawing.Color.Red
        Me.labelSixtyFive2.Name = "Label65"
        Me.labelSixtyFive2.Tag = StringLookup.aeo(-457096537)
        '
        't1T2Section2TextBox
        '
        resources.ApplyResources(Me.t1T2Section2TextBox, "T1T2_s2_Textbox")
        Me.t1T2Section2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1T2Section2TextBox.Name = "T1T2_s2_Textbox"
        '
        't2Section2Label2
        '
        resources.ApplyResources(Me.t2Section2Label2, "T2_s2_Label")
        Me.t2Section2Label2.Name = "T2_s2_Label"
        '
        't1Section2Label2
        '
        resources.ApplyResources(Me.t1Section2Label2, "T1_s2_Label")
        Me.t1Section2Label2.Name = "T1_s2_Label"
        '
        'groupBoxSix2
        '
        resources.ApplyResources(Me.groupBoxSix2, "GroupBox6")
        Me.groupBoxSix2.Controls.Add(Me.vsMiSection5Label2)
        Me.groupBoxSix2.Controls.Add(Me.extraT1T2Section5Label2)
        Me.groupBoxSix2.Controls.Add(Me.vsMiSection5TextBox)
        Me.groupBoxSix2.Controls.Add(Me.t2Section5UnitLabel2)
        Me.groupBoxSix2.Controls.Add(Me.vsFSection5TextBox2)
        Me.groupBoxSix2.Controls.Add(Me.t1Section5UnitLabel2)
        Me.groupBoxSix2.Controls.Add(Me.vsFSection5Label2)
        Me.groupBoxSix2.Controls.Add(Me.t1T2Section5Label2)
        Me.groupBoxSix2.Controls.Add(Me.extraT1T2Section5TextBox)
        Me.groupBoxSix2.Controls.Add(Me.t1Section5TextBox)
        Me.groupBoxSix2.Controls.Add(Me.t2Section5TextBox)
        Me.groupBoxSix2.Controls.Add(Me.labelSeventyFive2)
        Me.groupBoxSix2.Controls.Add(Me.t1T2Section5TextBox)
        Me.groupBoxSix2.Controls.Add(Me.t2Section5Label2)
        Me.groupBoxSix2.Controls.Add(Me.t1Section5Label2)
        Me.groupBoxSix2.Name = "GroupBox6"
        Me.groupBoxSix2.TabStop = False
        '
        'vsMiSection5Label2
        '
        resources.ApplyResources(Me.vsMiSection5Label2, "vsMi_s5_Label")
        Me.vsMiSection5Label2.Name = "vsMi_s5_Label"
        '
        'extraT1T2Section5Label2
        '
        resources.ApplyResources(Me.extraT1T2Section5Label2, "eT1T2_s5_Label")
        Me.extraT1T2Section5Label2.Name = "eT1T2_s5_Label"
        '
        'vsMiSection5TextBox
        '
        resources.ApplyResources(Me.vsMiSection5TextBox, "vsMi_s5_TextBox")
        Me.vsMiSection5TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsMiSection5TextBox.Name = "vsMi_s5_TextBox"
        '
        't2Section5UnitLabel2
        '
        resources.ApplyResources(Me.t2Section5UnitLabel2, "T2_s5_unit_Label")
        Me.t2Section5UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t2Section5UnitLabel2.Name = "T2_s5_unit_Label"
        '
        'vsFSection5TextBox2
        '
        resources.ApplyResources(Me.vsFSection5TextBox2, "vsF_s5_TextBox")
        Me.vsFSection5TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.vsFSection5TextBox2.Name = "vsF_s5_TextBox"
        '
        't1Section5UnitLabel2
        '
        resources.ApplyResources(Me.t1Section5UnitLabel2, "T1_s5_unit_Label")
        Me.t1Section5UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t1Section5UnitLabel2.Name = "T1_s5_unit_Label"
        '
        'vsFSection5Label2
        '
        resources.ApplyResources(Me.vsFSection5Label2, "vsF_s5_Label")
        Me.vsFSection5Label2.Name = "vsF_s5_Label"
        '
        't1T2Section5Label2
        '
        resources.ApplyResources(Me.t1T2Section5Label2, "T1T2_s5_Label")
        Me.t1T2Section5Label2.Name = "T1T2_s5_Label"
        '
        'extraT1T2Section5TextBox
        '
        resources.ApplyResources(Me.extraT1T2Section5TextBox, "eT1T2_s5_Textbox")
        Me.extraT1T2Section5TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.extraT1T2Section5TextBox.Name = "eT1T2_s5_Textbox"
        Me.extraT1T2Section5TextBox.Tag = StringLookup.aeo(-457089751)
        '
        't1Section5TextBox
        '
        resources.ApplyResources(Me.t1Section5TextBox, "T1_s5_TextBox")
        Me.t1Section5TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1Section5TextBox.Name = "T1_s5_TextBox"
        '
        't2Section5TextBox
        '
        resources.ApplyResources(Me.t2Section5TextBox, "T2_s5_TextBox")
        Me.t2Section5TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t2Section5TextBox.Name = "T2_s5_TextBox"
        '
        'labelSeventyFive2
        '
        resources.ApplyResources(Me.labelSeventyFive2, "Label75")
        Me.labelSeventyFive2.ForeColor = System.Drawing.Color.Red
        Me.labelSeventyFive2.Name = "Label75"
        Me.labelSeventyFive2.Tag = StringLookup.aeo(-457096537)
        '
        't1T2Section5TextBox
        '
        resources.ApplyResources(Me.t1T2Section5TextBox, "T1T2_s5_Textbox")
        Me.t1T2Section5TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1T2Section5TextBox.Name = "T1T2_s5_Textbox"
        '
        't2Section5Label2
        '
        resources.ApplyResources(Me.t2Section5Label2, "T2_s5_Label")
        Me.t2Section5Label2.Name = "T2_s5_Label"
        '
        't1Section5Label2
        '
        resources.ApplyResources(Me.t1Section5Label2, "T1_s5_Label")
        Me.t1Section5Label2.Name = "T1_s5_Label"
        '
        'groupBoxTen
        '
        resources.ApplyResources(Me.groupBoxTen, "GroupBox10")
        Me.groupBoxTen.BackColor = System.Drawing.SystemColors.Control
        Me.groupBoxTen.Controls.Add(Me.vsMiSection1Label2)
        Me.groupBoxTen.Controls.Add(Me.extraT1T2Section1Label2)
        Me.groupBoxTen.Controls.Add(Me.vsMiSection1TextBox)
        Me.groupBoxTen.Controls.Add(Me.t2Section1UnitLabel2)
        Me.groupBoxTen.Controls.Add(Me.vsFSection1TextBox)
        Me.groupBoxTen.Controls.Add(Me.t1Section1UnitLabel2)
        Me.groupBoxTen.Controls.Add(Me.vsFSection1Label2)
        Me.groupBoxTen.Controls.Add(Me.t1T2Section1Label2)
        Me.groupBoxTen.Controls.Add(Me.extraT1T2Section1TextBox)
        Me.groupBoxTen.Controls.Add(Me.t1Section1TextBox)
        Me.groupBoxTen.Controls.Add(Me.t2Section1TextBox)
        Me.groupBoxTen.Controls.Add(Me.labelFiftySix2)
        Me.groupBoxTen.Controls.Add(Me.t1T2Section1TextBox)
        Me.groupBoxTen.Controls.Add(Me.t2Section1Label2)
        Me.groupBoxTen.Controls.Add(Me.t1Section1Label2)
        Me.groupBoxTen.Name = "GroupBox10"
        Me.groupBoxTen.TabStop = False
        '
        'vsMiSection1Label2
        '
        resources.ApplyResources(Me.vsMiSection1Label2, "vsMi_s1_Label")
        Me.vsMiSection1Label2.Name = "vsMi_s1_Label"
        '
        'extraT1T2Section1Label2
        '
        resources.ApplyResources(Me.extraT1T2Section1Label2, "eT1T2_s1_Label")
        Me.extraT1T2Section1Label2.Name = "eT1T2_s1_Label"
        '
        'vsMiSection1TextBox
        '
        resources.ApplyResources(Me.vsMiSection1TextBox, "vsMi_s1_TextBox")
        Me.vsMiSection1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsMiSection1TextBox.Name = "vsMi_s1_TextBox"
        '
        't2Section1UnitLabel2
        '
        resources.ApplyResources(Me.t2Section1UnitLabel2, "T2_s1_unit_Label")
        Me.t2Section1UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t2Section1UnitLabel2.Name = "T2_s1_unit_Label"
        '
        'vsFSection1TextBox
        '
        resources.ApplyResources(Me.vsFSection1TextBox, "vsF_s1_TextBox")
        Me.vsFSection1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsFSection1TextBox.Name = "vsF_s1_TextBox"
        '
        't1Section1UnitLabel2
        '
        resources.ApplyResources(Me.t1Section1UnitLabel2, "T1_s1_unit_Label")
        Me.t1Section1UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t1Section1UnitLabel2.Name = "T1_s1_unit_Label"
        '
        'vsFSection1Label2
        '
        resources.ApplyResources(Me.vsFSection1Label2, "vsF_s1_Label")
        Me.vsFSection1Label2.Name = "vsF_s1_Label"
        '
        't1T2Section1Label2
        '
        resources.ApplyResources(Me.t1T2Section1Label2, "T1T2_s1_Label")
        Me.t1T2Section1Label2.Name = "T1T2_s1_Label"
        '
        'extraT1T2Section1TextBox
        '
        resources.ApplyResources(Me.extraT1T2Section1TextBox, "eT1T2_s1_Textbox")
        Me.extraT1T2Section1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.extraT1T2Section1TextBox.Name = "eT1T2_s1_Textbox"
        Me.extraT1T2Section1TextBox.Tag = StringLookup.aeo(-457096830)
        '
        't1Section1TextBox
        '
        resources.ApplyResources(Me.t1Section1TextBox, "T1_s1_TextBox")
        Me.t1Section1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1Section1TextBox.Name = "T1_s1_TextBox"
        '
        't2Section1TextBox
        '
        resources.ApplyResources(Me.t2Section1TextBox, "T2_s1_TextBox")
        Me.t2Section1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t2Section1TextBox.Name = "T2_s1_TextBox"
        '
        'labelFiftySix2
        '
        resources.ApplyResources(Me.labelFiftySix2, "Label56")
        Me.labelFiftySix2.ForeColor = System.Drawing.Color.Red
        Me.labelFiftySix2.Name = "Label56"
        Me.labelFiftySix2.Tag = StringLookup.aeo(-457096537)
        '
        't1T2Section1TextBox
        '
        resources.ApplyResources(Me.t1T2Section1TextBox, "T1T2_s1_Textbox")
        Me.t1T2Section1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1T2Section1TextBox.Name = "T1T2_s1_Textbox"
        '
        't2Section1Label2
        '
        resources.ApplyResources(Me.t2Section1Label2, "T2_s1_Label")
        Me.t2Section1Label2.Name = "T2_s1_Label"
        '
        't1Section1Label2
        '
        resources.ApplyResources(Me.t1Section1Label2, "T1_s1_Label")
        Me.t1Section1Label2.Name = "T1_s1_Label"
        '
        'groupBoxTwelve2
        '
        resources.ApplyResources(Me.groupBoxTwelve2, "GroupBox12")
        Me.groupBoxTwelve2.BackColor = System.Drawing.SystemColors.Control
        Me.groupBoxTwelve2.Controls.Add(Me.vsMiSection4Label2)
        Me.groupBoxTwelve2.Controls.Add(Me.extraT1T2Section4Label2)
        Me.groupBoxTwelve2.Controls.Add(Me.vsMiSection4TextBox)
        Me.groupBoxTwelve2.Controls.Add(Me.t2Section4UnitLabel2)
        Me.groupBoxTwelve2.Controls.Add(Me.vsFSection4TextBox)
        Me.groupBoxTwelve2.Controls.Add(Me.t1Section4UnitLabel2)
        Me.groupBoxTwelve2.Controls.Add(Me.vsFSection4Label)
        Me.groupBoxTwelve2.Controls.Add(Me.t1T2Section4Label2)
        Me.groupBoxTwelve2.Controls.Add(Me.extraT1T2Section4TextBox)
        Me.groupBoxTwelve2.Controls.Add(Me.t1Section4TextBox)
        Me.groupBoxTwelve2.Controls.Add(Me.t2Section4TextBox)
        Me.groupBoxTwelve2.Controls.Add(Me.labelFortyOne2)
        Me.groupBoxTwelve2.Controls.Add(Me.t1T2Section4TextBox)
        Me.groupBoxTwelve2.Controls.Add(Me.t2Section4Label2)
        Me.groupBoxTwelve2.Controls.Add(Me.t1Section4Label2)
        Me.groupBoxTwelve2.Name = "GroupBox12"
        Me.groupBoxTwelve2.TabStop = False
        '
        'vsMiSection4Label2
        '
        resources.ApplyResources(Me.vsMiSection4Label2, "vsMi_s4_Label")
        Me.vsMiSection4Label2.Name = "vsMi_s4_Label"
        '
        'extraT1T2Section4Label2
        '
        resources.ApplyResources(Me.extraT1T2Section4Label2, "eT1T2_s4_Label")
        Me.extraT1T2Section4Label2.Name = "eT1T2_s4_Label"
        '
        'vsMiSection4TextBox
        '
        resources.ApplyResources(Me.vsMiSection4TextBox, "vsMi_s4_TextBox")
        Me.vsMiSection4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsMiSection4TextBox.Name = "vsMi_s4_TextBox"
        '
        't2Section4UnitLabel2
        '
        resources.ApplyResources(Me.t2Section4UnitLabel2, "T2_s4_unit_Label")
        Me.t2Section4UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t2Section4UnitLabel2.Name = "T2_s4_unit_Label"
        '
        'vsFSection4TextBox
        '
        resources.ApplyResources(Me.vsFSection4TextBox, "vsF_s4_TextBox")
        Me.vsFSection4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.vsFSection4TextBox.Name = "vsF_s4_TextBox"
        '
        't1Section4UnitLabel2
        '
        resources.ApplyResources(Me.t1Section4UnitLabel2, "T1_s4_unit_Label")
        Me.t1Section4UnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.t1Section4UnitLabel2.Name = "T1_s4_unit_Label"
        '
        'vsFSection4Label
        '
        resources.ApplyResources(Me.vsFSection4Label, "vsF_s4_Label")
        Me.vsFSection4Label.Name = "vsF_s4_Label"
        '
        't1T2Section4Label2
        '
        resources.ApplyResources(Me.t1T2Section4Label2, "T1T2_s4_Label")
        Me.t1T2Section4Label2.Name = "T1T2_s4_Label"
        '
        'extraT1T2Section4TextBox
        '
        resources.ApplyResources(Me.extraT1T2Section4TextBox, "eT1T2_s4_Textbox")
        Me.extraT1T2Section4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.extraT1T2Section4TextBox.Name = "eT1T2_s4_Textbox"
        Me.extraT1T2Section4TextBox.Tag = StringLookup.aeo(-457096830)
        '
        't1Section4TextBox
        '
        resources.ApplyResources(Me.t1Section4TextBox, "T1_s4_TextBox")
        Me.t1Section4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1Section4TextBox.Name = "T1_s4_TextBox"
        '
        't2Section4TextBox
        '
        resources.ApplyResources(Me.t2Section4TextBox, "T2_s4_TextBox")
        Me.t2Section4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t2Section4TextBox.Name = "T2_s4_TextBox"
        '
        'labelFortyOne2
        '
        resources.ApplyResources(Me.labelFortyOne2, "Label41")
        Me.labelFortyOne2.ForeColor = System.Drawing.Color.Red
        Me.labelFortyOne2.Name = "Label41"
        Me.labelFortyOne2.Tag = StringLookup.aeo(-457096537)
        '
        't1T2Section4TextBox
        '
        resources.ApplyResources(Me.t1T2Section4TextBox, "T1T2_s4_Textbox")
        Me.t1T2Section4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.t1T2Section4TextBox.Name = "T1T2_s4_Textbox"
        '
        't2Section4Label2
        '
        resources.ApplyResources(Me.t2Section4Label2, "T2_s4_Label")
        Me.t2Section4Label2.Name = "T2_s4_Label"
        '
        't1Section4Label2
        '
        resources.ApplyResources(Me.t1Section4Label2, "T1_s4_Label")
        Me.t1Section4Label2.Name = "T1_s4_Label"
        '
        'labelTwenty2
        '
        resources.ApplyResources(Me.labelTwenty2, "Label20")
        Me.labelTwenty2.Name = "Label20"
        '
        'labelFifteen2
        '
        resources.ApplyResources(Me.labelFifteen2, "Label15")
        Me.labelFifteen2.Name = "Label15"
        '
        'labelFourteen2
        '
        resources.ApplyResources(Me.labelFourteen2, "Label14")
        Me.labelFourteen2.Name = "Label14"
        '
        'labelThirteen2
        '
        resources.ApplyResources(Me.labelThirteen2, "Label13")
        Me.labelThirteen2.Name = "Label13"
        '
        'okButton
        '
        resources.ApplyResources(Me.okButton, "Ok_Button")
        Me.okButton.Name = "Ok_Button"
        Me.okButton.UseVisualStyleBackColor = True
        '
        'loadPanel2
        '
        resources.ApplyResources(Me.loadPanel2, "NosivaUzad_Panel")
        Me.loadPanel2.Controls.Add(Me.groupBoxFour)
        Me.loadPanel2.Controls.Add(Me.groupBoxEight)
        Me.loadPanel2.Controls.Add(Me.groupBoxSeven)
        Me.loadPanel2.Controls.Add(Me.groupBoxThree)
        Me.loadPanel2.Name = "NosivaUzad_Panel"
        Me.loadPanel2.Tag = StringLookup.aeo(-457090834)
        '
        'groupBoxFour
        '
        resources.ApplyResources(Me.groupBoxFour, "GroupBox4")
        Me.groupBoxFour.BackColor = System.Drawing.Color.Transparent
        Me.groupBoxFour.Controls.Add(Me.kpFsTextBox2)
        Me.groupBoxFour.Controls.Add(Me.nprFsTextBox)
        Me.groupBoxFour.Controls.Add(Me.npsFsTextBox)
        Me.groupBoxFour.Controls.Add(Me.neqPTextBox)
        Me.groupBoxFour.Controls.Add(Me.neqTTextBox)
        Me.groupBoxFour.Controls.Add(Me.neqTextBox)
        Me.groupBoxFour.Controls.Add(Me.labelTwo2)
        Me.groupBoxFour.Controls.Add(Me.kpCwTextBox2)
        Me.groupBoxFour.Controls.Add(Me.labelEightySix2)
        Me.groupBoxFour.Controls.Add(Me.labelEightySeven2)
        Me.groupBoxFour.Controls.Add(Me.labelEightyNine2)
        Me.groupBoxFour.Controls.Add(Me.sfMinEn81TextBox)
        Me.groupBoxFour.Controls.Add(Me.sfMinTextBox)
        Me.groupBoxFour.Controls.Add(Me.labelOne2)
        Me.groupBoxFour.Controls.Add(Me.sfTextBox)
        Me.groupBoxFour.Controls.Add(Me.kpCTextBox)
        Me.groupBoxFour.Controls.Add(Me.neqPLabel2)
        Me.groupBoxFour.Controls.Add(Me.neqTLabel2)
        Me.groupBoxFour.Controls.Add(Me.neqLabel2)
        Me.groupBoxFour.Controls.Add(Me.kpCLabel2)
        Me.groupBoxFour.Name = "GroupBox4"
        Me.groupBoxFour.TabStop = False
        '
        'kpFsTextBox2
        '
        resources.ApplyResources(Me.kpFsTextBox2, "Kp_FS_TextBox")
        Me.kpFsTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.kpFsTextBox2.Name = "Kp_FS_TextBox"
        Me.kpFsTextBox2.Tag = StringLookup.aeo(-457090709)
        '
        'nprFsTextBox
        '
        resources.ApplyResources(Me.nprFsTextBox, "Npr_FS_TextBox")
        Me.nprFsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.nprFsTextBox.Name = "Npr_FS_TextBox"
        Me.nprFsTextBox.Tag = StringLookup.aeo(-457090440)
        '
        'npsFsTextBox
        '
        resources.ApplyResources(Me.npsFsTextBox, "Nps_FS_TextBox")
        Me.npsFsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.npsFsTextBox.Name = "Nps_FS_TextBox"
        Me.npsFsTextBox.Tag = StringLookup.aeo(-457090184)
        '
        'neqPTextBox
        '
        resources.ApplyResources(Me.neqPTextBox, "Neq_p_TextBox")
        Me.neqPTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.neqPTextBox.Name = "Neq_p_TextBox"
        Me.neqPTextBox.Tag = StringLookup.aeo(-457091977)
        '
        'neqTTextBox
        '
        resources.ApplyResources(Me.neqTTextBox, "Neq_t_TextBox")
        Me.neqTTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.neqTTextBox.Name = "Neq_t_TextBox"
        Me.neqTTextBox.Tag = StringLookup.aeo(-457091832)
        '
        'neqTextBox
        '
        resources.ApplyResources(Me.neqTextBox, "Neq_TextBox")
        Me.neqTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.neqTextBox.Name = "Neq_TextBox"
        Me.neqTextBox.Tag = StringLookup.aeo(-457091555)
        '
        'labelTwo2
        '
        resources.ApplyResources(Me.labelTwo2, "Label2")
        Me.labelTwo2.Name = "Label2"
        '
        'kpCwTextBox2
        '
        resources.ApplyResources(Me.kpCwTextBox2, "Kp_cw_TextBox")
        Me.kpCwTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.kpCwTextBox2.Name = "Kp_cw_TextBox"
        Me.kpCwTextBox2.Tag = StringLookup.aeo(-457085015)
        '
        'labelEightySix2
        '
        resources.ApplyResources(Me.labelEightySix2, "Label86")
        Me.labelEightySix2.Name = "Label86"
        '
        'labelEightySeven2
        '
        resources.ApplyResources(Me.labelEightySeven2, "Label87")
        Me.labelEightySeven2.Name = "Label87"
        '
        'labelEightyNine2
        '
        resources.ApplyResources(Me.labelEightyNine2, "Label89")
        Me.labelEightyNine2.Name = "Label89"
        '
        'sfMinEn81TextBox
        '
        resources.ApplyResources(Me.sfMinEn81TextBox, "Sf_min_EN81_TextBox")
        Me.sfMinEn81TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.sfMinEn81TextBox.Name = "Sf_min_EN81_TextBox"
        Me.sfMinEn81TextBox.Tag = StringLookup.aeo(-457091298)
        '
        'sfMinTextBox
        '
        resources.ApplyResources(Me.sfMinTextBox, "Sf_min_TextBox")
        Me.sfMinTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.sfMinTextBox.Name = "Sf_min_TextBox"
        Me.sfMinTextBox.Tag = StringLookup.aeo(-457093080)
        '
        'labelOne2
        '
        resources.ApplyResources(Me.labelOne2, "Label1")
        Me.labelOne2.Name = "Label1"
        Me.labelOne2.Tag = StringLookup.aeo(-457093042)
        '
        'sfTextBox
        '
        resources.ApplyResources(Me.sfTextBox, "Sf_TextBox")
        Me.sfTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.sfTextBox.Name = "Sf_TextBox"
        Me.sfTextBox.Tag = StringLookup.aeo(-457092981)
        '
        'kpCTextBox
        '
        resources.ApplyResources(Me.kpCTextBox, "Kp_c_TextBox")
        Me.kpCTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.kpCTextBox.Name = "Kp_c_TextBox"
        Me.kpCTextBox.Tag = StringLookup.aeo(-457085015)
        '
        'neqPLabel2
        '
        resources.ApplyResources(Me.neqPLabel2, "Neq_p_Label")
        Me.neqPLabel2.Name = "Neq_p_Label"
        '
        'neqTLabel2
        '
        resources.ApplyResources(Me.neqTLabel2, "Neq_t_Label")
        Me.neqTLabel2.Name = "Neq_t_Label"
        '
        'neqLabel2
        '
        resources.ApplyResources(Me.neqLabel2, "Neq_Label")
        Me.neqLabel2.Name = "Neq_Label"
        '
        'kpCLabel2
        '
        resources.ApplyResources(Me.kpCLabel2, "Kp_c_Label")
        Me.kpCLabel2.Name = "Kp_c_Label"
        '
        'groupBoxEight
        '
        resources.ApplyResources(Me.groupBoxEight, "GroupBox8")
        Me.groupBoxEight.BackColor = System.Drawing.Color.Transparent
        Me.groupBoxEight.Controls.Add(Me.ddMinTextBox)
        Me.groupBoxEight.Controls.Add(Me.labelHundredThree2)
        Me.groupBoxEight.Controls.Add(Me.dtsDrTextBox)
        Me.groupBoxEight.Controls.Add(Me.labelThree2)
        Me.groupBoxEight.Controls.Add(Me.labelHundredSix2)
        Me.groupBoxEight.Name = "GroupBox8"
        Me.groupBoxEight.TabStop = False
        '
        'ddMinTextBox
        '
        resources.ApplyResources(Me.ddMinTextBox, "D_d_min_TextBox")
        Me.ddMinTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ddMinTextBox.Name = "D_d_min_TextBox"
        Me.ddMinTextBox.Tag = resources.GetString(StringLookup.aeo(-457092765))
        '
        'labelHundredThree2
        '
        resources.ApplyResources(Me.labelHundredThree2, "Label103")
        Me.labelHundredThree2.Name = "Label103"
        '
        'dtsDrTextBox
        '
        resources.ApplyResources(Me.dtsDrTextBox, "D_ts_dr_TextBox")
        Me.dtsDrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.dtsDrTextBox.Name = "D_ts_dr_TextBox"
        Me.dtsDrTextBox.Tag = StringLookup.aeo(-457092700)
        '
        'labelThree2
        '
        resources.ApplyResources(Me.labelThree2, "Label3")
        Me.labelThree2.Name = "Label3"
        Me.labelThree2.Tag = StringLookup.aeo(-457096537)
        '
        'labelHundredSix2
        '
        resources.ApplyResources(Me.labelHundredSix2, "Label106")
        Me.labelHundredSix2.Name = "Label106"
        '
        'groupBoxSeven
        '
        resources.ApplyResources(Me.groupBoxSeven, "GroupBox7")
        Me.groupBoxSeven.BackColor = System.Drawing.Color.Transparent
        Me.groupBoxSeven.Controls.Add(Me.strUnitLabel2)
        Me.groupBoxSeven.Controls.Add(Me.strTextBox2)
        Me.groupBoxSeven.Controls.Add(Me.labelHundredOne2)
        Me.groupBoxSeven.Name = "GroupBox7"
        Me.groupBoxSeven.TabStop = False
        '
        'strUnitLabel2
        '
        resources.ApplyResources(Me.strUnitLabel2, "STR_unit_Label")
        Me.strUnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.strUnitLabel2.Name = "STR_unit_Label"
        '
        'strTextBox2
        '
        resources.ApplyResources(Me.strTextBox2, "STR_TextBox")
        Me.strTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.strTextBox2.Name = "STR_TextBox"
        Me.strTextBox2.Tag = StringLookup.aeo(-457092409)
        '
        'labelHundredOne2
        '
        resources.ApplyResources(Me.labelHundredOne2, "Label101")
        Me.labelHundredOne2.Name = "Label101"
        '
        'groupBoxThree
        '
        resources.ApplyResources(Me.groupBoxThree, "GroupBox3")
        Me.groupBoxThree.BackColor = System.Drawing.Color.Transparent
        Me.groupBoxThree.Controls.Add(Me.pgdUnitLabel2)
        Me.groupBoxThree.Controls.Add(Me.pgTextBox2)
        Me.groupBoxThree.Controls.Add(Me.pgdTextBox)
        Me.groupBoxThree.Controls.Add(Me.labelNinetySix2)
        Me.groupBoxThree.Controls.Add(Me.pgUnitLabel2)
        Me.groupBoxThree.Controls.Add(Me.labelFour2)
        Me.groupBoxThree.Controls.Add(Me.labelNinetyTwo2)
        Me.groupBoxThree.Name = "GroupBox3"
        Me.groupBoxThree.TabStop = False
        '
        'pgdUnitLabel2
        '
        resources.ApplyResources(Me.pgdUnitLabel2, "pgd_unit_Label")
        Me.pgdUnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.pgdUnitLabel2.Name = "pgd_unit_Label"
        '
        'pgTextBox2
        '
        resources.ApplyResources(Me.pgTextBox2, "pg_TextBox")
        Me.pgTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.pgTextBox2.Name = "pg_TextBox"
        Me.pgTextBox2.Tag = StringLookup.aeo(-457102249)
        '
        'pgdTextBox
        '
        resources.ApplyResources(Me.pgdTextBox, "pgd_TextBox")
        Me.pgdTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.pgdTextBox.Name = "pgd_TextBox"
        Me.pgdTextBox.Tag = StringLookup.aeo(-457102068)
        '
        'labelNinetySix2
        '
        resources.ApplyResources(Me.labelNinetySix2, "Label96")
        Me.labelNinetySix2.Name = "Label96"
        '
        'pgUnitLabel2
        '
        resources.ApplyResources(Me.pgUnitLabel2, "pg_unit_Label")
        Me.pgUnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.pgUnitLabel2.Name = "pg_unit_Label"
        '
        'labelFour2
        '
        resources.ApplyResources(Me.labelFour2, "Label4")
        Me.labelFour2.Name = "Label4"
        Me.labelFour2.Tag = StringLookup.aeo(-457096537)
        '
        'labelNinetyTwo2
        '
        resources.ApplyResources(Me.labelNinetyTwo2, "Label92")
        Me.labelNinetyTwo2.Name = "Label92"
        '
        'groupBoxOne
        '
        resources.ApplyResources(Me.groupBoxOne, "GroupBox1")
        Me.groupBoxOne.BackColor = System.Drawing.SystemColors.Control
        Me.groupBoxOne.Controls.Add(Me.slUnitLabel2)
        Me.groupBoxOne.Controls.Add(Me.pelLabel2)
        Me.groupBoxOne.Controls.Add(Me.melLabel2)
        Me.groupBoxOne.Controls.Add(Me.slTextBox2)
        Me.groupBoxOne.Controls.Add(Me.v0TextBox2)
        Me.groupBoxOne.Controls.Add(Me.v0Label2)
        Me.groupBoxOne.Controls.Add(Me.slLabel2)
        Me.groupBoxOne.Controls.Add(Me.v0UnitLabel2)
        Me.groupBoxOne.Controls.Add(Me.melTextBox)
        Me.groupBoxOne.Controls.Add(Me.melUnitLabel2)
        Me.groupBoxOne.Controls.Add(Me.pelTextBox)
        Me.groupBoxOne.Controls.Add(Me.pelUnitLabel2)
        Me.groupBoxOne.Name = "GroupBox1"
        Me.groupBoxOne.TabStop = False
        '
        'slUnitLabel2
        '
        resources.ApplyResources(Me.slUnitLabel2, "SL_unit_Label")
        Me.slUnitLabel2.Name = "SL_unit_Label"
        '
        'pelLabel2
        '
        resources.ApplyResources(Me.pelLabel2, "Pel_Label")
        Me.pelLabel2.Name = "Pel_Label"
        '
        'melLabel2
        '
        resources.ApplyResources(Me.melLabel2, "Mel_Label")
        Me.melLabel2.Name = "Mel_Label"
        '
        'slTextBox2
        '
        resources.ApplyResources(Me.slTextBox2, "SL_TextBox")
        Me.slTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.slTextBox2.Name = "SL_TextBox"
        '
        'v0TextBox2
        '
        resources.ApplyResources(Me.v0TextBox2, "v0_TextBox")
        Me.v0TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.v0TextBox2.Name = "v0_TextBox"
        '
        'v0Label2
        '
        resources.ApplyResources(Me.v0Label2, "v0_Label")
        Me.v0Label2.Name = "v0_Label"
        '
        'slLabel2
        '
        resources.ApplyResources(Me.slLabel2, "SL_Label")
        Me.slLabel2.Name = "SL_Label"
        '
        'v0UnitLabel2
        '
        resources.ApplyResources(Me.v0UnitLabel2, "v0_unit_Label")
        Me.v0UnitLabel2.Name = "v0_unit_Label"
        '
        'melTextBox
        '
        resources.ApplyResources(Me.melTextBox, "Mel_TextBox")
        Me.melTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.melTextBox.Name = "Mel_TextBox"
        '
        'melUnitLabel2
        '
        resources.ApplyResources(Me.melUnitLabel2, "Mel_unit_Label")
        Me.melUnitLabel2.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.melUnitLabel2.Name = "Mel_unit_Label"
        '
        'pelTextBox
        '
        resources.ApplyResources(Me.pelTextBox, "Pel_TextBox")
        Me.pelTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.pelTextBox.Name = "Pel_TextBox"
        '
        'pelUnitLabel2
        '
        resources.ApplyResources(Me.pelUnitLabel2, "Pel_unit_Label")
        Me.pelUnitLabel2.Name = "Pel_unit_Label"
        '
        'izracunPogonUzadTrakcija_Form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.groupBoxTwo2)
        Me.Controls.Add(Me.loadPanel2)
        Me.Controls.Add(Me.groupBoxOne)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "izracunPogonUzadTrakcija_Form"
        Me.groupBoxTwo2.ResumeLayout(False)
        Me.groupBoxTwo2.PerformLayout()
        Me.groupBoxNine.ResumeLayout(False)
        Me.groupBoxNine.PerformLayout()
        Me.groupBoxThirteen.ResumeLayout(False)
        Me.groupBoxThirteen.PerformLayout()
        Me.groupBoxSix2.ResumeLayout(False)
        Me.groupBoxSix2.PerformLayout()
        Me.groupBoxTen.ResumeLayout(False)
        Me.groupBoxTen.PerformLayout()
        Me.groupBoxTwelve2.ResumeLayout(False)
        Me.groupBoxTwelve2.PerformLayout()
        Me.loadPanel2.ResumeLayout(False)
        Me.groupBoxFour.ResumeLayout(False)
        Me.groupBoxFour.PerformLayout()
        Me.groupBoxEight.ResumeLayout(False)
        Me.groupBoxEight.PerformLayout()
        Me.groupBoxSeven.ResumeLayout(False)
        Me.groupBoxSeven.PerformLayout()
        Me.groupBoxThree.ResumeLayout(False)
        Me.groupBoxThree.PerformLayout()
        Me.groupBoxOne.ResumeLayout(False)
        Me.groupBoxOne.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents groupBoxTwo2 As System.Windows.Forms.GroupBox
    Friend WithEvents groupBoxSix2 As System.Windows.Forms.GroupBox
    Friend WithEvents labelSeventyFive2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxTwelve2 As System.Windows.Forms.GroupBox
    Friend WithEvents vsMiSection4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsFSection4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsFSection4Label As System.Windows.Forms.Label
    Friend WithEvents labelFortyOne2 As System.Windows.Forms.Label
    Friend WithEvents labelTwenty2 As System.Windows.Forms.Label
    Friend WithEvents labelFifteen2 As System.Windows.Forms.Label
    Friend WithEvents labelFourteen2 As System.Windows.Forms.Label
    Friend WithEvents labelThirteen2 As System.Windows.Forms.Label
    Friend WithEvents extraT1T2Section4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1T2Section4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents extraT1T2Section4Label2 As System.Windows.Forms.Label
    Friend WithEvents t2Section4UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents t2Section4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1Section4UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents t1T2Section4Label2 As System.Windows.Forms.Label
    Friend WithEvents t2Section4Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section4Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsMiSection4Label2 As System.Windows.Forms.Label
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents extraT1T2Section5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1T2Section5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsMiSection5Label2 As System.Windows.Forms.Label
    Friend WithEvents extraT1T2Section5Label2 As System.Windows.Forms.Label
    Friend WithEvents vsMiSection5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section5UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents t2Section5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsFSection5TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents t1Section5UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents vsFSection5Label2 As System.Windows.Forms.Label
    Friend WithEvents t1T2Section5Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section5Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section5Label2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxNine As System.Windows.Forms.GroupBox
    Friend WithEvents extraT1T2Section3TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents t1T2Section3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsMiSection3Label2 As System.Windows.Forms.Label
    Friend WithEvents extraT1T2Section3Label2 As System.Windows.Forms.Label
    Friend WithEvents vsMiSection3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section3UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents labelThirtyNine2 As System.Windows.Forms.Label
    Friend WithEvents t2Section3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsFSection3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1Section3UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents vsFSection3Label2 As System.Windows.Forms.Label
    Friend WithEvents t1T2Section3Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section3Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section3Label2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxThirteen As System.Windows.Forms.GroupBox
    Friend WithEvents extraT1T2Section2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1T2Section2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsMiSection2Label2 As System.Windows.Forms.Label
    Friend WithEvents extraT1T2Section2Label2 As System.Windows.Forms.Label
    Friend WithEvents vsMiSection2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section2UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents labelSixtyFive2 As System.Windows.Forms.Label
    Friend WithEvents t2Section2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsFSection2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1Section2UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents vsFSection2Label2 As System.Windows.Forms.Label
    Friend WithEvents t1T2Section2Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section2Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section2Label2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxTen As System.Windows.Forms.GroupBox
    Friend WithEvents extraT1T2Section1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1T2Section1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsMiSection1Label2 As System.Windows.Forms.Label
    Friend WithEvents extraT1T2Section1Label2 As System.Windows.Forms.Label
    Friend WithEvents vsMiSection1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section1UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents labelFiftySix2 As System.Windows.Forms.Label
    Friend WithEvents t2Section1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vsFSection1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1Section1UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents vsFSection1Label2 As System.Windows.Forms.Label
    Friend WithEvents t1T2Section1Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2Section1Label2 As System.Windows.Forms.Label
    Friend WithEvents t1Section1Label2 As System.Windows.Forms.Label
    Friend WithEvents loadPanel2 As System.Windows.Forms.Panel
    Friend WithEvents groupBoxSeven As System.Windows.Forms.GroupBox
    Friend WithEvents strUnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents strTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents labelHundredOne2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxEight As System.Windows.Forms.GroupBox
    Friend WithEvents ddMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents labelHundredThree2 As System.Windows.Forms.Label
    Friend WithEvents dtsDrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents labelHundredSix2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxThree As System.Windows.Forms.GroupBox
    Friend WithEvents pgdUnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents pgdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents labelNinetySix2 As System.Windows.Forms.Label
    Friend WithEvents pgUnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents pgTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents labelNinetyTwo2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxFour As System.Windows.Forms.GroupBox
    Friend WithEvents labelTwo2 As System.Windows.Forms.Label
    Friend WithEvents kpCwTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents labelEightySix2 As System.Windows.Forms.Label
    Friend WithEvents labelEightySeven2 As System.Windows.Forms.Label
    Friend WithEvents labelEightyNine2 As System.Windows.Forms.Label
    Friend WithEvents sfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sfMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sfMinEn81TextBox As System.Windows.Forms.TextBox
    Friend WithEvents neqTextBox As System.Windows.Forms.TextBox
    Friend WithEvents kpCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents neqTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents neqPLabel2 As System.Windows.Forms.Label
    Friend WithEvents neqPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents neqTLabel2 As System.Windows.Forms.Label
    Friend WithEvents neqLabel2 As System.Windows.Forms.Label
    Friend WithEvents kpCLabel2 As System.Windows.Forms.Label
    Friend WithEvents groupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents slUnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents pelLabel2 As System.Windows.Forms.Label
    Friend WithEvents melLabel2 As System.Windows.Forms.Label
    Friend WithEvents slTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents v0TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents v0Label2 As System.Windows.Forms.Label
    Friend WithEvents slLabel2 As System.Windows.Forms.Label
    Friend WithEvents v0UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents melTextBox As System.Windows.Forms.TextBox
    Friend WithEvents melUnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents pelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents pelUnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents kpFsTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents npsFsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nprFsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents labelOne2 As System.Windows.Forms.Label
    Friend WithEvents labelThree2 As System.Windows.Forms.Label
    Friend WithEvents labelFour2 As System.Windows.Forms.Label
End Class
