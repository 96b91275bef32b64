Partial Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(izracunVodilice_Form))
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.FirstTabPage = New System.Windows.Forms.TabPage()
        Me.NormalWorkLabel = New System.Windows.Forms.Label()
        Me.NormalLoadLabel = New System.Windows.Forms.Label()
        Me.ModulusLabel = New System.Windows.Forms.Label()
        Me.HeightLabel = New System.Windows.Forms.Label()
        Me.HeightBox = New System.Windows.Forms.TextBox()
        Me.HeightUnitLabel = New System.Windows.Forms.Label()
        Me.DepthBox = New System.Windows.Forms.TextBox()
        Me.DepthLabel = New System.Windows.Forms.Label()
        Me.ModeCombo = New System.Windows.Forms.ComboBox()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.UnitCombo = New System.Windows.Forms.ComboBox()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.WidthBox = New System.Windows.Forms.TextBox()
        Me.SafetyTextBox = New System.Windows.Forms.TextBox()
        Me.LoadTextBox = New System.Windows.Forms.TextBox()
        Me.InputGroup = New System.Windows.Forms.GroupBox()
        Me.SummaryGroup = New System.Windows.Forms.GroupBox()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.ValueLabel37 = New System.Windows.Forms.Label()
        Me.ValueLabel38 = New System.Windows.Forms.Label()
        Me.ValueLabel39 = New System.Windows.Forms.Label()
        Me.ValueLabel40 = New System.Windows.Forms.Label()
        Me.ValueLabel41 = New System.Windows.Forms.Label()
        Me.ValueLabel42 = New System.Windows.Forms.Label()
        Me.LabelSlot01 = New System.Windows.Forms.Label()
        Me.LabelSlot02 = New System.Windows.Forms.Label()
        Me.LabelSlot03 = New System.Windows.Forms.Label()
        Me.LabelSlot04 = New System.Windows.Forms.Label()
        Me.LabelSlot05 = New System.Windows.Forms.Label()
        Me.LabelSlot06 = New System.Windows.Forms.Label()
        Me.LabelSlot07 = New System.Windows.Forms.Label()
        Me.LabelSlot08 = New System.Windows.Forms.Label()
        Me.LabelSlot09 = New System.Windows.Forms.Label()
        Me.LabelSlot10 = New System.Windows.Forms.Label()
        Me.LabelSlot11 = New System.Windows.Forms.Label()
        Me.LabelSlot12 = New System.Windows.Forms.Label()
        Me.LabelSlot13 = New System.Windows.Forms.Label()
        Me.LabelSlot14 = New System.Windows.Forms.Label()
        Me.LabelSlot15 = New System.Windows.Forms.Label()
        Me.TextBoxSlot08 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot05 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot02 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot04 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot07 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.TextBoxSlot03 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot06 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot01 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.InputBox23 = New System.Windows.Forms.TextBox()
        Me.InputBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label392 = New System.Windows.Forms.Label()
        Me.InputBox20 = New System.Windows.Forms.TextBox()
        Me.InputBox21 = New System.Windows.Forms.TextBox()
        Me.LabelSlot16 = New System.Windows.Forms.Label()
        Me.LabelSlot17 = New System.Windows.Forms.Label()
        Me.LabelSlot18 = New System.Windows.Forms.Label()
        Me.ResultGroup = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ValueLabel11 = New System.Windows.Forms.Label()
        Me.ValueLabel12 = New System.Windows.Forms.Label()
        Me.ValueLabel13 = New System.Windows.Forms.Label()
        Me.ValueLabel14 = New System.Windows.Forms.Label()
        Me.ValueLabel15 = New System.Windows.Forms.Label()
        Me.ValueLabel16 = New System.Windows.Forms.Label()
        Me.ValueLabel17 = New System.Windows.Forms.Label()
        Me.ValueLabel18 = New System.Windows.Forms.Label()
        Me.ValueLabel19 = New System.Windows.Forms.Label()
        Me.ValueLabel20 = New System.Windows.Forms.Label()
        Me.ValueLabel21 = New System.Windows.Forms.Label()
        Me.ValueLabel22 = New System.Windows.Forms.Label()
        Me.ValueLabel23 = New System.Windows.Forms.Label()
        Me.ValueLabel24 = New System.Windows.Forms.Label()
        Me.ValueLabel25 = New System.Windows.Forms.Label()
        Me.ValueLabel26 = New System.Windows.Forms.Label()
        Me.ValueLabel27 = New System.Windows.Forms.Label()
        Me.ValueLabel28 = New System.Windows.Forms.Label()
        Me.ValueLabel29 = New System.Windows.Forms.Label()
        Me.ValueLabel30 = New System.Windows.Forms.Label()
        Me.ValueLabel31 = New System.Windows.Forms.Label()
        Me.ValueLabel32 = New System.Windows.Forms.Label()
        Me.ValueLabel33 = New System.Windows.Forms.Label()
        Me.InputBox19 = New System.Windows.Forms.TextBox()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.InputBox15 = New System.Windows.Forms.TextBox()
        Me.InputBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.InputBox17 = New System.Windows.Forms.TextBox()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.InputBox09 = New System.Windows.Forms.TextBox()
        Me.InputBox08 = New System.Windows.Forms.TextBox()
        Me.ValueLabel34 = New System.Windows.Forms.Label()
        Me.ValueLabel35 = New System.Windows.Forms.Label()
        Me.ValueLabel36 = New System.Windows.Forms.Label()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.InertiaLabel = New System.Windows.Forms.Label()
        Me.InertiaUnitLabel = New System.Windows.Forms.Label()
        Me.StressLabel = New System.Windows.Forms.Label()
        Me.LimitLabel = New System.Windows.Forms.Label()
        Me.LimitUnitLabel = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.InputBox03 = New System.Windows.Forms.TextBox()
        Me.FactorBox = New System.Windows.Forms.TextBox()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.InputBox01 = New System.Windows.Forms.TextBox()
        Me.InputBox04 = New System.Windows.Forms.TextBox()
        Me.ToleranceBox = New System.Windows.Forms.TextBox()
        Me.TextBox212 = New System.Windows.Forms.TextBox()
        Me.ResultBox = New System.Windows.Forms.TextBox()
        Me.LimitBox = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.DeflectionBox = New System.Windows.Forms.TextBox()
        Me.StressBox = New System.Windows.Forms.TextBox()
        Me.FactorLabel = New System.Windows.Forms.Label()
        Me.FactorUnitLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.NoteTextLabel = New System.Windows.Forms.Label()
        Me.RatioLabel = New System.Windows.Forms.Label()
        Me.RatioUnitLabel = New System.Windows.Forms.Label()
        Me.CheckLabel = New System.Windows.Forms.Label()
        Me.ValueLabel43 = New System.Windows.Forms.Label()
        Me.ValueLabel01 = New System.Windows.Forms.Label()
        Me.ValueLabel07 = New System.Windows.Forms.Label()
        Me.ValueLabel02 = New System.Windows.Forms.Label()
        Me.ValueLabel03 = New System.Windows.Forms.Label()
        Me.ValueLabel04 = New System.Windows.Forms.Label()
        Me.ValueLabel05 = New System.Windows.Forms.Label()
        Me.ValueLabel06 = New System.Windows.Forms.Label()
        Me.ValueLabel08 = New System.Windows.Forms.Label()
        Me.ValueLabel09 = New System.Windows.Forms.Label()
        Me.ValueLabel10 = New System.Windows.Forms.Label()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.SecondTabPage = New System.Windows.Forms.TabPage()
        Me.ThirdLabel = New System.Windows.Forms.Label()
        Me.FourthLabel = New System.Windows.Forms.Label()
        Me.ModulusUnitLabel = New System.Windows.Forms.Label()
        Me.LoadLabel = New System.Windows.Forms.Label()
        Me.LoadBox = New System.Windows.Forms.TextBox()
        Me.LoadUnitLabel = New System.Windows.Forms.Label()
        Me.SpanBox = New System.Windows.Forms.TextBox()
        Me.SpanLabel = New System.Windows.Forms.Label()
        Me.MaterialCombo = New System.Windows.Forms.ComboBox()
        Me.MaterialLabel = New System.Windows.Forms.Label()
        Me.SectionLabel = New System.Windows.Forms.Label()
        Me.SectionCombo = New System.Windows.Forms.ComboBox()
        Me.SectionUnitLabel = New System.Windows.Forms.Label()
        Me.ThicknessBox = New System.Windows.Forms.TextBox()
        Me.NormalWorkTextBox = New System.Windows.Forms.TextBox()
        Me.NormalLoadTextBox = New System.Windows.Forms.TextBox()
        Me.SpanGroup = New System.Windows.Forms.GroupBox()
        Me.SectionGroup = New System.Windows.Forms.GroupBox()
        Me.RightLabel = New System.Windows.Forms.Label()
        Me.SafetyLabel = New System.Windows.Forms.Label()
        Me.LoadLabel2 = New System.Windows.Forms.Label()
        Me.NormalLabel = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.RightTextBox = New System.Windows.Forms.TextBox()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.LeftTextBox = New System.Windows.Forms.TextBox()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MaterialGroup = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.FrontLabel = New System.Windows.Forms.Label()
        Me.RearLabel = New System.Windows.Forms.Label()
        Me.LeftLabel = New System.Windows.Forms.Label()
        Me.LabelSlot43 = New System.Windows.Forms.Label()
        Me.LabelSlot44 = New System.Windows.Forms.Label()
        Me.LabelSlot45 = New System.Windows.Forms.Label()
        Me.LabelSlot46 = New System.Windows.Forms.Label()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.Label06 = New System.Windows.Forms.Label()
        Me.Label07 = New System.Windows.Forms.Label()
        Me.Label08 = New System.Windows.Forms.Label()
        Me.Label09 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox08 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.RearTextBox = New System.Windows.Forms.TextBox()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot21 = New System.Windows.Forms.TextBox()
        Me.TextBox04 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.FrontTextBox = New System.Windows.Forms.TextBox()
        Me.Label412 = New System.Windows.Forms.Label()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox01 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SupportGroup = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.LabelSlot19 = New System.Windows.Forms.Label()
        Me.LabelSlot20 = New System.Windows.Forms.Label()
        Me.LabelSlot21 = New System.Windows.Forms.Label()
        Me.LabelSlot22 = New System.Windows.Forms.Label()
        Me.LabelSlot23 = New System.Windows.Forms.Label()
        Me.LabelSlot24 = New System.Windows.Forms.Label()
        Me.LabelSlot25 = New System.Windows.Forms.Label()
        Me.LabelSlot26 = New System.Windows.Forms.Label()
        Me.LabelSlot27 = New System.Windows.Forms.Label()
        Me.LabelSlot28 = New System.Windows.Forms.Label()
        Me.LabelSlot29 = New System.Windows.Forms.Label()
        Me.LabelSlot30 = New System.Windows.Forms.Label()
        Me.LabelSlot31 = New System.Windows.Forms.Label()
        Me.LabelSlot32 = New System.Windows.Forms.Label()
        Me.LabelSlot33 = New System.Windows.Forms.Label()
        Me.LabelSlot34 = New System.Windows.Forms.Label()
        Me.LabelSlot35 = New System.Windows.Forms.Label()
        Me.LabelSlot36 = New System.Windows.Forms.Label()
        Me.LabelSlot37 = New System.Windows.Forms.Label()
        Me.LabelSlot38 = New System.Windows.Forms.Label()
        Me.LabelSlot39 = New System.Windows.Forms.Label()
        Me.TextBoxSlot20 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot17 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot14 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot16 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot19 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.TextBoxSlot15 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot18 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot13 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot12 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot11 = New System.Windows.Forms.TextBox()
        Me.Label402 = New System.Windows.Forms.Label()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot09 = New System.Windows.Forms.TextBox()
        Me.TextBoxSlot10 = New System.Windows.Forms.TextBox()
        Me.LabelSlot40 = New System.Windows.Forms.Label()
        Me.LabelSlot41 = New System.Windows.Forms.Label()
        Me.LabelSlot42 = New System.Windows.Forms.Label()
        Me.ThicknessLabel = New System.Windows.Forms.Label()
        Me.ThicknessUnitLabel = New System.Windows.Forms.Label()
        Me.ModulusBox = New System.Windows.Forms.TextBox()
        Me.FirstTabPage.SuspendLayout()
        Me.InputGroup.SuspendLayout()
        Me.SummaryGroup.SuspendLayout()
        Me.ResultGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        Me.SpanGroup.SuspendLayout()
        Me.SectionGroup.SuspendLayout()
        Me.MaterialGroup.SuspendLayout()
        Me.SupportGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConfirmButton
        '
        resources.ApplyResources(Me.ConfirmButton, "napravaBu_Button")
        Me.ConfirmButton.Name = "napravaBu_Button"
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'FirstTabPage
        '
        Me.FirstTabPage.Controls.Add(Me.NormalWorkLabel)
        Me.FirstTabPage.Controls.Add(Me.NormalLoadLabel)
        Me.FirstTabPage.Controls.Add(Me.ModulusLabel)
        Me.FirstTabPage.Controls.Add(Me.HeightLabel)
        Me.FirstTabPage.Controls.Add(Me.HeightBox)
        Me.FirstTabPage.Controls.Add(Me.HeightUnitLabel)
        Me.FirstTabPage.Controls.Add(Me.DepthBox)
        Me.FirstTabPage.Controls.Add(Me.DepthLabel)
        Me.FirstTabPage.Controls.Add(Me.ModeCombo)
        Me.FirstTabPage.Controls.Add(Me.ModeLabel)
        Me.FirstTabPage.Controls.Add(Me.ValueLabel)
        Me.FirstTabPage.Controls.Add(Me.UnitCombo)
        Me.FirstTabPage.Controls.Add(Me.UnitLabel)
        Me.FirstTabPage.Controls.Add(Me.WidthBox)
        Me.FirstTabPage.Controls.Add(Me.SafetyTextBox)
        Me.FirstTabPage.Controls.Add(Me.LoadTextBox)
        Me.FirstTabPage.Controls.Add(Me.InputGroup)
        resources.ApplyResources(Me.FirstTabPage, "poljeVrataLt_TabPage")
        Me.FirstTabPage.Name = "poljeVrataLt_TabPage"
        Me.FirstTabPage.UseVisualStyleBackColor = True
        '
        'NormalWorkLabel
        '
        resources.ApplyResources(Me.NormalWorkLabel, "Label142")
        Me.NormalWorkLabel.Name = "Label142"
        '
        'NormalLoadLabel
        '
        resources.ApplyResources(Me.NormalLoadLabel, "Label150")
        Me.NormalLoadLabel.Name = "Label150"
        '
        'ModulusLabel
        '
        resources.ApplyResources(Me.ModulusLabel, "Label144")
        Me.ModulusLabel.Name = "Label144"
        '
        'HeightLabel
        '
        resources.ApplyResources(Me.HeightLabel, "Label123")
        Me.HeightLabel.Name = "Label123"
        '
        'HeightBox
        '
        Me.HeightBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.HeightBox, "sirVrataLt_TextBox")
        Me.HeightBox.Name = "sirVrataLt_TextBox"
        Me.HeightBox.Tag = "EMPTY"
        '
        'HeightUnitLabel
        '
        resources.ApplyResources(Me.HeightUnitLabel, "Label77")
        Me.HeightUnitLabel.Name = "Label77"
        '
        'DepthBox
        '
        Me.DepthBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.DepthBox, "vrstaVodiliceLt_TextBox")
        Me.DepthBox.Name = "vrstaVodiliceLt_TextBox"
        Me.DepthBox.Tag = "EMPTY"
        '
        'DepthLabel
        '
        resources.ApplyResources(Me.DepthLabel, "Label76")
        Me.DepthLabel.Name = "Label76"
        '
        'ModeCombo
        '
        Me.ModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeCombo.FormattingEnabled = True
        resources.ApplyResources(Me.ModeCombo, "proizvodjacVodilice_ComboBox")
        Me.ModeCombo.Name = "proizvodjacVodilice_ComboBox"
        Me.ModeCombo.Tag = "EMPTY"
        '
        'ModeLabel
        '
        resources.ApplyResources(Me.ModeLabel, "Label110")
        Me.ModeLabel.Name = "Label110"
        '
        'ValueLabel
        '
        resources.ApplyResources(Me.ValueLabel, "Label111")
        Me.ValueLabel.Name = "Label111"
        '
        'UnitCombo
        '
        Me.UnitCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitCombo.FormattingEnabled = True
        Me.UnitCombo.Items.AddRange(New Object() {resources.GetString("vrstaVodiliceDvoRed_ComboBox.Items"), resources.GetString("vrstaVodiliceDvoRed_ComboBox.Items1")})
        resources.ApplyResources(Me.UnitCombo, "vrstaVodiliceDvoRed_ComboBox")
        Me.UnitCombo.Name = "vrstaVodiliceDvoRed_ComboBox"
        Me.UnitCombo.Tag = "EMPTY"
        '
        'UnitLabel
        '
        resources.ApplyResources(Me.UnitLabel, "Label273")
        Me.UnitLabel.Name = "Label273"
        '
        'WidthBox
        '
        Me.WidthBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.WidthBox, "masa_TextBox")
        Me.WidthBox.Name = "masa_TextBox"
        Me.WidthBox.Tag = "EMPTY"
        '
        'SafetyTextBox
        '
        Me.SafetyTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.SafetyTextBox, "E_Qd_TextBox")
        Me.SafetyTextBox.Name = "E_Qd_TextBox"
        Me.SafetyTextBox.Tag = String.Empty
        '
        'LoadTextBox
        '
        Me.LoadTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.LoadTextBox, "S_Qd_TextBox")
        Me.LoadTextBox.Name = "S_Qd_TextBox"
        '
        'InputGroup
        '
        Me.InputGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InputGroup.Controls.Add(Me.SummaryGroup)
        Me.InputGroup.Controls.Add(Me.ResultGroup)
        Me.InputGroup.Controls.Add(Me.OptionsGroup)
        resources.ApplyResources(Me.InputGroup, "GroupBox28")
        Me.InputGroup.Name = "GroupBox28"
        Me.InputGroup.TabStop = False
        Me.InputGroup.Tag = "EMPTY"
        '
        'SummaryGroup
        '
        Me.SummaryGroup.BackColor = System.Drawing.SystemColors.Control
        Me.SummaryGroup.Controls.Add(Me.Label432)
        Me.SummaryGroup.Controls.Add(Me.Label44)
        Me.SummaryGroup.Controls.Add(Me.Label46)
        Me.SummaryGroup.Controls.Add(Me.Label47)
        Me.SummaryGroup.Controls.Add(Me.Label5)
        Me.SummaryGroup.Controls.Add(Me.Label7)
        Me.SummaryGroup.Controls.Add(Me.Label9)
        Me.SummaryGroup.Controls.Add(Me.Label102)
        Me.SummaryGroup.Controls.Add(Me.ValueLabel37)
        Me.SummaryGroup.Controls.Add(Me.ValueLabel38)
        Me.SummaryGroup.Controls.Add(Me.ValueLabel39)
        Me.SummaryGroup.Controls.Add(Me.ValueLabel40)
        Me.SummaryGroup.Controls.Add(Me.ValueLabel41)
        Me.SummaryGroup.Controls.Add(Me.ValueLabel42)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot01)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot02)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot03)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot04)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot05)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot06)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot07)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot08)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot09)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot10)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot11)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot12)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot13)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot14)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot15)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot08)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot05)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot02)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot04)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot07)
        Me.SummaryGroup.Controls.Add(Me.TextBox45)
        Me.SummaryGroup.Controls.Add(Me.Label332)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot03)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot06)
        Me.SummaryGroup.Controls.Add(Me.TextBoxSlot01)
        Me.SummaryGroup.Controls.Add(Me.TextBox8)
        Me.SummaryGroup.Controls.Add(Me.InputBox23)
        Me.SummaryGroup.Controls.Add(Me.InputBox22)
        Me.SummaryGroup.Controls.Add(Me.TextBox6)
        Me.SummaryGroup.Controls.Add(Me.TextBox48)
        Me.SummaryGroup.Controls.Add(Me.Label392)
        Me.SummaryGroup.Controls.Add(Me.InputBox20)
        Me.SummaryGroup.Controls.Add(Me.InputBox21)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot16)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot17)
        Me.SummaryGroup.Controls.Add(Me.LabelSlot18)
        resources.ApplyResources(Me.SummaryGroup, "poljeVrataDesno_GroupBox")
        Me.SummaryGroup.Name = "poljeVrataDesno_GroupBox"
        Me.SummaryGroup.TabStop = False
        '
        'Label432
        '
        resources.ApplyResources(Me.Label432, "Label432")
        Me.Label432.Name = "Label432"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        '
        'ValueLabel37
        '
        resources.ApplyResources(Me.ValueLabel37, "ValueLabel37")
        Me.ValueLabel37.Name = "ValueLabel37"
        '
        'ValueLabel38
        '
        resources.ApplyResources(Me.ValueLabel38, "ValueLabel38")
        Me.ValueLabel38.Name = "ValueLabel38"
        '
        'ValueLabel39
        '
        resources.ApplyResources(Me.ValueLabel39, "ValueLabel39")
        Me.ValueLabel39.Name = "ValueLabel39"
        '
        'ValueLabel40
        '
        resources.ApplyResources(Me.ValueLabel40, "ValueLabel40")
        Me.ValueLabel40.Name = "ValueLabel40"
        '
        'ValueLabel41
        '
        resources.ApplyResources(Me.ValueLabel41, "ValueLabel41")
        Me.ValueLabel41.Name = "ValueLabel41"
        '
        'ValueLabel42
        '
        resources.ApplyResources(Me.ValueLabel42, "ValueLabel42")
        Me.ValueLabel42.Name = "ValueLabel42"
        '
        'LabelSlot01
        '
        resources.ApplyResources(Me.LabelSlot01, "LabelSlot01")
        Me.LabelSlot01.Name = "LabelSlot01"
        '
        'LabelSlot02
        '
        resources.ApplyResources(Me.LabelSlot02, "LabelSlot02")
        Me.LabelSlot02.Name = "LabelSlot02"
        '
        'LabelSlot03
        '
        resources.ApplyResources(Me.LabelSlot03, "LabelSlot03")
        Me.LabelSlot03.Name = "LabelSlot03"
        '
        'LabelSlot04
        '
        resources.ApplyResources(Me.LabelSlot04, "LabelSlot04")
        Me.LabelSlot04.Name = "LabelSlot04"
        '
        'LabelSlot05
        '
        resources.ApplyResources(Me.LabelSlot05, "LabelSlot05")
        Me.LabelSlot05.Name = "LabelSlot05"
        '
        'LabelSlot06
        '
        resources.ApplyResources(Me.LabelSlot06, "LabelSlot06")
        Me.LabelSlot06.Name = "LabelSlot06"
        '
        'LabelSlot07
        '
        resources.ApplyResources(Me.LabelSlot07, "LabelSlot07")
        Me.LabelSlot07.Name = "LabelSlot07"
        '
        'LabelSlot08
        '
        resources.ApplyResources(Me.LabelSlot08, "LabelSlot08")
        Me.LabelSlot08.Name = "LabelSlot08"
        '
        'LabelSlot09
        '
        resources.ApplyResources(Me.LabelSlot09, "LabelSlot09")
        Me.LabelSlot09.Name = "LabelSlot09"
        '
        'LabelSlot10
        '
        resources.ApplyResources(Me.LabelSlot10, "LabelSlot10")
        Me.LabelSlot10.Name = "LabelSlot10"
        '
        'LabelSlot11
        '
        resources.ApplyResources(Me.LabelSlot11, "LabelSlot11")
        Me.LabelSlot11.Name = "LabelSlot11"
        '
        'LabelSlot12
        '
        resources.ApplyResources(Me.LabelSlot12, "LabelSlot12")
        Me.LabelSlot12.Name = "LabelSlot12"
        '
        'LabelSlot13
        '
        resources.ApplyResources(Me.LabelSlot13, "LabelSlot13")
        Me.LabelSlot13.Name = "LabelSlot13"
        '
        'LabelSlot14
        '
        resources.ApplyResources(Me.LabelSlot14, "LabelSlot14")
        Me.LabelSlot14.Name = "LabelSlot14"
        '
        'LabelSlot15
        '
        resources.ApplyResources(Me.LabelSlot15, "LabelSlot15")
        Me.LabelSlot15.Name = "LabelSlot15"
        '
        'TextBoxSlot08
        '
        Me.TextBoxSlot08.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot08, "TextBoxSlot08")
        Me.TextBoxSlot08.Name = "TextBoxSlot08"
        Me.TextBoxSlot08.Tag = "Tag01"
        '
        'TextBoxSlot05
        '
        Me.TextBoxSlot05.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot05, "TextBoxSlot05")
        Me.TextBoxSlot05.Name = "TextBoxSlot05"
        Me.TextBoxSlot05.Tag = "Tag02"
        '
        'TextBoxSlot02
        '
        Me.TextBoxSlot02.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot02, "TextBoxSlot02")
        Me.TextBoxSlot02.Name = "TextBoxSlot02"
        Me.TextBoxSlot02.Tag = "Tag03"
        '
        'TextBoxSlot04
        '
        Me.TextBoxSlot04.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot04, "TextBoxSlot04")
        Me.TextBoxSlot04.Name = "TextBoxSlot04"
        Me.TextBoxSlot04.Tag = "Tag04"
        '
        'TextBoxSlot07
        '
        Me.TextBoxSlot07.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot07, "TextBoxSlot07")
        Me.TextBoxSlot07.Name = "TextBoxSlot07"
        Me.TextBoxSlot07.Tag = "Tag05"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Tag = "Tag06"
        '
        'Label332
        '
        resources.ApplyResources(Me.Label332, "Label332")
        Me.Label332.ForeColor = System.Drawing.Color.Red
        Me.Label332.Name = "Label332"
        Me.Label332.Tag = "Tag07"
        '
        'TextBoxSlot03
        '
        Me.TextBoxSlot03.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot03, "TextBoxSlot03")
        Me.TextBoxSlot03.Name = "TextBoxSlot03"
        Me.TextBoxSlot03.Tag = "Tag08"
        '
        'TextBoxSlot06
        '
        Me.TextBoxSlot06.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot06, "TextBoxSlot06")
        Me.TextBoxSlot06.Name = "TextBoxSlot06"
        Me.TextBoxSlot06.Tag = "Tag09"
        '
        'TextBoxSlot01
        '
        Me.TextBoxSlot01.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot01, "TextBoxSlot01")
        Me.TextBoxSlot01.Name = "TextBoxSlot01"
        Me.TextBoxSlot01.Tag = "Tag10"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Tag = "Tag11"
        '
        'InputBox23
        '
        Me.InputBox23.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox23, "InputBox23")
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Tag = "Tag12"
        '
        'InputBox22
        '
        Me.InputBox22.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox22, "InputBox22")
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Tag = "Tag13"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Tag = "Tag14"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Tag = "Tag15"
        '
        'Label392
        '
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.ForeColor = System.Drawing.Color.Red
        Me.Label392.Name = "Label392"
        Me.Label392.Tag = "Tag07"
        '
        'InputBox20
        '
        Me.InputBox20.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox20, "InputBox20")
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Tag = "Tag16"
        '
        'InputBox21
        '
        Me.InputBox21.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox21, "InputBox21")
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Tag = "Tag17"
        '
        'LabelSlot16
        '
        resources.ApplyResources(Me.LabelSlot16, "LabelSlot16")
        Me.LabelSlot16.Name = "LabelSlot16"
        '
        'LabelSlot17
        '
        resources.ApplyResources(Me.LabelSlot17, "LabelSlot17")
        Me.LabelSlot17.Name = "LabelSlot17"
        '
        'LabelSlot18
        '
        resources.ApplyResources(Me.LabelSlot18, "LabelSlot18")
        Me.LabelSlot18.Name = "LabelSlot18"
        '
        'ResultGroup
        '
        Me.ResultGroup.BackColor = System.Drawing.SystemColors.Control
        Me.ResultGroup.Controls.Add(Me.Label49)
        Me.ResultGroup.Controls.Add(Me.Label50)
        Me.ResultGroup.Controls.Add(Me.Label52)
        Me.ResultGroup.Controls.Add(Me.Label53)
        Me.ResultGroup.Controls.Add(Me.ValueLabel11)
        Me.ResultGroup.Controls.Add(Me.ValueLabel12)
        Me.ResultGroup.Controls.Add(Me.ValueLabel13)
        Me.ResultGroup.Controls.Add(Me.ValueLabel14)
        Me.ResultGroup.Controls.Add(Me.ValueLabel15)
        Me.ResultGroup.Controls.Add(Me.ValueLabel16)
        Me.ResultGroup.Controls.Add(Me.ValueLabel17)
        Me.ResultGroup.Controls.Add(Me.ValueLabel18)
        Me.ResultGroup.Controls.Add(Me.ValueLabel19)
        Me.ResultGroup.Controls.Add(Me.ValueLabel20)
        Me.ResultGroup.Controls.Add(Me.ValueLabel21)
        Me.ResultGroup.Controls.Add(Me.ValueLabel22)
        Me.ResultGroup.Controls.Add(Me.ValueLabel23)
        Me.ResultGroup.Controls.Add(Me.ValueLabel24)
        Me.ResultGroup.Controls.Add(Me.ValueLabel25)
        Me.ResultGroup.Controls.Add(Me.ValueLabel26)
        Me.ResultGroup.Controls.Add(Me.ValueLabel27)
        Me.ResultGroup.Controls.Add(Me.ValueLabel28)
        Me.ResultGroup.Controls.Add(Me.ValueLabel29)
        Me.ResultGroup.Controls.Add(Me.ValueLabel30)
        Me.ResultGroup.Controls.Add(Me.ValueLabel31)
        Me.ResultGroup.Controls.Add(Me.ValueLabel32)
        Me.ResultGroup.Controls.Add(Me.ValueLabel33)
        Me.ResultGroup.Controls.Add(Me.InputBox19)
        Me.ResultGroup.Controls.Add(Me.InputBox16)
        Me.ResultGroup.Controls.Add(Me.InputBox13)
        Me.ResultGroup.Controls.Add(Me.InputBox15)
        Me.ResultGroup.Controls.Add(Me.InputBox18)
        Me.ResultGroup.Controls.Add(Me.TextBox51)
        Me.ResultGroup.Controls.Add(Me.Label322)
        Me.ResultGroup.Controls.Add(Me.InputBox14)
        Me.ResultGroup.Controls.Add(Me.InputBox17)
        Me.ResultGroup.Controls.Add(Me.InputBox12)
        Me.ResultGroup.Controls.Add(Me.InputBox07)
        Me.ResultGroup.Controls.Add(Me.InputBox11)
        Me.ResultGroup.Controls.Add(Me.InputBox10)
        Me.ResultGroup.Controls.Add(Me.TextBox54)
        Me.ResultGroup.Controls.Add(Me.Label382)
        Me.ResultGroup.Controls.Add(Me.InputBox09)
        Me.ResultGroup.Controls.Add(Me.InputBox08)
        Me.ResultGroup.Controls.Add(Me.ValueLabel34)
        Me.ResultGroup.Controls.Add(Me.ValueLabel35)
        Me.ResultGroup.Controls.Add(Me.ValueLabel36)
        resources.ApplyResources(Me.ResultGroup, "poljeVrataLijevo_GroupBox")
        Me.ResultGroup.Name = "poljeVrataLijevo_GroupBox"
        Me.ResultGroup.TabStop = False
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        '
        'ValueLabel11
        '
        resources.ApplyResources(Me.ValueLabel11, "ValueLabel11")
        Me.ValueLabel11.Name = "ValueLabel11"
        '
        'ValueLabel12
        '
        resources.ApplyResources(Me.ValueLabel12, "ValueLabel12")
        Me.ValueLabel12.Name = "ValueLabel12"
        '
        'ValueLabel13
        '
        resources.ApplyResources(Me.ValueLabel13, "ValueLabel13")
        Me.ValueLabel13.Name = "ValueLabel13"
        '
        'ValueLabel14
        '
        resources.ApplyResources(Me.ValueLabel14, "ValueLabel14")
        Me.ValueLabel14.Name = "ValueLabel14"
        '
        'ValueLabel15
        '
        resources.ApplyResources(Me.ValueLabel15, "ValueLabel15")
        Me.ValueLabel15.Name = "ValueLabel15"
        '
        'ValueLabel16
        '
        resources.ApplyResources(Me.ValueLabel16, "ValueLabel16")
        Me.ValueLabel16.Name = "ValueLabel16"
        '
        'ValueLabel17
        '
        resources.ApplyResources(Me.ValueLabel17, "ValueLabel17")
        Me.ValueLabel17.Name = "ValueLabel17"
        '
        'ValueLabel18
        '
        resources.ApplyResources(Me.ValueLabel18, "ValueLabel18")
        Me.ValueLabel18.Name = "ValueLabel18"
        '
        'ValueLabel19
        '
        resources.ApplyResources(Me.ValueLabel19, "ValueLabel19")
        Me.ValueLabel19.Name = "ValueLabel19"
        '
        'ValueLabel20
        '
        resources.ApplyResources(Me.ValueLabel20, "ValueLabel20")
        Me.ValueLabel20.Name = "ValueLabel20"
        '
        'ValueLabel21
        '
        resources.ApplyResources(Me.ValueLabel21, "ValueLabel21")
        Me.ValueLabel21.Name = "ValueLabel21"
        '
        'ValueLabel22
        '
        resources.ApplyResources(Me.ValueLabel22, "ValueLabel22")
        Me.ValueLabel22.Name = "ValueLabel22"
        '
        'ValueLabel23
        '
        resources.ApplyResources(Me.ValueLabel23, "ValueLabel23")
        Me.ValueLabel23.Name = "ValueLabel23"
        '
        'ValueLabel24
        '
        resources.ApplyResources(Me.ValueLabel24, "ValueLabel24")
        Me.ValueLabel24.Name = "ValueLabel24"
        '
        'ValueLabel25
        '
        resources.ApplyResources(Me.ValueLabel25, "ValueLabel25")
        Me.ValueLabel25.Name = "ValueLabel25"
        '
        'ValueLabel26
        '
        resources.ApplyResources(Me.ValueLabel26, "ValueLabel26")
        Me.ValueLabel26.Name = "ValueLabel26"
        '
        'ValueLabel27
        '
        resources.ApplyResources(Me.ValueLabel27, "ValueLabel27")
        Me.ValueLabel27.Name = "ValueLabel27"
        '
        'ValueLabel28
        '
        resources.ApplyResources(Me.ValueLabel28, "ValueLabel28")
        Me.ValueLabel28.Name = "ValueLabel28"
        '
        'ValueLabel29
        '
        resources.ApplyResources(Me.ValueLabel29, "ValueLabel29")
        Me.ValueLabel29.Name = "ValueLabel29"
        '
        'ValueLabel30
        '
        resources.ApplyResources(Me.ValueLabel30, "ValueLabel30")
        Me.ValueLabel30.Name = "ValueLabel30"
        '
        'ValueLabel31
        '
        resources.ApplyResources(Me.ValueLabel31, "ValueLabel31")
        Me.ValueLabel31.Name = "ValueLabel31"
        '
        'ValueLabel32
        '
        resources.ApplyResources(Me.ValueLabel32, "ValueLabel32")
        Me.ValueLabel32.Name = "ValueLabel32"
        '
        'ValueLabel33
        '
        resources.ApplyResources(Me.ValueLabel33, "ValueLabel33")
        Me.ValueLabel33.Name = "ValueLabel33"
        '
        'InputBox19
        '
        Me.InputBox19.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox19, "InputBox19")
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Tag = "Tag01"
        '
        'InputBox16
        '
        Me.InputBox16.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox16, "InputBox16")
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Tag = "Tag02"
        '
        'InputBox13
        '
        Me.InputBox13.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox13, "InputBox13")
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Tag = "Tag03"
        '
        'InputBox15
        '
        Me.InputBox15.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox15, "InputBox15")
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Tag = "Tag04"
        '
        'InputBox18
        '
        Me.InputBox18.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox18, "InputBox18")
        Me.InputBox18.Name = "InputBox18"
        Me.InputBox18.Tag = "Tag05"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Tag = "Tag06"
        '
        'Label322
        '
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.ForeColor = System.Drawing.Color.Red
        Me.Label322.Name = "Label322"
        Me.Label322.Tag = "Tag07"
        '
        'InputBox14
        '
        Me.InputBox14.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox14, "InputBox14")
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Tag = "Tag08"
        '
        'InputBox17
        '
        Me.InputBox17.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox17, "InputBox17")
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Tag = "Tag09"
        '
        'InputBox12
        '
        Me.InputBox12.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox12, "InputBox12")
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Tag = "Tag18"
        '
        'InputBox07
        '
        Me.InputBox07.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox07, "InputBox07")
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Tag = "Tag11"
        '
        'InputBox11
        '
        Me.InputBox11.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox11, "InputBox11")
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Tag = "Tag12"
        '
        'InputBox10
        '
        Me.InputBox10.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox10, "InputBox10")
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Tag = "Tag13"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Tag = "Tag15"
        '
        'Label382
        '
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.ForeColor = System.Drawing.Color.Red
        Me.Label382.Name = "Label382"
        Me.Label382.Tag = "Tag07"
        '
        'InputBox09
        '
        Me.InputBox09.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox09, "InputBox09")
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Tag = "Tag17"
        '
        'InputBox08
        '
        Me.InputBox08.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox08, "InputBox08")
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Tag = "Tag16"
        '
        'ValueLabel34
        '
        resources.ApplyResources(Me.ValueLabel34, "ValueLabel34")
        Me.ValueLabel34.Name = "ValueLabel34"
        '
        'ValueLabel35
        '
        resources.ApplyResources(Me.ValueLabel35, "ValueLabel35")
        Me.ValueLabel35.Name = "ValueLabel35"
        '
        'ValueLabel36
        '
        resources.ApplyResources(Me.ValueLabel36, "ValueLabel36")
        Me.ValueLabel36.Name = "ValueLabel36"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.SystemColors.Control
        Me.OptionsGroup.Controls.Add(Me.Label55)
        Me.OptionsGroup.Controls.Add(Me.Label56)
        Me.OptionsGroup.Controls.Add(Me.Label58)
        Me.OptionsGroup.Controls.Add(Me.Label59)
        Me.OptionsGroup.Controls.Add(Me.Label202)
        Me.OptionsGroup.Controls.Add(Me.Label222)
        Me.OptionsGroup.Controls.Add(Me.InertiaLabel)
        Me.OptionsGroup.Controls.Add(Me.InertiaUnitLabel)
        Me.OptionsGroup.Controls.Add(Me.StressLabel)
        Me.OptionsGroup.Controls.Add(Me.LimitLabel)
        Me.OptionsGroup.Controls.Add(Me.LimitUnitLabel)
        Me.OptionsGroup.Controls.Add(Me.ResultLabel)
        Me.OptionsGroup.Controls.Add(Me.InputBox06)
        Me.OptionsGroup.Controls.Add(Me.InputBox03)
        Me.OptionsGroup.Controls.Add(Me.FactorBox)
        Me.OptionsGroup.Controls.Add(Me.InputBox02)
        Me.OptionsGroup.Controls.Add(Me.InputBox05)
        Me.OptionsGroup.Controls.Add(Me.TextBox57)
        Me.OptionsGroup.Controls.Add(Me.Label312)
        Me.OptionsGroup.Controls.Add(Me.InputBox01)
        Me.OptionsGroup.Controls.Add(Me.InputBox04)
        Me.OptionsGroup.Controls.Add(Me.ToleranceBox)
        Me.OptionsGroup.Controls.Add(Me.TextBox212)
        Me.OptionsGroup.Controls.Add(Me.ResultBox)
        Me.OptionsGroup.Controls.Add(Me.LimitBox)
        Me.OptionsGroup.Controls.Add(Me.TextBox60)
        Me.OptionsGroup.Controls.Add(Me.Label372)
        Me.OptionsGroup.Controls.Add(Me.DeflectionBox)
        Me.OptionsGroup.Controls.Add(Me.StressBox)
        Me.OptionsGroup.Controls.Add(Me.FactorLabel)
        Me.OptionsGroup.Controls.Add(Me.FactorUnitLabel)
        Me.OptionsGroup.Controls.Add(Me.NoteLabel)
        Me.OptionsGroup.Controls.Add(Me.NoteTextLabel)
        Me.OptionsGroup.Controls.Add(Me.RatioLabel)
        Me.OptionsGroup.Controls.Add(Me.RatioUnitLabel)
        Me.OptionsGroup.Controls.Add(Me.CheckLabel)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel43)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel01)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel07)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel02)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel03)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel04)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel05)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel06)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel08)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel09)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel10)
        resources.ApplyResources(Me.OptionsGroup, "sirVrataLt_GroupBox")
        Me.OptionsGroup.Name = "sirVrataLt_GroupBox"
        Me.OptionsGroup.TabStop = False
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        '
        'Label222
        '
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.Name = "Label222"
        '
        'InertiaLabel
        '
        resources.ApplyResources(Me.InertiaLabel, "InertiaLabel")
        Me.InertiaLabel.Name = "InertiaLabel"
        '
        'InertiaUnitLabel
        '
        resources.ApplyResources(Me.InertiaUnitLabel, "InertiaUnitLabel")
        Me.InertiaUnitLabel.Name = "InertiaUnitLabel"
        '
        'StressLabel
        '
        resources.ApplyResources(Me.StressLabel, "StressLabel")
        Me.StressLabel.Name = "StressLabel"
        '
        'LimitLabel
        '
        resources.ApplyResources(Me.LimitLabel, "LimitLabel")
        Me.LimitLabel.Name = "LimitLabel"
        '
        'LimitUnitLabel
        '
        resources.ApplyResources(Me.LimitUnitLabel, "LimitUnitLabel")
        Me.LimitUnitLabel.Name = "LimitUnitLabel"
        '
        'ResultLabel
        '
        resources.ApplyResources(Me.ResultLabel, "ResultLabel")
        Me.ResultLabel.Name = "ResultLabel"
        '
        'InputBox06
        '
        Me.InputBox06.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox06, "InputBox06")
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Tag = "Tag01"
        '
        'InputBox03
        '
        Me.InputBox03.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox03, "InputBox03")
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Tag = "Tag02"
        '
        'FactorBox
        '
        Me.FactorBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.FactorBox, "FactorBox")
        Me.FactorBox.Name = "FactorBox"
        Me.FactorBox.Tag = "Tag03"
        '
        'InputBox02
        '
        Me.InputBox02.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox02, "InputBox02")
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Tag = "Tag04"
        '
        'InputBox05
        '
        Me.InputBox05.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox05, "InputBox05")
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Tag = "Tag05"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Tag = "Tag06"
        '
        'Label312
        '
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.ForeColor = System.Drawing.Color.Red
        Me.Label312.Name = "Label312"
        Me.Label312.Tag = "Tag07"
        '
        'InputBox01
        '
        Me.InputBox01.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox01, "InputBox01")
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Tag = "Tag08"
        '
        'InputBox04
        '
        Me.InputBox04.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.InputBox04, "InputBox04")
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Tag = "Tag09"
        '
        'ToleranceBox
        '
        Me.ToleranceBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ToleranceBox, "ToleranceBox")
        Me.ToleranceBox.Name = "ToleranceBox"
        Me.ToleranceBox.Tag = "Tag10"
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox212, "TextBox212")
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Tag = "Tag11"
        '
        'ResultBox
        '
        Me.ResultBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ResultBox, "ResultBox")
        Me.ResultBox.Name = "ResultBox"
        Me.ResultBox.Tag = "Tag12"
        '
        'LimitBox
        '
        Me.LimitBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.LimitBox, "LimitBox")
        Me.LimitBox.Name = "LimitBox"
        Me.LimitBox.Tag = "Tag13"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox60, "TextBox60")
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Tag = "Tag15"
        '
        'Label372
        '
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.ForeColor = System.Drawing.Color.Red
        Me.Label372.Name = "Label372"
        Me.Label372.Tag = "Tag07"
        '
        'DeflectionBox
        '
        Me.DeflectionBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.DeflectionBox, "DeflectionBox")
        Me.DeflectionBox.Name = "DeflectionBox"
        Me.DeflectionBox.Tag = "Tag17"
        '
        'StressBox
        '
        Me.StressBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.StressBox, "StressBox")
        Me.StressBox.Name = "StressBox"
        Me.StressBox.Tag = "Tag16"
        '
        'FactorLabel
        '
        resources.ApplyResources(Me.FactorLabel, "FactorLabel")
        Me.FactorLabel.Name = "FactorLabel"
        '
        'FactorUnitLabel
        '
        resources.ApplyResources(Me.FactorUnitLabel, "FactorUnitLabel")
        Me.FactorUnitLabel.Name = "FactorUnitLabel"
        '
        'NoteLabel
        '
        resources.ApplyResources(Me.NoteLabel, "NoteLabel")
        Me.NoteLabel.Name = "NoteLabel"
        '
        'NoteTextLabel
        '
        resources.ApplyResources(Me.NoteTextLabel, "NoteTextLabel")
        Me.NoteTextLabel.Name = "NoteTextLabel"
        '
        'RatioLabel
        '
        resources.ApplyResources(Me.RatioLabel, "RatioLabel")
        Me.RatioLabel.Name = "RatioLabel"
        '
        'RatioUnitLabel
        '
        resources.ApplyResources(Me.RatioUnitLabel, "RatioUnitLabel")
        Me.RatioUnitLabel.Name = "RatioUnitLabel"
        '
        'CheckLabel
        '
        resources.ApplyResources(Me.CheckLabel, "CheckLabel")
        Me.CheckLabel.Name = "CheckLabel"
        '
        'ValueLabel43
        '
        resources.ApplyResources(Me.ValueLabel43, "ValueLabel43")
        Me.ValueLabel43.Name = "ValueLabel43"
        '
        'ValueLabel01
        '
        resources.ApplyResources(Me.ValueLabel01, "ValueLabel01")
        Me.ValueLabel01.Name = "ValueLabel01"
        '
        'ValueLabel07
        '
        resources.ApplyResources(Me.ValueLabel07, "ValueLabel07")
        Me.ValueLabel07.Name = "ValueLabel07"
        '
        'ValueLabel02
        '
        resources.ApplyResources(Me.ValueLabel02, "ValueLabel02")
        Me.ValueLabel02.Name = "ValueLabel02"
        '
        'ValueLabel03
        '
        resources.ApplyResources(Me.ValueLabel03, "ValueLabel03")
        Me.ValueLabel03.Name = "ValueLabel03"
        '
        'ValueLabel04
        '
        resources.ApplyResources(Me.ValueLabel04, "ValueLabel04")
        Me.ValueLabel04.Name = "ValueLabel04"
        '
        'ValueLabel05
        '
        resources.ApplyResources(Me.ValueLabel05, "ValueLabel05")
        Me.ValueLabel05.Name = "ValueLabel05"
        '
        'ValueLabel06
        '
        resources.ApplyResources(Me.ValueLabel06, "ValueLabel06")
        Me.ValueLabel06.Name = "ValueLabel06"
        '
        'ValueLabel08
        '
        resources.ApplyResources(Me.ValueLabel08, "ValueLabel08")
        Me.ValueLabel08.Name = "ValueLabel08"
        '
        'ValueLabel09
        '
        resources.ApplyResources(Me.ValueLabel09, "ValueLabel09")
        Me.ValueLabel09.Name = "ValueLabel09"
        '
        'ValueLabel10
        '
        resources.ApplyResources(Me.ValueLabel10, "ValueLabel10")
        Me.ValueLabel10.Name = "ValueLabel10"
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.FirstTabPage)
        Me.MainTabs.Controls.Add(Me.SecondTabPage)
        resources.ApplyResources(Me.MainTabs, "MainTabs")
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        '
        'SecondTabPage
        '
        Me.SecondTabPage.Controls.Add(Me.ThirdLabel)
        Me.SecondTabPage.Controls.Add(Me.FourthLabel)
        Me.SecondTabPage.Controls.Add(Me.ModulusUnitLabel)
        Me.SecondTabPage.Controls.Add(Me.LoadLabel)
        Me.SecondTabPage.Controls.Add(Me.LoadBox)
        Me.SecondTabPage.Controls.Add(Me.LoadUnitLabel)
        Me.SecondTabPage.Controls.Add(Me.SpanBox)
        Me.SecondTabPage.Controls.Add(Me.SpanLabel)
        Me.SecondTabPage.Controls.Add(Me.MaterialCombo)
        Me.SecondTabPage.Controls.Add(Me.MaterialLabel)
        Me.SecondTabPage.Controls.Add(Me.SectionLabel)
        Me.SecondTabPage.Controls.Add(Me.SectionCombo)
        Me.SecondTabPage.Controls.Add(Me.SectionUnitLabel)
        Me.SecondTabPage.Controls.Add(Me.ThicknessBox)
        Me.SecondTabPage.Controls.Add(Me.NormalWorkTextBox)
        Me.SecondTabPage.Controls.Add(Me.NormalLoadTextBox)
        Me.SecondTabPage.Controls.Add(Me.SpanGroup)
        resources.ApplyResources(Me.SecondTabPage, "SecondTabPage")
        Me.SecondTabPage.Name = "SecondTabPage"
        Me.SecondTabPage.UseVisualStyleBackColor = True
        '
        'ThirdLabel
        '
        resources.ApplyResources(Me.ThirdLabel, "ThirdLabel")
        Me.ThirdLabel.Name = "ThirdLabel"
        '
        'FourthLabel
        '
        resources.ApplyResources(Me.FourthLabel, "FourthLabel")
        Me.FourthLabel.Name = "FourthLabel"
        '
        'ModulusUnitLabel
        '
        resources.ApplyResources(Me.ModulusUnitLabel, "ModulusUnitLabel")
        Me.ModulusUnitLabel.Name = "ModulusUnitLabel"
        '
        'LoadLabel
        '
        resources.ApplyResources(Me.LoadLabel, "LoadLabel")
        Me.LoadLabel.Name = "LoadLabel"
        '
        'LoadBox
        '
        Me.LoadBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.LoadBox, "LoadBox")
        Me.LoadBox.Name = "LoadBox"
        Me.LoadBox.Tag = "EMPTY"
        '
        'LoadUnitLabel
        '
        resources.ApplyResources(Me.LoadUnitLabel, "LoadUnitLabel")
        Me.LoadUnitLabel.Name = "LoadUnitLabel"
        '
        'SpanBox
        '
        Me.SpanBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.SpanBox, "SpanBox")
        Me.SpanBox.Name = "SpanBox"
        Me.SpanBox.Tag = "EMPTY"
        '
        'SpanLabel
        '
        resources.ApplyResources(Me.SpanLabel, "SpanLabel")
        Me.SpanLabel.Name = "SpanLabel"
        '
        'MaterialCombo
        '
        Me.MaterialCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialCombo.FormattingEnabled = True
        resources.ApplyResources(Me.MaterialCombo, "MaterialCombo")
        Me.MaterialCombo.Name = "MaterialCombo"
        Me.MaterialCombo.Tag = "EMPTY"
        '
        'MaterialLabel
        '
        resources.ApplyResources(Me.MaterialLabel, "MaterialLabel")
        Me.MaterialLabel.Name = "MaterialLabel"
        '
        'SectionLabel
        '
        resources.ApplyResources(Me.SectionLabel, "SectionLabel")
        Me.SectionLabel.Name = "SectionLabel"
        '
        'SectionCombo
        '
        Me.SectionCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SectionCombo.FormattingEnabled = True
        Me.SectionCombo.Items.AddRange(New Object() {resources.GetString("SectionCombo.Items"), resources.GetString("SectionCombo.Items1")})
        resources.ApplyResources(Me.SectionCombo, "SectionCombo")
        Me.SectionCombo.Name = "SectionCombo"
        Me.SectionCombo.Tag = "EMPTY"
        '
        'SectionUnitLabel
        '
        resources.ApplyResources(Me.SectionUnitLabel, "SectionUnitLabel")
        Me.SectionUnitLabel.Name = "SectionUnitLabel"
        '
        'ThicknessBox
        '
        Me.ThicknessBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ThicknessBox, "ThicknessBox")
        Me.ThicknessBox.Name = "ThicknessBox"
        Me.ThicknessBox.Tag = "EMPTY"
        '
        'NormalWorkTextBox
        '
        Me.NormalWorkTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.NormalWorkTextBox, "NormalWorkTextBox")
        Me.NormalWorkTextBox.Name = "NormalWorkTextBox"
        Me.NormalWorkTextBox.Tag = String.Empty
        '
        'NormalLoadTextBox
        '
        Me.NormalLoadTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.NormalLoadTextBox, "NormalLoadTextBox")
        Me.NormalLoadTextBox.Name = "NormalLoadTextBox"
        '
        'SpanGroup
        '
        Me.SpanGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpanGroup.Controls.Add(Me.SectionGroup)
        Me.SpanGroup.Controls.Add(Me.MaterialGroup)
        Me.SpanGroup.Controls.Add(Me.SupportGroup)
        resources.ApplyResources(Me.SpanGroup, "SpanGroup")
        Me.SpanGroup.Name = "SpanGroup"
        Me.SpanGroup.TabStop = False
        Me.SpanGroup.Tag = "EMPTY"
        '
        'SectionGroup
        '
        Me.SectionGroup.BackColor = System.Drawing.SystemColors.Control
        Me.SectionGroup.Controls.Add(Me.RightLabel)
        Me.SectionGroup.Controls.Add(Me.SafetyLabel)
        Me.SectionGroup.Controls.Add(Me.LoadLabel2)
        Me.SectionGroup.Controls.Add(Me.NormalLabel)
        Me.SectionGroup.Controls.Add(Me.Label112)
        Me.SectionGroup.Controls.Add(Me.Label132)
        Me.SectionGroup.Controls.Add(Me.Label152)
        Me.SectionGroup.Controls.Add(Me.Label162)
        Me.SectionGroup.Controls.Add(Me.Label23)
        Me.SectionGroup.Controls.Add(Me.Label24)
        Me.SectionGroup.Controls.Add(Me.Label25)
        Me.SectionGroup.Controls.Add(Me.Label26)
        Me.SectionGroup.Controls.Add(Me.Label27)
        Me.SectionGroup.Controls.Add(Me.Label28)
        Me.SectionGroup.Controls.Add(Me.Label29)
        Me.SectionGroup.Controls.Add(Me.Label30)
        Me.SectionGroup.Controls.Add(Me.Label31)
        Me.SectionGroup.Controls.Add(Me.Label32)
        Me.SectionGroup.Controls.Add(Me.Label33)
        Me.SectionGroup.Controls.Add(Me.Label34)
        Me.SectionGroup.Controls.Add(Me.Label35)
        Me.SectionGroup.Controls.Add(Me.Label36)
        Me.SectionGroup.Controls.Add(Me.Label37)
        Me.SectionGroup.Controls.Add(Me.Label38)
        Me.SectionGroup.Controls.Add(Me.Label39)
        Me.SectionGroup.Controls.Add(Me.Label40)
        Me.SectionGroup.Controls.Add(Me.Label41)
        Me.SectionGroup.Controls.Add(Me.Label42)
        Me.SectionGroup.Controls.Add(Me.Label43)
        Me.SectionGroup.Controls.Add(Me.TextBox1)
        Me.SectionGroup.Controls.Add(Me.TextBox21)
        Me.SectionGroup.Controls.Add(Me.TextBox18)
        Me.SectionGroup.Controls.Add(Me.TextBox20)
        Me.SectionGroup.Controls.Add(Me.TextBox23)
        Me.SectionGroup.Controls.Add(Me.RightTextBox)
        Me.SectionGroup.Controls.Add(Me.Label362)
        Me.SectionGroup.Controls.Add(Me.TextBox19)
        Me.SectionGroup.Controls.Add(Me.TextBox22)
        Me.SectionGroup.Controls.Add(Me.TextBox17)
        Me.SectionGroup.Controls.Add(Me.TextBox142)
        Me.SectionGroup.Controls.Add(Me.TextBox16)
        Me.SectionGroup.Controls.Add(Me.TextBox15)
        Me.SectionGroup.Controls.Add(Me.TextBox122)
        Me.SectionGroup.Controls.Add(Me.LeftTextBox)
        Me.SectionGroup.Controls.Add(Me.Label422)
        Me.SectionGroup.Controls.Add(Me.TextBox13)
        Me.SectionGroup.Controls.Add(Me.TextBox14)
        Me.SectionGroup.Controls.Add(Me.Label2)
        Me.SectionGroup.Controls.Add(Me.Label3)
        Me.SectionGroup.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.SectionGroup, "SectionGroup")
        Me.SectionGroup.Name = "SectionGroup"
        Me.SectionGroup.TabStop = False
        Me.SectionGroup.Tag = String.Empty
        '
        'RightLabel
        '
        resources.ApplyResources(Me.RightLabel, "RightLabel")
        Me.RightLabel.Name = "RightLabel"
        Me.RightLabel.Tag = "Tag19"
        '
        'SafetyLabel
        '
        resources.ApplyResources(Me.SafetyLabel, "SafetyLabel")
        Me.SafetyLabel.Name = "SafetyLabel"
        Me.SafetyLabel.Tag = "Tag19"
        '
        'LoadLabel2
        '
        resources.ApplyResources(Me.LoadLabel2, "LoadLabel2")
        Me.LoadLabel2.Name = "LoadLabel2"
        Me.LoadLabel2.Tag = "Tag19"
        '
        'NormalLabel
        '
        resources.ApplyResources(Me.NormalLabel, "NormalLabel")
        Me.NormalLabel.Name = "NormalLabel"
        Me.NormalLabel.Tag = "Tag19"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
        Me.Label112.Tag = "Tag19"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        Me.Label132.Tag = "Tag19"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.Name = "Label152"
        Me.Label152.Tag = "Tag19"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.Name = "Label162"
        Me.Label162.Tag = "Tag19"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.Label23.Tag = "Tag19"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.Label24.Tag = "Tag19"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.Label25.Tag = "Tag19"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.Label26.Tag = "Tag19"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        Me.Label27.Tag = "Tag19"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        Me.Label28.Tag = "Tag19"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        Me.Label29.Tag = "Tag19"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        Me.Label30.Tag = "Tag19"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        Me.Label31.Tag = "Tag19"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        Me.Label32.Tag = "Tag19"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        Me.Label33.Tag = "Tag19"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        Me.Label34.Tag = "Tag19"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        Me.Label35.Tag = "Tag19"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        Me.Label36.Tag = "Tag19"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        Me.Label37.Tag = "Tag19"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        Me.Label38.Tag = "Tag19"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        Me.Label39.Tag = "Tag19"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        Me.Label40.Tag = "Tag19"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        Me.Label41.Tag = "Tag19"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        Me.Label42.Tag = "Tag19"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        Me.Label43.Tag = "Tag19"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Tag = "Tag20"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Tag = "Tag21"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Tag = "Tag22"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Tag = "Tag23"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Tag = "Tag24"
        '
        'RightTextBox
        '
        Me.RightTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.RightTextBox, "RightTextBox")
        Me.RightTextBox.Name = "RightTextBox"
        Me.RightTextBox.Tag = "Tag06"
        '
        'Label362
        '
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.ForeColor = System.Drawing.Color.Red
        Me.Label362.Name = "Label362"
        Me.Label362.Tag = "Tag25"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Tag = "Tag26"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Tag = "Tag27"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Tag = "Tag28"
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox142, "TextBox142")
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Tag = "Tag29"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Tag = "Tag30"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Tag = "Tag31"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox122, "TextBox122")
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Tag = "Tag32"
        '
        'LeftTextBox
        '
        Me.LeftTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.LeftTextBox, "LeftTextBox")
        Me.LeftTextBox.Name = "LeftTextBox"
        Me.LeftTextBox.Tag = "Tag33"
        '
        'Label422
        '
        resources.ApplyResources(Me.Label422, "Label422")
        Me.Label422.ForeColor = System.Drawing.Color.Red
        Me.Label422.Name = "Label422"
        Me.Label422.Tag = "Tag25"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Tag = "Tag34"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Tag = "Tag35"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.Label2.Tag = "Tag19"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.Label3.Tag = "Tag19"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.Label4.Tag = "Tag36"
        '
        'MaterialGroup
        '
        Me.MaterialGroup.BackColor = System.Drawing.SystemColors.Control
        Me.MaterialGroup.Controls.Add(Me.Label67)
        Me.MaterialGroup.Controls.Add(Me.FrontLabel)
        Me.MaterialGroup.Controls.Add(Me.RearLabel)
        Me.MaterialGroup.Controls.Add(Me.LeftLabel)
        Me.MaterialGroup.Controls.Add(Me.LabelSlot43)
        Me.MaterialGroup.Controls.Add(Me.LabelSlot44)
        Me.MaterialGroup.Controls.Add(Me.LabelSlot45)
        Me.MaterialGroup.Controls.Add(Me.LabelSlot46)
        Me.MaterialGroup.Controls.Add(Me.Label01)
        Me.MaterialGroup.Controls.Add(Me.Label02)
        Me.MaterialGroup.Controls.Add(Me.Label03)
        Me.MaterialGroup.Controls.Add(Me.Label04)
        Me.MaterialGroup.Controls.Add(Me.Label05)
        Me.MaterialGroup.Controls.Add(Me.Label06)
        Me.MaterialGroup.Controls.Add(Me.Label07)
        Me.MaterialGroup.Controls.Add(Me.Label08)
        Me.MaterialGroup.Controls.Add(Me.Label09)
        Me.MaterialGroup.Controls.Add(Me.Label10)
        Me.MaterialGroup.Controls.Add(Me.Label11)
        Me.MaterialGroup.Controls.Add(Me.Label12)
        Me.MaterialGroup.Controls.Add(Me.Label13)
        Me.MaterialGroup.Controls.Add(Me.Label14)
        Me.MaterialGroup.Controls.Add(Me.Label15)
        Me.MaterialGroup.Controls.Add(Me.Label16)
        Me.MaterialGroup.Controls.Add(Me.Label17)
        Me.MaterialGroup.Controls.Add(Me.Label18)
        Me.MaterialGroup.Controls.Add(Me.Label19)
        Me.MaterialGroup.Controls.Add(Me.TextBox12)
        Me.MaterialGroup.Controls.Add(Me.TextBox09)
        Me.MaterialGroup.Controls.Add(Me.TextBox06)
        Me.MaterialGroup.Controls.Add(Me.TextBox08)
        Me.MaterialGroup.Controls.Add(Me.TextBox11)
        Me.MaterialGroup.Controls.Add(Me.RearTextBox)
        Me.MaterialGroup.Controls.Add(Me.Label352)
        Me.MaterialGroup.Controls.Add(Me.TextBox07)
        Me.MaterialGroup.Controls.Add(Me.TextBox10)
        Me.MaterialGroup.Controls.Add(Me.TextBox05)
        Me.MaterialGroup.Controls.Add(Me.TextBoxSlot21)
        Me.MaterialGroup.Controls.Add(Me.TextBox04)
        Me.MaterialGroup.Controls.Add(Me.TextBox03)
        Me.MaterialGroup.Controls.Add(Me.FrontTextBox)
        Me.MaterialGroup.Controls.Add(Me.Label412)
        Me.MaterialGroup.Controls.Add(Me.TextBox02)
        Me.MaterialGroup.Controls.Add(Me.TextBox01)
        Me.MaterialGroup.Controls.Add(Me.Label20)
        Me.MaterialGroup.Controls.Add(Me.Label21)
        Me.MaterialGroup.Controls.Add(Me.Label22)
        resources.ApplyResources(Me.MaterialGroup, "MaterialGroup")
        Me.MaterialGroup.Name = "MaterialGroup"
        Me.MaterialGroup.TabStop = False
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        '
        'FrontLabel
        '
        resources.ApplyResources(Me.FrontLabel, "FrontLabel")
        Me.FrontLabel.Name = "FrontLabel"
        '
        'RearLabel
        '
        resources.ApplyResources(Me.RearLabel, "RearLabel")
        Me.RearLabel.Name = "RearLabel"
        '
        'LeftLabel
        '
        resources.ApplyResources(Me.LeftLabel, "LeftLabel")
        Me.LeftLabel.Name = "LeftLabel"
        '
        'LabelSlot43
        '
        resources.ApplyResources(Me.LabelSlot43, "LabelSlot43")
        Me.LabelSlot43.Name = "LabelSlot43"
        '
        'LabelSlot44
        '
        resources.ApplyResources(Me.LabelSlot44, "LabelSlot44")
        Me.LabelSlot44.Name = "LabelSlot44"
        '
        'LabelSlot45
        '
        resources.ApplyResources(Me.LabelSlot45, "LabelSlot45")
        Me.LabelSlot45.Name = "LabelSlot45"
        '
        'LabelSlot46
        '
        resources.ApplyResources(Me.LabelSlot46, "LabelSlot46")
        Me.LabelSlot46.Name = "LabelSlot46"
        '
        'Label01
        '
        resources.ApplyResources(Me.Label01, "Label01")
        Me.Label01.Name = "Label01"
        '
        'Label02
        '
        resources.ApplyResources(Me.Label02, "Label02")
        Me.Label02.Name = "Label02"
        '
        'Label03
        '
        resources.ApplyResources(Me.Label03, "Label03")
        Me.Label03.Name = "Label03"
        '
        'Label04
        '
        resources.ApplyResources(Me.Label04, "Label04")
        Me.Label04.Name = "Label04"
        '
        'Label05
        '
        resources.ApplyResources(Me.Label05, "Label05")
        Me.Label05.Name = "Label05"
        '
        'Label06
        '
        resources.ApplyResources(Me.Label06, "Label06")
        Me.Label06.Name = "Label06"
        '
        'Label07
        '
        resources.ApplyResources(Me.Label07, "Label07")
        Me.Label07.Name = "Label07"
        '
        'Label08
        '
        resources.ApplyResources(Me.Label08, "Label08")
        Me.Label08.Name = "Label08"
        '
        'Label09
        '
        resources.ApplyResources(Me.Label09, "Label09")
        Me.Label09.Name = "Label09"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Tag = "Tag20"
        '
        'TextBox09
        '
        Me.TextBox09.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox09, "TextBox09")
        Me.TextBox09.Name = "TextBox09"
        Me.TextBox09.Tag = "Tag21"
        '
        'TextBox06
        '
        Me.TextBox06.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox06, "TextBox06")
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Tag = "Tag22"
        '
        'TextBox08
        '
        Me.TextBox08.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox08, "TextBox08")
        Me.TextBox08.Name = "TextBox08"
        Me.TextBox08.Tag = "Tag23"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Tag = "Tag24"
        '
        'RearTextBox
        '
        Me.RearTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.RearTextBox, "RearTextBox")
        Me.RearTextBox.Name = "RearTextBox"
        Me.RearTextBox.Tag = "Tag06"
        '
        'Label352
        '
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.ForeColor = System.Drawing.Color.Red
        Me.Label352.Name = "Label352"
        Me.Label352.Tag = "Tag07"
        '
        'TextBox07
        '
        Me.TextBox07.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox07, "TextBox07")
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Tag = "Tag26"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Tag = "Tag27"
        '
        'TextBox05
        '
        Me.TextBox05.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox05, "TextBox05")
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Tag = "Tag28"
        '
        'TextBoxSlot21
        '
        Me.TextBoxSlot21.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot21, "TextBoxSlot21")
        Me.TextBoxSlot21.Name = "TextBoxSlot21"
        Me.TextBoxSlot21.Tag = "Tag29"
        '
        'TextBox04
        '
        Me.TextBox04.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox04, "TextBox04")
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Tag = "Tag30"
        '
        'TextBox03
        '
        Me.TextBox03.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox03, "TextBox03")
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Tag = "Tag31"
        '
        'FrontTextBox
        '
        Me.FrontTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.FrontTextBox, "FrontTextBox")
        Me.FrontTextBox.Name = "FrontTextBox"
        Me.FrontTextBox.Tag = "Tag33"
        '
        'Label412
        '
        resources.ApplyResources(Me.Label412, "Label412")
        Me.Label412.ForeColor = System.Drawing.Color.Red
        Me.Label412.Name = "Label412"
        Me.Label412.Tag = "Tag07"
        '
        'TextBox02
        '
        Me.TextBox02.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox02, "TextBox02")
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Tag = "Tag35"
        '
        'TextBox01
        '
        Me.TextBox01.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox01, "TextBox01")
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Tag = "Tag34"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'SupportGroup
        '
        Me.SupportGroup.BackColor = System.Drawing.SystemColors.Control
        Me.SupportGroup.Controls.Add(Me.Label61)
        Me.SupportGroup.Controls.Add(Me.Label62)
        Me.SupportGroup.Controls.Add(Me.Label63)
        Me.SupportGroup.Controls.Add(Me.Label64)
        Me.SupportGroup.Controls.Add(Me.Label232)
        Me.SupportGroup.Controls.Add(Me.Label242)
        Me.SupportGroup.Controls.Add(Me.Label252)
        Me.SupportGroup.Controls.Add(Me.Label262)
        Me.SupportGroup.Controls.Add(Me.Label272)
        Me.SupportGroup.Controls.Add(Me.Label282)
        Me.SupportGroup.Controls.Add(Me.Label292)
        Me.SupportGroup.Controls.Add(Me.Label302)
        Me.SupportGroup.Controls.Add(Me.Label172)
        Me.SupportGroup.Controls.Add(Me.Label192)
        Me.SupportGroup.Controls.Add(Me.LabelSlot19)
        Me.SupportGroup.Controls.Add(Me.LabelSlot20)
        Me.SupportGroup.Controls.Add(Me.LabelSlot21)
        Me.SupportGroup.Controls.Add(Me.LabelSlot22)
        Me.SupportGroup.Controls.Add(Me.LabelSlot23)
        Me.SupportGroup.Controls.Add(Me.LabelSlot24)
        Me.SupportGroup.Controls.Add(Me.LabelSlot25)
        Me.SupportGroup.Controls.Add(Me.LabelSlot26)
        Me.SupportGroup.Controls.Add(Me.LabelSlot27)
        Me.SupportGroup.Controls.Add(Me.LabelSlot28)
        Me.SupportGroup.Controls.Add(Me.LabelSlot29)
        Me.SupportGroup.Controls.Add(Me.LabelSlot30)
        Me.SupportGroup.Controls.Add(Me.LabelSlot31)
        Me.SupportGroup.Controls.Add(Me.LabelSlot32)
        Me.SupportGroup.Controls.Add(Me.LabelSlot33)
        Me.SupportGroup.Controls.Add(Me.LabelSlot34)
        Me.SupportGroup.Controls.Add(Me.LabelSlot35)
        Me.SupportGroup.Controls.Add(Me.LabelSlot36)
        Me.SupportGroup.Controls.Add(Me.LabelSlot37)
        Me.SupportGroup.Controls.Add(Me.LabelSlot38)
        Me.SupportGroup.Controls.Add(Me.LabelSlot39)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot20)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot17)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot14)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot16)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot19)
        Me.SupportGroup.Controls.Add(Me.TextBox66)
        Me.SupportGroup.Controls.Add(Me.Label342)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot15)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot18)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot13)
        Me.SupportGroup.Controls.Add(Me.TextBox182)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot12)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot11)
        Me.SupportGroup.Controls.Add(Me.Label402)
        Me.SupportGroup.Controls.Add(Me.TextBox65)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot09)
        Me.SupportGroup.Controls.Add(Me.TextBoxSlot10)
        Me.SupportGroup.Controls.Add(Me.LabelSlot40)
        Me.SupportGroup.Controls.Add(Me.LabelSlot41)
        Me.SupportGroup.Controls.Add(Me.LabelSlot42)
        resources.ApplyResources(Me.SupportGroup, "SupportGroup")
        Me.SupportGroup.Name = "SupportGroup"
        Me.SupportGroup.TabStop = False
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.Red
        Me.Label232.Name = "Label232"
        '
        'Label242
        '
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.ForeColor = System.Drawing.Color.Red
        Me.Label242.Name = "Label242"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.ForeColor = System.Drawing.Color.Red
        Me.Label252.Name = "Label252"
        '
        'Label262
        '
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.Color.Red
        Me.Label262.Name = "Label262"
        '
        'Label272
        '
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.ForeColor = System.Drawing.Color.Red
        Me.Label272.Name = "Label272"
        '
        'Label282
        '
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.ForeColor = System.Drawing.Color.Red
        Me.Label282.Name = "Label282"
        '
        'Label292
        '
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.ForeColor = System.Drawing.Color.Red
        Me.Label292.Name = "Label292"
        '
        'Label302
        '
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.ForeColor = System.Drawing.Color.Red
        Me.Label302.Name = "Label302"
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        '
        'Label192
        '
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.Name = "Label192"
        '
        'LabelSlot19
        '
        resources.ApplyResources(Me.LabelSlot19, "LabelSlot19")
        Me.LabelSlot19.Name = "LabelSlot19"
        '
        'LabelSlot20
        '
        resources.ApplyResources(Me.LabelSlot20, "LabelSlot20")
        Me.LabelSlot20.Name = "LabelSlot20"
        '
        'LabelSlot21
        '
        resources.ApplyResources(Me.LabelSlot21, "LabelSlot21")
        Me.LabelSlot21.Name = "LabelSlot21"
        '
        'LabelSlot22
        '
        resources.ApplyResources(Me.LabelSlot22, "LabelSlot22")
        Me.LabelSlot22.Name = "LabelSlot22"
        '
        'LabelSlot23
        '
        resources.ApplyResources(Me.LabelSlot23, "LabelSlot23")
        Me.LabelSlot23.Name = "LabelSlot23"
        '
        'LabelSlot24
        '
        resources.ApplyResources(Me.LabelSlot24, "LabelSlot24")
        Me.LabelSlot24.Name = "LabelSlot24"
        '
        'LabelSlot25
        '
        resources.ApplyResources(Me.LabelSlot25, "LabelSlot25")
        Me.LabelSlot25.Name = "LabelSlot25"
        '
        'LabelSlot26
        '
        resources.ApplyResources(Me.LabelSlot26, "LabelSlot26")
        Me.LabelSlot26.Name = "LabelSlot26"
        '
        'LabelSlot27
        '
        resources.ApplyResources(Me.LabelSlot27, "LabelSlot27")
        Me.LabelSlot27.Name = "LabelSlot27"
        '
        'LabelSlot28
        '
        resources.ApplyResources(Me.LabelSlot28, "LabelSlot28")
        Me.LabelSlot28.Name = "LabelSlot28"
        '
        'LabelSlot29
        '
        resources.ApplyResources(Me.LabelSlot29, "LabelSlot29")
        Me.LabelSlot29.Name = "LabelSlot29"
        '
        'LabelSlot30
        '
        resources.ApplyResources(Me.LabelSlot30, "LabelSlot30")
        Me.LabelSlot30.Name = "LabelSlot30"
        '
        'LabelSlot31
        '
        resources.ApplyResources(Me.LabelSlot31, "LabelSlot31")
        Me.LabelSlot31.Name = "LabelSlot31"
        '
        'LabelSlot32
        '
        resources.ApplyResources(Me.LabelSlot32, "LabelSlot32")
        Me.LabelSlot32.Name = "LabelSlot32"
        '
        'LabelSlot33
        '
        resources.ApplyResources(Me.LabelSlot33, "LabelSlot33")
        Me.LabelSlot33.Name = "LabelSlot33"
        '
        'LabelSlot34
        '
        resources.ApplyResources(Me.LabelSlot34, "LabelSlot34")
        Me.LabelSlot34.Name = "LabelSlot34"
        '
        'LabelSlot35
        '
        resources.ApplyResources(Me.LabelSlot35, "LabelSlot35")
        Me.LabelSlot35.Name = "LabelSlot35"
        '
        'LabelSlot36
        '
        resources.ApplyResources(Me.LabelSlot36, "LabelSlot36")
        Me.LabelSlot36.Name = "LabelSlot36"
        '
        'LabelSlot37
        '
        resources.ApplyResources(Me.LabelSlot37, "LabelSlot37")
        Me.LabelSlot37.Name = "LabelSlot37"
        '
        'LabelSlot38
        '
        resources.ApplyResources(Me.LabelSlot38, "LabelSlot38")
        Me.LabelSlot38.Name = "LabelSlot38"
        '
        'LabelSlot39
        '
        resources.ApplyResources(Me.LabelSlot39, "LabelSlot39")
        Me.LabelSlot39.Name = "LabelSlot39"
        '
        'TextBoxSlot20
        '
        Me.TextBoxSlot20.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot20, "TextBoxSlot20")
        Me.TextBoxSlot20.Name = "TextBoxSlot20"
        Me.TextBoxSlot20.Tag = "Tag20"
        '
        'TextBoxSlot17
        '
        Me.TextBoxSlot17.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot17, "TextBoxSlot17")
        Me.TextBoxSlot17.Name = "TextBoxSlot17"
        Me.TextBoxSlot17.Tag = "Tag21"
        '
        'TextBoxSlot14
        '
        Me.TextBoxSlot14.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot14, "TextBoxSlot14")
        Me.TextBoxSlot14.Name = "TextBoxSlot14"
        Me.TextBoxSlot14.Tag = "Tag22"
        '
        'TextBoxSlot16
        '
        Me.TextBoxSlot16.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot16, "TextBoxSlot16")
        Me.TextBoxSlot16.Name = "TextBoxSlot16"
        Me.TextBoxSlot16.Tag = "Tag23"
        '
        'TextBoxSlot19
        '
        Me.TextBoxSlot19.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot19, "TextBoxSlot19")
        Me.TextBoxSlot19.Name = "TextBoxSlot19"
        Me.TextBoxSlot19.Tag = "Tag24"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Tag = "Tag06"
        '
        'Label342
        '
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.ForeColor = System.Drawing.Color.Red
        Me.Label342.Name = "Label342"
        Me.Label342.Tag = "Tag07"
        '
        'TextBoxSlot15
        '
        Me.TextBoxSlot15.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot15, "TextBoxSlot15")
        Me.TextBoxSlot15.Name = "TextBoxSlot15"
        Me.TextBoxSlot15.Tag = "Tag26"
        '
        'TextBoxSlot18
        '
        Me.TextBoxSlot18.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot18, "TextBoxSlot18")
        Me.TextBoxSlot18.Name = "TextBoxSlot18"
        Me.TextBoxSlot18.Tag = "Tag27"
        '
        'TextBoxSlot13
        '
        Me.TextBoxSlot13.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot13, "TextBoxSlot13")
        Me.TextBoxSlot13.Name = "TextBoxSlot13"
        Me.TextBoxSlot13.Tag = "Tag28"
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox182, "TextBox182")
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Tag = "Tag29"
        '
        'TextBoxSlot12
        '
        Me.TextBoxSlot12.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot12, "TextBoxSlot12")
        Me.TextBoxSlot12.Name = "TextBoxSlot12"
        Me.TextBoxSlot12.Tag = "Tag30"
        '
        'TextBoxSlot11
        '
        Me.TextBoxSlot11.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot11, "TextBoxSlot11")
        Me.TextBoxSlot11.Name = "TextBoxSlot11"
        Me.TextBoxSlot11.Tag = "Tag31"
        '
        'Label402
        '
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.ForeColor = System.Drawing.Color.Red
        Me.Label402.Name = "Label402"
        Me.Label402.Tag = "Tag07"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBox65, "TextBox65")
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Tag = "Tag33"
        '
        'TextBoxSlot09
        '
        Me.TextBoxSlot09.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot09, "TextBoxSlot09")
        Me.TextBoxSlot09.Name = "TextBoxSlot09"
        Me.TextBoxSlot09.Tag = "Tag34"
        '
        'TextBoxSlot10
        '
        Me.TextBoxSlot10.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TextBoxSlot10, "TextBoxSlot10")
        Me.TextBoxSlot10.Name = "TextBoxSlot10"
        Me.TextBoxSlot10.Tag = "Tag35"
        '
        'LabelSlot40
        '
        resources.ApplyResources(Me.LabelSlot40, "LabelSlot40")
        Me.LabelSlot40.Name = "LabelSlot40"
        '
        'LabelSlot41
        '
        resources.ApplyResources(Me.LabelSlot41, "LabelSlot41")
        Me.LabelSlot41.Name = "LabelSlot41"
        '
        'LabelSlot42
        '
        resources.ApplyResources(Me.LabelSlot42, "LabelSlot42")
        Me.LabelSlot42.Name = "LabelSlot42"
        '
        'ThicknessLabel
        '
        resources.ApplyResources(Me.ThicknessLabel, "izborVodiliceDvoRed_Label")
        Me.ThicknessLabel.Name = "izborVodiliceDvoRed_Label"
        '
        'ThicknessUnitLabel
        '
        resources.ApplyResources(Me.ThicknessUnitLabel, "Label27")
        Me.ThicknessUnitLabel.Name = "Label27"
        '
        'ModulusBox
        '
        Me.ModulusBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ModulusBox, "masa_zaEgzakt_TextBox")
        Me.ModulusBox.Name = "masa_zaEgzakt_TextBox"
        Me.ModulusBox.Tag = "EMPTY"
        '
        'izracunVodilice_Form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ThicknessUnitLabel)
        Me.Controls.Add(Me.ModulusBox)
        Me.Controls.Add(Me.ThicknessLabel)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.ConfirmButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "izracunVodilice_Form"
        AddHandler Me.ConfirmButton.Click, AddressOf Me.HideForm
        AddHandler Me.UnitCombo.SelectedIndexChanged, AddressOf Me.SyncCarRailKindIndex
        AddHandler Me.ModeCombo.SelectedIndexChanged, AddressOf Me.SyncCarRailProfileIndex
        AddHandler Me.SectionCombo.SelectedIndexChanged, AddressOf Me.SyncCwtRailKindIndex
        AddHandler Me.MaterialCombo.SelectedIndexChanged, AddressOf Me.SyncCwtRailProfileIndex
        AddHandler Me.WidthBox.TextChanged, AddressOf Me.RefreshLCrText
        AddHandler Me.WidthBox.Leave, AddressOf Me.UpdateLCr
        AddHandler Me.DepthBox.TextChanged, AddressOf Me.RefreshLCrtText
        AddHandler Me.DepthBox.Leave, AddressOf Me.UpdateLCrt
        AddHandler Me.HeightBox.TextChanged, AddressOf Me.RefreshNCrText
        AddHandler Me.HeightBox.Leave, AddressOf Me.UpdateNCr
        AddHandler Me.LoadBox.TextChanged, AddressOf Me.RefreshNCwrText
        AddHandler Me.LoadBox.Leave, AddressOf Me.UpdateNCwr
        AddHandler Me.ThicknessBox.TextChanged, AddressOf Me.RefreshLCwrText
        AddHandler Me.ThicknessBox.Leave, AddressOf Me.UpdateLCwr
        AddHandler Me.SpanBox.TextChanged, AddressOf Me.RefreshLCwrtText
        AddHandler Me.SpanBox.Leave, AddressOf Me.UpdateLCwrt
        AddHandler Me.ModulusBox.TextChanged, AddressOf Me.RefreshFpText
        AddHandler Me.ModulusBox.Leave, AddressOf Me.UpdateFpValue
        Me.FirstTabPage.ResumeLayout(False)
        Me.FirstTabPage.PerformLayout()
        Me.InputGroup.ResumeLayout(False)
        Me.SummaryGroup.ResumeLayout(False)
        Me.SummaryGroup.PerformLayout()
        Me.ResultGroup.ResumeLayout(False)
        Me.ResultGroup.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.SecondTabPage.ResumeLayout(False)
        Me.SecondTabPage.PerformLayout()
        Me.SpanGroup.ResumeLayout(False)
        Me.SectionGroup.ResumeLayout(False)
        Me.SectionGroup.PerformLayout()
        Me.MaterialGroup.ResumeLayout(False)
        Me.MaterialGroup.PerformLayout()
        Me.SupportGroup.ResumeLayout(False)
        Me.SupportGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
