Partial Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.fileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.noviProjektToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.loadProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.spremiKaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.loadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ispisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pregledIspisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.postavkeStraniceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.izlazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pogledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.planToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.carMountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cylinderHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.machineFrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.postavkeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.licencaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.naruciPunuVerzijuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.kontaktToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.DataTabPage1 = New System.Windows.Forms.TabPage()
        Me.ThirdTabPage = New System.Windows.Forms.TabPage()
        Me.GetTabPage43 = New System.Windows.Forms.TabPage()
        Me.MainTab = New System.Windows.Forms.TabPage()
        Me.DetailsTab = New System.Windows.Forms.TabPage()
        Me.MainTabPage = New System.Windows.Forms.TabPage()
        Me.GetTabPage20 = New System.Windows.Forms.TabPage()
        Me.SecondTabPage = New System.Windows.Forms.TabPage()
        Me.GetDataTabPage = New System.Windows.Forms.TabPage()
        Me.tpZavrsniIzracuni = New System.Windows.Forms.TabPage()
        Me.DataLabel24 = New System.Windows.Forms.Label()
        Me.DataTextBox12_Label = New System.Windows.Forms.Label()
        Me.DataTextBox12 = New System.Windows.Forms.TextBox()
        Me.DataLabel19 = New System.Windows.Forms.Label()
        Me.DataTextBox11_Label = New System.Windows.Forms.Label()
        Me.DataTextBox11 = New System.Windows.Forms.TextBox()
        Me.DataLabel23 = New System.Windows.Forms.Label()
        Me.DataTextBox13_Label = New System.Windows.Forms.Label()
        Me.DataTextBox13 = New System.Windows.Forms.TextBox()
        Me.DataLabel21 = New System.Windows.Forms.Label()
        Me.DataTextBox14_Label = New System.Windows.Forms.Label()
        Me.DataTextBox14 = New System.Windows.Forms.TextBox()
        Me.DataLabel20 = New System.Windows.Forms.Label()
        Me.ExtraTextBox1_Label = New System.Windows.Forms.Label()
        Me.ExtraTextBox1 = New System.Windows.Forms.TextBox()
        Me.DataLabel18 = New System.Windows.Forms.Label()
        Me.ExtraTextBox2_Label = New System.Windows.Forms.Label()
        Me.ExtraTextBox2 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox3_Label = New System.Windows.Forms.Label()
        Me.ExtraTextBox3 = New System.Windows.Forms.TextBox()
        Me.QuaternaryLabel = New System.Windows.Forms.Label()
        Me.ExtraTextBox4_Label = New System.Windows.Forms.Label()
        Me.ExtraTextBox4 = New System.Windows.Forms.TextBox()
        Me.TertiaryLabel = New System.Windows.Forms.Label()
        Me.SecondaryInput_Label = New System.Windows.Forms.Label()
        Me.SecondaryInput = New System.Windows.Forms.TextBox()
        Me.SecondaryLabel = New System.Windows.Forms.Label()
        Me.DataTextBox15_Label = New System.Windows.Forms.Label()
        Me.DataTextBox15 = New System.Windows.Forms.TextBox()
        Me.PrimaryLabel = New System.Windows.Forms.Label()
        Me.DataLabel15 = New System.Windows.Forms.Label()
        Me.DataTextBox8_Label = New System.Windows.Forms.Label()
        Me.DataTextBox8 = New System.Windows.Forms.TextBox()
        Me.DataButton1 = New System.Windows.Forms.Button()
        Me.DemoHiddenControl = New System.Windows.Forms.CheckBox()
        Me.GetDataLabel29 = New System.Windows.Forms.Label()
        Me.GetDataLabel28 = New System.Windows.Forms.Label()
        Me.DataTextBox10_Label = New System.Windows.Forms.Label()
        Me.DataTextBox10 = New System.Windows.Forms.TextBox()
        Me.ReportPictureBox = New System.Windows.Forms.PictureBox()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.DataGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataRadioButton4 = New System.Windows.Forms.RadioButton()
        Me.DataRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.SetOptionCombo32_Label = New System.Windows.Forms.Label()
        Me.SetOptionCombo32 = New System.Windows.Forms.ComboBox()
        Me.SetInputBox04_Label = New System.Windows.Forms.Label()
        Me.SetInputBox04 = New System.Windows.Forms.TextBox()
        Me.GetInputBox24_Label = New System.Windows.Forms.Label()
        Me.GetInputBox24 = New System.Windows.Forms.TextBox()
        Me.GetInputBox34_Label = New System.Windows.Forms.Label()
        Me.GetInputBox34 = New System.Windows.Forms.TextBox()
        Me.GetInputBox37_Label = New System.Windows.Forms.Label()
        Me.GetInputBox37 = New System.Windows.Forms.TextBox()
        Me.GetInputBox482_Label = New System.Windows.Forms.Label()
        Me.GetInputBox482 = New System.Windows.Forms.TextBox()
        Me.GetInputBox49_Label = New System.Windows.Forms.Label()
        Me.GetInputBox49 = New System.Windows.Forms.TextBox()
        Me.GetInputBox51_Label = New System.Windows.Forms.Label()
        Me.GetInputBox51 = New System.Windows.Forms.TextBox()
        Me.SetInputBox52_Label = New System.Windows.Forms.Label()
        Me.SetInputBox52 = New System.Windows.Forms.TextBox()
        Me.GetInputBox55_Label = New System.Windows.Forms.Label()
        Me.GetInputBox55 = New System.Windows.Forms.TextBox()
        Me.GetInputBox02_Label = New System.Windows.Forms.Label()
        Me.GetInputBox02 = New System.Windows.Forms.TextBox()
        Me.GetOptionCombo27_Label = New System.Windows.Forms.Label()
        Me.GetOptionCombo27 = New System.Windows.Forms.ComboBox()
        Me.GetOptionCombo28_Label = New System.Windows.Forms.Label()
        Me.GetOptionCombo28 = New System.Windows.Forms.ComboBox()
        Me.GetCheckBox08 = New System.Windows.Forms.CheckBox()
        Me.SelectionComboBox_Label = New System.Windows.Forms.Label()
        Me.SelectionComboBox = New System.Windows.Forms.ComboBox()
        Me.promjenaSmjeraUzeta_CheckBox = New System.Windows.Forms.CheckBox()
        Me.showD_Ctrl_Label = New System.Windows.Forms.Label()
        Me.showD_Ctrl = New System.Windows.Forms.TextBox()
        Me.tbSw_Label = New System.Windows.Forms.Label()
        Me.tbSw = New System.Windows.Forms.TextBox()
        Me.GetCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GetGuideCountCombo_Label = New System.Windows.Forms.Label()
        Me.GetGuideCountCombo = New System.Windows.Forms.ComboBox()
        Me.GetOptionCombo31_Label = New System.Windows.Forms.Label()
        Me.GetOptionCombo31 = New System.Windows.Forms.ComboBox()
        Me.GetPistonLoadComboBox_Label = New System.Windows.Forms.Label()
        Me.GetPistonLoadComboBox = New System.Windows.Forms.ComboBox()
        Me.GetOptionCombo20_Label = New System.Windows.Forms.Label()
        Me.GetOptionCombo20 = New System.Windows.Forms.ComboBox()
        Me.GetOptionCombo30_Label = New System.Windows.Forms.Label()
        Me.GetOptionCombo30 = New System.Windows.Forms.ComboBox()
        Me.OptionCheckBox01 = New System.Windows.Forms.CheckBox()
        Me.v_Label = New System.Windows.Forms.Label()
        Me.v_TextBox = New System.Windows.Forms.TextBox()
        Me.GetImageBox26 = New System.Windows.Forms.PictureBox()
        Me.GetDataTextBox17_Label = New System.Windows.Forms.Label()
        Me.GetDataTextBox17 = New System.Windows.Forms.TextBox()
        Me.GetTextBox72_Label = New System.Windows.Forms.Label()
        Me.GetTextBox72 = New System.Windows.Forms.TextBox()
        Me.GetTextBox12_Label = New System.Windows.Forms.Label()
        Me.GetTextBox12 = New System.Windows.Forms.TextBox()
        Me.InputBox202_Label = New System.Windows.Forms.Label()
        Me.InputBox202 = New System.Windows.Forms.TextBox()
        Me.InputBox212_Label = New System.Windows.Forms.Label()
        Me.InputBox212 = New System.Windows.Forms.TextBox()
        Me.InputBox22_Label = New System.Windows.Forms.Label()
        Me.InputBox22 = New System.Windows.Forms.TextBox()
        Me.InputBox23_Label = New System.Windows.Forms.Label()
        Me.InputBox23 = New System.Windows.Forms.TextBox()
        Me.InputBox182_Label = New System.Windows.Forms.Label()
        Me.InputBox182 = New System.Windows.Forms.TextBox()
        Me.EleventhTextBox_Label = New System.Windows.Forms.Label()
        Me.EleventhTextBox = New System.Windows.Forms.TextBox()
        Me.FirstTextBox_Label = New System.Windows.Forms.Label()
        Me.FirstTextBox = New System.Windows.Forms.TextBox()
        Me.SecondTextBox_Label = New System.Windows.Forms.Label()
        Me.SecondTextBox = New System.Windows.Forms.TextBox()
        Me.ThirdTextBox_Label = New System.Windows.Forms.Label()
        Me.ThirdTextBox = New System.Windows.Forms.TextBox()
        Me.InputTextBox12_Label = New System.Windows.Forms.Label()
        Me.InputTextBox12 = New System.Windows.Forms.TextBox()
        Me.InputTextBox13_Label = New System.Windows.Forms.Label()
        Me.InputTextBox13 = New System.Windows.Forms.TextBox()
        Me.InputTextBox14_Label = New System.Windows.Forms.Label()
        Me.InputTextBox14 = New System.Windows.Forms.TextBox()
        Me.InputTextBox15_Label = New System.Windows.Forms.Label()
        Me.InputTextBox15 = New System.Windows.Forms.TextBox()
        Me.FourthTextBox_Label = New System.Windows.Forms.Label()
        Me.FourthTextBox = New System.Windows.Forms.TextBox()
        Me.EighthTextBox_Label = New System.Windows.Forms.Label()
        Me.EighthTextBox = New System.Windows.Forms.TextBox()
        Me.TenthTextBox_Label = New System.Windows.Forms.Label()
        Me.TenthTextBox = New System.Windows.Forms.TextBox()
        Me.GetTextBox4_Label = New System.Windows.Forms.Label()
        Me.GetTextBox4 = New System.Windows.Forms.TextBox()
        Me.GetTextBox5_Label = New System.Windows.Forms.Label()
        Me.GetTextBox5 = New System.Windows.Forms.TextBox()
        Me.SecondComboBox_Label = New System.Windows.Forms.Label()
        Me.SecondComboBox = New System.Windows.Forms.ComboBox()
        Me.GetLabel10 = New System.Windows.Forms.Label()
        Me.GetLabel11 = New System.Windows.Forms.Label()
        Me.InfoLabel29 = New System.Windows.Forms.Label()
        Me.InfoLabel30 = New System.Windows.Forms.Label()
        Me.InfoLabel272 = New System.Windows.Forms.Label()
        Me.InfoLabel28 = New System.Windows.Forms.Label()
        Me.h_zas_Ctrl_Label = New System.Windows.Forms.Label()
        Me.h_zas_Ctrl = New System.Windows.Forms.TextBox()
        Me.tbSys_Label = New System.Windows.Forms.Label()
        Me.tbSys = New System.Windows.Forms.TextBox()
        Me.FirstComboBox_Label = New System.Windows.Forms.Label()
        Me.FirstComboBox = New System.Windows.Forms.ComboBox()
        Me.InputOption1 = New System.Windows.Forms.CheckBox()
        Me.InputOption2 = New System.Windows.Forms.CheckBox()
        Me.InputOption3 = New System.Windows.Forms.CheckBox()
        Me.InputOption4 = New System.Windows.Forms.CheckBox()
        Me.br2n = New System.Windows.Forms.CheckBox()
        Me.m3n = New System.Windows.Forms.CheckBox()
        Me.m4n = New System.Windows.Forms.CheckBox()
        Me.m5n = New System.Windows.Forms.CheckBox()
        Me.pnlVi180 = New System.Windows.Forms.Panel()
        Me.bezVi180 = New System.Windows.Forms.CheckBox()
        Me.NinthTextBox_Label = New System.Windows.Forms.Label()
        Me.NinthTextBox = New System.Windows.Forms.TextBox()
        Me.dim180va_Label = New System.Windows.Forms.Label()
        Me.dim180va = New System.Windows.Forms.TextBox()
        Me.dim180ra_Label = New System.Windows.Forms.Label()
        Me.dim180ra = New System.Windows.Forms.TextBox()
        Me.pnlVi360 = New System.Windows.Forms.Panel()
        Me.bezVi360 = New System.Windows.Forms.CheckBox()
        Me.SeventhTextBox_Label = New System.Windows.Forms.Label()
        Me.SeventhTextBox = New System.Windows.Forms.TextBox()
        Me.dim360va_Label = New System.Windows.Forms.Label()
        Me.dim360va = New System.Windows.Forms.TextBox()
        Me.dim360ra_Label = New System.Windows.Forms.Label()
        Me.dim360ra = New System.Windows.Forms.TextBox()
        Me.Section05 = New System.Windows.Forms.Panel()
        Me.bezHr360 = New System.Windows.Forms.CheckBox()
        Me.SixthTextBox_Label = New System.Windows.Forms.Label()
        Me.SixthTextBox = New System.Windows.Forms.TextBox()
        Me.dimhrva360_Label = New System.Windows.Forms.Label()
        Me.dimhrva360 = New System.Windows.Forms.TextBox()
        Me.dimhrra360_Label = New System.Windows.Forms.Label()
        Me.dimhrra360 = New System.Windows.Forms.TextBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.jedinicni_RadioButton = New System.Windows.Forms.RadioButton()
        Me.pogonE_RadioButton = New System.Windows.Forms.RadioButton()
        Me.pogonT1_RadioButton = New System.Windows.Forms.RadioButton()
        Me.pogonT3_RadioButton = New System.Windows.Forms.RadioButton()
        Me.FifthTextBox_Label = New System.Windows.Forms.Label()
        Me.FifthTextBox = New System.Windows.Forms.TextBox()
        Me.dq_TextBox_Label = New System.Windows.Forms.Label()
        Me.dq_TextBox = New System.Windows.Forms.TextBox()
        Me.Dx_TextBox_Label = New System.Windows.Forms.Label()
        Me.Dx_TextBox = New System.Windows.Forms.TextBox()
        Me.nazivReport_TextBox_Label = New System.Windows.Forms.Label()
        Me.nazivReport_TextBox = New System.Windows.Forms.TextBox()
        Me.pozicijaKabine_GroupBox = New System.Windows.Forms.GroupBox()
        Me.GetRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton32 = New System.Windows.Forms.RadioButton()
        Me.GetValueBox05_Label = New System.Windows.Forms.Label()
        Me.GetValueBox05 = New System.Windows.Forms.TextBox()
        Me.GetValueBox06_Label = New System.Windows.Forms.Label()
        Me.GetValueBox06 = New System.Windows.Forms.TextBox()
        Me.InputTextBox16_Label = New System.Windows.Forms.Label()
        Me.InputTextBox16 = New System.Windows.Forms.TextBox()
        Me.GetValueBox01_Label = New System.Windows.Forms.Label()
        Me.GetValueBox01 = New System.Windows.Forms.TextBox()
        Me.GetValueBox02_Label = New System.Windows.Forms.Label()
        Me.GetValueBox02 = New System.Windows.Forms.TextBox()
        Me.GetValueBox03_Label = New System.Windows.Forms.Label()
        Me.GetValueBox03 = New System.Windows.Forms.TextBox()
        Me.GetValueBox04_Label = New System.Windows.Forms.Label()
        Me.GetValueBox04 = New System.Windows.Forms.TextBox()
        Me.GetValueBox08_Label = New System.Windows.Forms.Label()
        Me.GetValueBox08 = New System.Windows.Forms.TextBox()
        Me.GetValueBox07_Label = New System.Windows.Forms.Label()
        Me.GetValueBox07 = New System.Windows.Forms.TextBox()
        Me.AuxTextBox09_Label = New System.Windows.Forms.Label()
        Me.AuxTextBox09 = New System.Windows.Forms.TextBox()
        Me.AuxTextBox10_Label = New System.Windows.Forms.Label()
        Me.AuxTextBox10 = New System.Windows.Forms.TextBox()
        Me.GetInputBox14_Label = New System.Windows.Forms.Label()
        Me.GetInputBox14 = New System.Windows.Forms.TextBox()
        Me.GetInputBox12_Label = New System.Windows.Forms.Label()
        Me.GetInputBox12 = New System.Windows.Forms.TextBox()
        Me.GetTextBox82_Label = New System.Windows.Forms.Label()
        Me.GetTextBox82 = New System.Windows.Forms.TextBox()
        Me.GetTextBox62_Label = New System.Windows.Forms.Label()
        Me.GetTextBox62 = New System.Windows.Forms.TextBox()
        Me.ukupna_tezina_uzadi_powered_TextBox_Label = New System.Windows.Forms.Label()
        Me.ukupna_tezina_uzadi_powered_TextBox = New System.Windows.Forms.TextBox()
        Me.tezina_vodilice_giide_TextBox_Label = New System.Windows.Forms.Label()
        Me.tezina_vodilice_giide_TextBox = New System.Windows.Forms.TextBox()
        Me.broj_rebrastih_zubi_kod_trake_TextBox_Label = New System.Windows.Forms.Label()
        Me.broj_rebrastih_zubi_kod_trake_TextBox = New System.Windows.Forms.TextBox()
        Me.promjer_bubnja_troslojne_trake_TextBox_Label = New System.Windows.Forms.Label()
        Me.promjer_bubnja_troslojne_trake_TextBox = New System.Windows.Forms.TextBox()
        Me.GetCheckBox01 = New System.Windows.Forms.CheckBox()
        Me.GetCheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GetLabel252 = New System.Windows.Forms.Label()
        Me.GetLabel263 = New System.Windows.Forms.Label()
        Me.GetLabel283 = New System.Windows.Forms.Label()
        Me.GetLabel272 = New System.Windows.Forms.Label()
        Me.GetValueLabel12 = New System.Windows.Forms.Label()
        Me.GetValueLabel13 = New System.Windows.Forms.Label()
        Me.GetValueLabel10 = New System.Windows.Forms.Label()
        Me.GetValueLabel11 = New System.Windows.Forms.Label()
        Me.InfoLabel26 = New System.Windows.Forms.Label()
        Me.GetValueLabel01 = New System.Windows.Forms.Label()
        Me.GetComboBox18_Label = New System.Windows.Forms.Label()
        Me.GetComboBox18 = New System.Windows.Forms.ComboBox()
        Me.GetComboBox16_Label = New System.Windows.Forms.Label()
        Me.GetComboBox16 = New System.Windows.Forms.ComboBox()
        Me.GetValueLabel16 = New System.Windows.Forms.Label()
        Me.GetValueLabel17 = New System.Windows.Forms.Label()
        Me.GetValueLabel14 = New System.Windows.Forms.Label()
        Me.GetValueLabel15 = New System.Windows.Forms.Label()
        Me.GetValueLabel08 = New System.Windows.Forms.Label()
        Me.GetValueLabel09 = New System.Windows.Forms.Label()
        Me.GetValueLabel06 = New System.Windows.Forms.Label()
        Me.GetValueLabel07 = New System.Windows.Forms.Label()
        Me.GetValueLabel04 = New System.Windows.Forms.Label()
        Me.GetValueLabel05 = New System.Windows.Forms.Label()
        Me.GetValueLabel02 = New System.Windows.Forms.Label()
        Me.GetValueLabel03 = New System.Windows.Forms.Label()
        Me.GetGroupBox45 = New System.Windows.Forms.GroupBox()
        Me.GetComboBox51_Label = New System.Windows.Forms.Label()
        Me.GetComboBox51 = New System.Windows.Forms.ComboBox()
        Me.GetCheckBox46 = New System.Windows.Forms.CheckBox()
        Me.GetTextBox55_Label = New System.Windows.Forms.Label()
        Me.GetTextBox55 = New System.Windows.Forms.TextBox()
        Me.GetTextBox47_Label = New System.Windows.Forms.Label()
        Me.GetTextBox47 = New System.Windows.Forms.TextBox()
        Me.SetInputBox3_Label = New System.Windows.Forms.Label()
        Me.SetInputBox3 = New System.Windows.Forms.TextBox()
        Me.GetValueBox09_Label = New System.Windows.Forms.Label()
        Me.GetValueBox09 = New System.Windows.Forms.TextBox()
        Me.InfoGroupBox01 = New System.Windows.Forms.GroupBox()
        Me.InputTextBox03_Label = New System.Windows.Forms.Label()
        Me.InputTextBox03 = New System.Windows.Forms.TextBox()
        Me.InputTextBox04_Label = New System.Windows.Forms.Label()
        Me.InputTextBox04 = New System.Windows.Forms.TextBox()
        Me.InputTextBox05_Label = New System.Windows.Forms.Label()
        Me.InputTextBox05 = New System.Windows.Forms.TextBox()
        Me.InputTextBox06_Label = New System.Windows.Forms.Label()
        Me.InputTextBox06 = New System.Windows.Forms.TextBox()
        Me.InfoLabel03 = New System.Windows.Forms.Label()
        Me.InfoLabel04 = New System.Windows.Forms.Label()
        Me.InfoLabel05 = New System.Windows.Forms.Label()
        Me.InfoLabel06 = New System.Windows.Forms.Label()
        Me.InfoLabel07 = New System.Windows.Forms.Label()
        Me.InfoLabel08 = New System.Windows.Forms.Label()
        Me.InfoLabel09 = New System.Windows.Forms.Label()
        Me.InfoGroupBox02 = New System.Windows.Forms.GroupBox()
        Me.InputTextBox07_Label = New System.Windows.Forms.Label()
        Me.InputTextBox07 = New System.Windows.Forms.TextBox()
        Me.InputTextBox08_Label = New System.Windows.Forms.Label()
        Me.InputTextBox08 = New System.Windows.Forms.TextBox()
        Me.InputTextBox09_Label = New System.Windows.Forms.Label()
        Me.InputTextBox09 = New System.Windows.Forms.TextBox()
        Me.InputTextBox10_Label = New System.Windows.Forms.Label()
        Me.InputTextBox10 = New System.Windows.Forms.TextBox()
        Me.InfoLabel10 = New System.Windows.Forms.Label()
        Me.InfoLabel11 = New System.Windows.Forms.Label()
        Me.InfoLabel12 = New System.Windows.Forms.Label()
        Me.InfoLabel13 = New System.Windows.Forms.Label()
        Me.InfoLabel14 = New System.Windows.Forms.Label()
        Me.InfoLabel15 = New System.Windows.Forms.Label()
        Me.InfoLabel16 = New System.Windows.Forms.Label()
        Me.ChoiceGroup = New System.Windows.Forms.GroupBox()
        Me.ChoiceBox01 = New System.Windows.Forms.CheckBox()
        Me.ChoiceBox02 = New System.Windows.Forms.CheckBox()
        Me.GetPanel1 = New System.Windows.Forms.Panel()
        Me.InputBox04_Label = New System.Windows.Forms.Label()
        Me.InputBox04 = New System.Windows.Forms.TextBox()
        Me.InputBox05_Label = New System.Windows.Forms.Label()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.InputBox06_Label = New System.Windows.Forms.Label()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.InputBox07_Label = New System.Windows.Forms.Label()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.InfoLabel043 = New System.Windows.Forms.Label()
        Me.InfoLabel053 = New System.Windows.Forms.Label()
        Me.InfoLabel063 = New System.Windows.Forms.Label()
        Me.InfoLabel073 = New System.Windows.Forms.Label()
        Me.InfoLabel083 = New System.Windows.Forms.Label()
        Me.InfoLabel093 = New System.Windows.Forms.Label()
        Me.InfoLabel103 = New System.Windows.Forms.Label()
        Me.GetPanel2 = New System.Windows.Forms.Panel()
        Me.GetTextBox102_Label = New System.Windows.Forms.Label()
        Me.GetTextBox102 = New System.Windows.Forms.TextBox()
        Me.GetTextBox112_Label = New System.Windows.Forms.Label()
        Me.GetTextBox112 = New System.Windows.Forms.TextBox()
        Me.InputBox01_Label = New System.Windows.Forms.Label()
        Me.InputBox01 = New System.Windows.Forms.TextBox()
        Me.InputBox022_Label = New System.Windows.Forms.Label()
        Me.InputBox022 = New System.Windows.Forms.TextBox()
        Me.GetLabel362 = New System.Windows.Forms.Label()
        Me.GetLabel372 = New System.Windows.Forms.Label()
        Me.GetLabel382 = New System.Windows.Forms.Label()
        Me.GetLabel392 = New System.Windows.Forms.Label()
        Me.InfoLabel012 = New System.Windows.Forms.Label()
        Me.InfoLabel023 = New System.Windows.Forms.Label()
        Me.InfoLabel033 = New System.Windows.Forms.Label()
        Me.GetImageBox10 = New System.Windows.Forms.PictureBox()
        Me.kompenzacija_GroupBox = New System.Windows.Forms.GroupBox()
        Me.OptionCheckBox02 = New System.Windows.Forms.CheckBox()
        Me.GetCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.rkG_TextBox_Label = New System.Windows.Forms.Label()
        Me.rkG_TextBox = New System.Windows.Forms.TextBox()
        Me.InputTextBox02_Label = New System.Windows.Forms.Label()
        Me.InputTextBox02 = New System.Windows.Forms.TextBox()
        Me.GetInputBox52_Label = New System.Windows.Forms.Label()
        Me.GetInputBox52 = New System.Windows.Forms.TextBox()
        Me.GetInputBox54_Label = New System.Windows.Forms.Label()
        Me.GetInputBox54 = New System.Windows.Forms.TextBox()
        Me.GetInputBox48_Label = New System.Windows.Forms.Label()
        Me.GetInputBox48 = New System.Windows.Forms.TextBox()
        Me.InfoLabel01 = New System.Windows.Forms.Label()
        Me.InfoLabel02 = New System.Windows.Forms.Label()
        Me.GetStatusLabel47 = New System.Windows.Forms.Label()
        Me.GetStatusLabel49 = New System.Windows.Forms.Label()
        Me.GetStatusLabel50 = New System.Windows.Forms.Label()
        Me.GetStatusLabel51 = New System.Windows.Forms.Label()
        Me.GetStatusLabel53 = New System.Windows.Forms.Label()
        Me.GetStatusLabel22 = New System.Windows.Forms.Label()
        Me.GetStatusLabel23 = New System.Windows.Forms.Label()
        Me.GetStatusLabel25 = New System.Windows.Forms.Label()
        Me.InputTextBox11_Label = New System.Windows.Forms.Label()
        Me.InputTextBox11 = New System.Windows.Forms.TextBox()
        Me.InfoLabel17 = New System.Windows.Forms.Label()
        Me.GetInputBox21_Label = New System.Windows.Forms.Label()
        Me.GetInputBox21 = New System.Windows.Forms.TextBox()
        Me.FieldSeven_Label = New System.Windows.Forms.Label()
        Me.FieldSeven = New System.Windows.Forms.TextBox()
        Me.GetInputBox28_Label = New System.Windows.Forms.Label()
        Me.GetInputBox28 = New System.Windows.Forms.TextBox()
        Me.SetInputBox31_Label = New System.Windows.Forms.Label()
        Me.SetInputBox31 = New System.Windows.Forms.TextBox()
        Me.GetInputBox33_Label = New System.Windows.Forms.Label()
        Me.GetInputBox33 = New System.Windows.Forms.TextBox()
        Me.GetInputBox38_Label = New System.Windows.Forms.Label()
        Me.GetInputBox38 = New System.Windows.Forms.TextBox()
        Me.GetInputBox43_Label = New System.Windows.Forms.Label()
        Me.GetInputBox43 = New System.Windows.Forms.TextBox()
        Me.GetComboBox41_Label = New System.Windows.Forms.Label()
        Me.GetComboBox41 = New System.Windows.Forms.ComboBox()
        Me.GetCheckBox39 = New System.Windows.Forms.CheckBox()
        Me.GetStatusLabel40 = New System.Windows.Forms.Label()
        Me.ub_c_ispit_1_cyw_Ctrl_Label = New System.Windows.Forms.Label()
        Me.ub_c_ispit_1_cyw_Ctrl = New System.Windows.Forms.TextBox()
        Me.GetComboBox01_Label = New System.Windows.Forms.Label()
        Me.GetComboBox01 = New System.Windows.Forms.ComboBox()
        Me.EditBox15_Label = New System.Windows.Forms.Label()
        Me.EditBox15 = New System.Windows.Forms.TextBox()
        Me.EditBox14_Label = New System.Windows.Forms.Label()
        Me.EditBox14 = New System.Windows.Forms.TextBox()
        Me.EditBox13_Label = New System.Windows.Forms.Label()
        Me.EditBox13 = New System.Windows.Forms.TextBox()
        Me.EditBox12_Label = New System.Windows.Forms.Label()
        Me.EditBox12 = New System.Windows.Forms.TextBox()
        Me.EditBox11_Label = New System.Windows.Forms.Label()
        Me.EditBox11 = New System.Windows.Forms.TextBox()
        Me.EditBox10_Label = New System.Windows.Forms.Label()
        Me.EditBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox22_Label = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.EditBox9_Label = New System.Windows.Forms.Label()
        Me.EditBox9 = New System.Windows.Forms.TextBox()
        Me.EditBox8_Label = New System.Windows.Forms.Label()
        Me.EditBox8 = New System.Windows.Forms.TextBox()
        Me.EditBox7_Label = New System.Windows.Forms.Label()
        Me.EditBox7 = New System.Windows.Forms.TextBox()
        Me.EditBox6_Label = New System.Windows.Forms.Label()
        Me.EditBox6 = New System.Windows.Forms.TextBox()
        Me.EditBox5_Label = New System.Windows.Forms.Label()
        Me.EditBox5 = New System.Windows.Forms.TextBox()
        Me.EditBox4_Label = New System.Windows.Forms.Label()
        Me.EditBox4 = New System.Windows.Forms.TextBox()
        Me.EditBox3_Label = New System.Windows.Forms.Label()
        Me.EditBox3 = New System.Windows.Forms.TextBox()
        Me.EditBox2_Label = New System.Windows.Forms.Label()
        Me.EditBox2 = New System.Windows.Forms.TextBox()
        Me.EditBox1_Label = New System.Windows.Forms.Label()
        Me.EditBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox20_Label = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19_Label = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18_Label = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17_Label = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16_Label = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15_Label = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14_Label = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13_Label = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12_Label = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11_Label = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox3_Label = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4_Label = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox2_Label = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox9_Label = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10_Label = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox8_Label = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GetDataTextBox15_Label = New System.Windows.Forms.Label()
        Me.GetDataTextBox15 = New System.Windows.Forms.TextBox()
        Me.SetDataTextBox16_Label = New System.Windows.Forms.Label()
        Me.SetDataTextBox16 = New System.Windows.Forms.TextBox()
        Me.FieldTen_Label = New System.Windows.Forms.Label()
        Me.FieldTen = New System.Windows.Forms.TextBox()
        Me.FieldEleven_Label = New System.Windows.Forms.Label()
        Me.FieldEleven = New System.Windows.Forms.TextBox()
        Me.TextBox1_Label = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox6_Label = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7_Label = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.FieldFour_Label = New System.Windows.Forms.Label()
        Me.FieldFour = New System.Windows.Forms.TextBox()
        Me.FieldOne_Label = New System.Windows.Forms.Label()
        Me.FieldOne = New System.Windows.Forms.TextBox()
        Me.FieldTwo_Label = New System.Windows.Forms.Label()
        Me.FieldTwo = New System.Windows.Forms.TextBox()
        Me.FieldThree_Label = New System.Windows.Forms.Label()
        Me.FieldThree = New System.Windows.Forms.TextBox()
        Me.SetTextBox17_Label = New System.Windows.Forms.Label()
        Me.SetTextBox17 = New System.Windows.Forms.TextBox()
        Me.GetEditBox16_Label = New System.Windows.Forms.Label()
        Me.GetEditBox16 = New System.Windows.Forms.TextBox()
        Me.GetEditBox17_Label = New System.Windows.Forms.Label()
        Me.GetEditBox17 = New System.Windows.Forms.TextBox()
        Me.GetEditBox18_Label = New System.Windows.Forms.Label()
        Me.GetEditBox18 = New System.Windows.Forms.TextBox()
        Me.SelectorTwo_Label = New System.Windows.Forms.Label()
        Me.SelectorTwo = New System.Windows.Forms.ComboBox()
        Me.SelectorOne_Label = New System.Windows.Forms.Label()
        Me.SelectorOne = New System.Windows.Forms.ComboBox()
        Me.OptionTwo = New System.Windows.Forms.CheckBox()
        Me.EnableOption = New System.Windows.Forms.CheckBox()
        Me.txt_sigmaPerm1e_Cr_Label = New System.Windows.Forms.Label()
        Me.txt_sigmaPerm1e_Cr = New System.Windows.Forms.TextBox()
        Me.__n038459fddaedadd99403c798_Label = New System.Windows.Forms.Label()
        Me.__n038459fddaedadd99403c798 = New System.Windows.Forms.TextBox()
        Me.GetDataComboBox01_Label = New System.Windows.Forms.Label()
        Me.GetDataComboBox01 = New System.Windows.Forms.ComboBox()
        Me.imin_cr_Label = New System.Windows.Forms.Label()
        Me.imin_cr_TextBox = New System.Windows.Forms.TextBox()
        Me.lambda_cr_Label = New System.Windows.Forms.Label()
        Me.lambda_cr_TextBox = New System.Windows.Forms.TextBox()
        Me.omegaR_cr_label = New System.Windows.Forms.Label()
        Me.omegaR_cr_TextBox = New System.Windows.Forms.TextBox()
        Me.tocz_cr = New System.Windows.Forms.PictureBox()
        Me.PicturePrimary = New System.Windows.Forms.PictureBox()
        Me.GetDataTextBox14_Label = New System.Windows.Forms.Label()
        Me.GetDataTextBox14 = New System.Windows.Forms.TextBox()
        Me.GetDataTextBox13_Label = New System.Windows.Forms.Label()
        Me.GetDataTextBox13 = New System.Windows.Forms.TextBox()
        Me.SetDataTextBox12_Label = New System.Windows.Forms.Label()
        Me.SetDataTextBox12 = New System.Windows.Forms.TextBox()
        Me.GetDataTextBox11_Label = New System.Windows.Forms.Label()
        Me.GetDataTextBox11 = New System.Windows.Forms.TextBox()
        Me.GetDataTextBox10_Label = New System.Windows.Forms.Label()
        Me.GetDataTextBox10 = New System.Windows.Forms.TextBox()
        Me.DataTextBox09_Label = New System.Windows.Forms.Label()
        Me.DataTextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox32_Label = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.DataTextBox08_Label = New System.Windows.Forms.Label()
        Me.DataTextBox08 = New System.Windows.Forms.TextBox()
        Me.DataTextBox07_Label = New System.Windows.Forms.Label()
        Me.DataTextBox07 = New System.Windows.Forms.TextBox()
        Me.DataTextBox06_Label = New System.Windows.Forms.Label()
        Me.DataTextBox06 = New System.Windows.Forms.TextBox()
        Me.DataTextBox05_Label = New System.Windows.Forms.Label()
        Me.DataTextBox05 = New System.Windows.Forms.TextBox()
        Me.DataTextBox04_Label = New System.Windows.Forms.Label()
        Me.DataTextBox04 = New System.Windows.Forms.TextBox()
        Me.DataTextBox03_Label = New System.Windows.Forms.Label()
        Me.DataTextBox03 = New System.Windows.Forms.TextBox()
        Me.DataTextBox02_Label = New System.Windows.Forms.Label()
        Me.DataTextBox02 = New System.Windows.Forms.TextBox()
        Me.DataTextBox01_Label = New System.Windows.Forms.Label()
        Me.DataTextBox01 = New System.Windows.Forms.TextBox()
        Me.DataBox20_Label = New System.Windows.Forms.Label()
        Me.DataBox20 = New System.Windows.Forms.TextBox()
        Me.DataBox19_Label = New System.Windows.Forms.Label()
        Me.DataBox19 = New System.Windows.Forms.TextBox()
        Me.DataBox18_Label = New System.Windows.Forms.Label()
        Me.DataBox18 = New System.Windows.Forms.TextBox()
        Me.DataBox17_Label = New System.Windows.Forms.Label()
        Me.DataBox17 = New System.Windows.Forms.TextBox()
        Me.DataBox16_Label = New System.Windows.Forms.Label()
        Me.DataBox16 = New System.Windows.Forms.TextBox()
        Me.DataBox15_Label = New System.Windows.Forms.Label()
        Me.DataBox15 = New System.Windows.Forms.TextBox()
        Me.DataBox14_Label = New System.Windows.Forms.Label()
        Me.DataBox14 = New System.Windows.Forms.TextBox()
        Me.DataBox13_Label = New System.Windows.Forms.Label()
        Me.DataBox13 = New System.Windows.Forms.TextBox()
        Me.DataBox12_Label = New System.Windows.Forms.Label()
        Me.DataBox12 = New System.Windows.Forms.TextBox()
        Me.DataBox11_Label = New System.Windows.Forms.Label()
        Me.DataBox11 = New System.Windows.Forms.TextBox()
        Me.DataBox10_Label = New System.Windows.Forms.Label()
        Me.DataBox10 = New System.Windows.Forms.TextBox()
        Me.DataBox2_Label = New System.Windows.Forms.Label()
        Me.DataBox2 = New System.Windows.Forms.TextBox()
        Me.DataBox3_Label = New System.Windows.Forms.Label()
        Me.DataBox3 = New System.Windows.Forms.TextBox()
        Me.DataBox1_Label = New System.Windows.Forms.Label()
        Me.DataBox1 = New System.Windows.Forms.TextBox()
        Me.DataBox8_Label = New System.Windows.Forms.Label()
        Me.DataBox8 = New System.Windows.Forms.TextBox()
        Me.DataBox9_Label = New System.Windows.Forms.Label()
        Me.DataBox9 = New System.Windows.Forms.TextBox()
        Me.DataBox7_Label = New System.Windows.Forms.Label()
        Me.DataBox7 = New System.Windows.Forms.TextBox()
        Me.DataBox5_Label = New System.Windows.Forms.Label()
        Me.DataBox5 = New System.Windows.Forms.TextBox()
        Me.DataBox6_Label = New System.Windows.Forms.Label()
        Me.DataBox6 = New System.Windows.Forms.TextBox()
        Me.FieldFive_Label = New System.Windows.Forms.Label()
        Me.FieldFive = New System.Windows.Forms.TextBox()
        Me.FieldSix_Label = New System.Windows.Forms.Label()
        Me.FieldSix = New System.Windows.Forms.TextBox()
        Me.FieldEight_Label = New System.Windows.Forms.Label()
        Me.FieldEight = New System.Windows.Forms.TextBox()
        Me.FieldNine_Label = New System.Windows.Forms.Label()
        Me.FieldNine = New System.Windows.Forms.TextBox()
        Me.SelectorThree_Label = New System.Windows.Forms.Label()
        Me.SelectorThree = New System.Windows.Forms.ComboBox()
        Me.SelectorFour_Label = New System.Windows.Forms.Label()
        Me.SelectorFour = New System.Windows.Forms.ComboBox()
        Me.OptionFour = New System.Windows.Forms.CheckBox()
        Me.OptionThree = New System.Windows.Forms.CheckBox()
        Me.GetDataComboBox02_Label = New System.Windows.Forms.Label()
        Me.GetDataComboBox02 = New System.Windows.Forms.ComboBox()
        Me.imin_cwr_Label = New System.Windows.Forms.Label()
        Me.imin_cwr_TextBox = New System.Windows.Forms.TextBox()
        Me.lambda_cwr_Label = New System.Windows.Forms.Label()
        Me.lambda_cwr_TextBox = New System.Windows.Forms.TextBox()
        Me.omegaR_cwr_Label = New System.Windows.Forms.Label()
        Me.omegaR_cwr_TextBox = New System.Windows.Forms.TextBox()
        Me.GetImageBox3 = New System.Windows.Forms.PictureBox()
        Me.GetImageBox1 = New System.Windows.Forms.PictureBox()
        Me.GetValueBox10_Label = New System.Windows.Forms.Label()
        Me.GetValueBox10 = New System.Windows.Forms.TextBox()
        Me.GetValueBox11_Label = New System.Windows.Forms.Label()
        Me.GetValueBox11 = New System.Windows.Forms.TextBox()
        Me.SetTextBox40_Label = New System.Windows.Forms.Label()
        Me.SetTextBox40 = New System.Windows.Forms.TextBox()
        Me.GetInputBox15_Label = New System.Windows.Forms.Label()
        Me.GetInputBox15 = New System.Windows.Forms.TextBox()
        Me.GetComboBox03_Label = New System.Windows.Forms.Label()
        Me.GetComboBox03 = New System.Windows.Forms.ComboBox()
        Me.GetComboBox02_Label = New System.Windows.Forms.Label()
        Me.GetComboBox02 = New System.Windows.Forms.ComboBox()
        Me.GetTextBox21_Label = New System.Windows.Forms.Label()
        Me.GetTextBox21 = New System.Windows.Forms.TextBox()
        Me.GetValueBox13_Label = New System.Windows.Forms.Label()
        Me.GetValueBox13 = New System.Windows.Forms.TextBox()
        Me.GetValueBox14_Label = New System.Windows.Forms.Label()
        Me.GetValueBox14 = New System.Windows.Forms.TextBox()
        Me.GetTextBox31_Label = New System.Windows.Forms.Label()
        Me.GetTextBox31 = New System.Windows.Forms.TextBox()
        Me.GetTextBox34_Label = New System.Windows.Forms.Label()
        Me.GetTextBox34 = New System.Windows.Forms.TextBox()
        Me.GetValueBox12_Label = New System.Windows.Forms.Label()
        Me.GetValueBox12 = New System.Windows.Forms.TextBox()
        Me.GetCheckBox02 = New System.Windows.Forms.CheckBox()
        Me.txt_omjerMaterijala_Label = New System.Windows.Forms.Label()
        Me.txt_omjerMaterijala = New System.Windows.Forms.TextBox()
        Me.stepen_iskoristenja_Ctrl_Label = New System.Windows.Forms.Label()
        Me.stepen_iskoristenja_Ctrl = New System.Windows.Forms.TextBox()
        Me.tbNp_Label = New System.Windows.Forms.Label()
        Me.tbNp = New System.Windows.Forms.TextBox()
        Me.TextBox40_Label = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.ValueBox12_Label = New System.Windows.Forms.Label()
        Me.ValueBox12 = New System.Windows.Forms.TextBox()
        Me.ValueBox11_Label = New System.Windows.Forms.Label()
        Me.ValueBox11 = New System.Windows.Forms.TextBox()
        Me.ValueBox14_Label = New System.Windows.Forms.Label()
        Me.ValueBox14 = New System.Windows.Forms.TextBox()
        Me.ValueBox13_Label = New System.Windows.Forms.Label()
        Me.ValueBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox34_Label = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox31_Label = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox21_Label = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox52_Label = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.GetGroupBox24 = New System.Windows.Forms.GroupBox()
        Me.GetTextBox25_Label = New System.Windows.Forms.Label()
        Me.GetTextBox25 = New System.Windows.Forms.TextBox()
        Me.tbReduktorL_Label = New System.Windows.Forms.Label()
        Me.tbReduktorL = New System.Windows.Forms.TextBox()
        Me.GetLabel28 = New System.Windows.Forms.Label()
        Me.pb_utoriOkvira = New System.Windows.Forms.PictureBox()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.GetRadioButton19 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton18 = New System.Windows.Forms.RadioButton()
        Me.GetOptionButton01 = New System.Windows.Forms.RadioButton()
        Me.GetOptionButton02 = New System.Windows.Forms.RadioButton()
        Me.GetOptionButton03 = New System.Windows.Forms.RadioButton()
        Me.InputBox19_Label = New System.Windows.Forms.Label()
        Me.InputBox19 = New System.Windows.Forms.TextBox()
        Me.GetTextBox1_Label = New System.Windows.Forms.Label()
        Me.GetTextBox1 = New System.Windows.Forms.TextBox()
        Me.GetTextBox2_Label = New System.Windows.Forms.Label()
        Me.GetTextBox2 = New System.Windows.Forms.TextBox()
        Me.GetTextBox3_Label = New System.Windows.Forms.Label()
        Me.GetTextBox3 = New System.Windows.Forms.TextBox()
        Me.DataTextBox6_Label = New System.Windows.Forms.Label()
        Me.DataTextBox6 = New System.Windows.Forms.TextBox()
        Me.GetTextBox42_Label = New System.Windows.Forms.Label()
        Me.GetTextBox42 = New System.Windows.Forms.TextBox()
        Me.GetTextBox6_Label = New System.Windows.Forms.Label()
        Me.GetTextBox6 = New System.Windows.Forms.TextBox()
        Me.SetTextBox5_Label = New System.Windows.Forms.Label()
        Me.SetTextBox5 = New System.Windows.Forms.TextBox()
        Me.SetTextBox72_Label = New System.Windows.Forms.Label()
        Me.SetTextBox72 = New System.Windows.Forms.TextBox()
        Me.GetTextBox8_Label = New System.Windows.Forms.Label()
        Me.GetTextBox8 = New System.Windows.Forms.TextBox()
        Me.GetTextBox122_Label = New System.Windows.Forms.Label()
        Me.GetTextBox122 = New System.Windows.Forms.TextBox()
        Me.GetTextBox13_Label = New System.Windows.Forms.Label()
        Me.GetTextBox13 = New System.Windows.Forms.TextBox()
        Me.GetTextBox14_Label = New System.Windows.Forms.Label()
        Me.GetTextBox14 = New System.Windows.Forms.TextBox()
        Me.GetTextBox9_Label = New System.Windows.Forms.Label()
        Me.GetTextBox9 = New System.Windows.Forms.TextBox()
        Me.GetTextBox10_Label = New System.Windows.Forms.Label()
        Me.GetTextBox10 = New System.Windows.Forms.TextBox()
        Me.GetTextBox15_Label = New System.Windows.Forms.Label()
        Me.GetTextBox15 = New System.Windows.Forms.TextBox()
        Me.GetTextBox11_Label = New System.Windows.Forms.Label()
        Me.GetTextBox11 = New System.Windows.Forms.TextBox()
        Me.GetTextBox16_Label = New System.Windows.Forms.Label()
        Me.GetTextBox16 = New System.Windows.Forms.TextBox()
        Me.InputBox012_Label = New System.Windows.Forms.Label()
        Me.InputBox012 = New System.Windows.Forms.TextBox()
        Me.InputBox02_Label = New System.Windows.Forms.Label()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.AuxTextBox11_Label = New System.Windows.Forms.Label()
        Me.AuxTextBox11 = New System.Windows.Forms.TextBox()
        Me.tbDin3_Label = New System.Windows.Forms.Label()
        Me.tbDin3 = New System.Windows.Forms.TextBox()
        Me.InputBox062_Label = New System.Windows.Forms.Label()
        Me.InputBox062 = New System.Windows.Forms.TextBox()
        Me.tbDin1_Label = New System.Windows.Forms.Label()
        Me.tbDin1 = New System.Windows.Forms.TextBox()
        Me.InputBox082_Label = New System.Windows.Forms.Label()
        Me.InputBox082 = New System.Windows.Forms.TextBox()
        Me.InputBox092_Label = New System.Windows.Forms.Label()
        Me.InputBox092 = New System.Windows.Forms.TextBox()
        Me.InputBox102_Label = New System.Windows.Forms.Label()
        Me.InputBox102 = New System.Windows.Forms.TextBox()
        Me.InputBox11_Label = New System.Windows.Forms.Label()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox122_Label = New System.Windows.Forms.Label()
        Me.InputBox122 = New System.Windows.Forms.TextBox()
        Me.InputBox13_Label = New System.Windows.Forms.Label()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.InputBox142_Label = New System.Windows.Forms.Label()
        Me.InputBox142 = New System.Windows.Forms.TextBox()
        Me.tbl3_Label = New System.Windows.Forms.Label()
        Me.tbl3 = New System.Windows.Forms.TextBox()
        Me.InputBox16_Label = New System.Windows.Forms.Label()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.InputBox17_Label = New System.Windows.Forms.Label()
        Me.InputBox17 = New System.Windows.Forms.TextBox()
        Me.InputBox18_Label = New System.Windows.Forms.Label()
        Me.InputBox18 = New System.Windows.Forms.TextBox()
        Me.tbl1_Label = New System.Windows.Forms.Label()
        Me.tbl1 = New System.Windows.Forms.TextBox()
        Me.InputBox20_Label = New System.Windows.Forms.Label()
        Me.InputBox20 = New System.Windows.Forms.TextBox()
        Me.InputBox21_Label = New System.Windows.Forms.Label()
        Me.InputBox21 = New System.Windows.Forms.TextBox()
        Me.DataTextBox1_Label = New System.Windows.Forms.Label()
        Me.DataTextBox1 = New System.Windows.Forms.TextBox()
        Me.DataTextBox2_Label = New System.Windows.Forms.Label()
        Me.DataTextBox2 = New System.Windows.Forms.TextBox()
        Me.DataTextBox3_Label = New System.Windows.Forms.Label()
        Me.DataTextBox3 = New System.Windows.Forms.TextBox()
        Me.DataTextBox4_Label = New System.Windows.Forms.Label()
        Me.DataTextBox4 = New System.Windows.Forms.TextBox()
        Me.DataTextBox5_Label = New System.Windows.Forms.Label()
        Me.DataTextBox5 = New System.Windows.Forms.TextBox()
        Me.DataTextBox7_Label = New System.Windows.Forms.Label()
        Me.DataTextBox7 = New System.Windows.Forms.TextBox()
        Me.DataLabel11 = New System.Windows.Forms.Label()
        Me.DataLabel14 = New System.Windows.Forms.Label()
        Me.DataComboBox1_Label = New System.Windows.Forms.Label()
        Me.DataComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DataLabel12 = New System.Windows.Forms.Label()
        Me.InputBox12_Label = New System.Windows.Forms.Label()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.InfoLabel112 = New System.Windows.Forms.Label()
        Me.InfoLabel102 = New System.Windows.Forms.Label()
        Me.InputBox14_Label = New System.Windows.Forms.Label()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.ix_TextBox_Label = New System.Windows.Forms.Label()
        Me.ix_TextBox = New System.Windows.Forms.TextBox()
        Me.OptionCheck01 = New System.Windows.Forms.CheckBox()
        Me.InfoLabel092 = New System.Windows.Forms.Label()
        Me.InfoLabel082 = New System.Windows.Forms.Label()
        Me.InfoLabel072 = New System.Windows.Forms.Label()
        Me.InfoLabel062 = New System.Windows.Forms.Label()
        Me.PotrA_ctrl_Label = New System.Windows.Forms.Label()
        Me.PotrA_ctrl = New System.Windows.Forms.TextBox()
        Me.tbMk2_Label = New System.Windows.Forms.Label()
        Me.tbMk2 = New System.Windows.Forms.TextBox()
        Me.tbMvr_Label = New System.Windows.Forms.Label()
        Me.tbMvr = New System.Windows.Forms.TextBox()
        Me.tbL_Label = New System.Windows.Forms.Label()
        Me.tbL = New System.Windows.Forms.TextBox()
        Me.tbDph_Label = New System.Windows.Forms.Label()
        Me.tbDph = New System.Windows.Forms.TextBox()
        Me.GetComboBox42_Label = New System.Windows.Forms.Label()
        Me.GetComboBox42 = New System.Windows.Forms.ComboBox()
        Me.TextBox42_Label = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.label27 = New System.Windows.Forms.Label()
        Me.label202 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.label102 = New System.Windows.Forms.Label()
        Me.label92 = New System.Windows.Forms.Label()
        Me.label222 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.panel3 = New System.Windows.Forms.Panel()
        Me.GetRadioButton3 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.panel4 = New System.Windows.Forms.Panel()
        Me.GetOptionButton05 = New System.Windows.Forms.RadioButton()
        Me.GetOptionButton04 = New System.Windows.Forms.RadioButton()
        Me.panel5 = New System.Windows.Forms.Panel()
        Me.DataRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.DataRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.DataRadioButton3 = New System.Windows.Forms.RadioButton()
        Me.izracunVodilice_Button = New System.Windows.Forms.Button()
        Me.SecondButton = New System.Windows.Forms.Button()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.izracunOpterecenjaGradevina_Button = New System.Windows.Forms.Button()
        Me.izracunEnergUcinkovitost_Button = New System.Windows.Forms.Button()
        Me.NotesGroupBox = New System.Windows.Forms.GroupBox()
        Me.DocumentToPrint = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialogControl = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewControl = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.menuStrip1.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.DataTabPage1.SuspendLayout()
        Me.ThirdTabPage.SuspendLayout()
        Me.GetTabPage43.SuspendLayout()
        Me.MainTab.SuspendLayout()
        Me.DetailsTab.SuspendLayout()
        Me.MainTabPage.SuspendLayout()
        Me.GetTabPage20.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        Me.GetDataTabPage.SuspendLayout()
        Me.tpZavrsniIzracuni.SuspendLayout()
        Me.DataGroupBox2.SuspendLayout()
        Me.pnlVi180.SuspendLayout()
        Me.pnlVi360.SuspendLayout()
        Me.Section05.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.pozicijaKabine_GroupBox.SuspendLayout()
        Me.GetGroupBox45.SuspendLayout()
        Me.InfoGroupBox01.SuspendLayout()
        Me.InfoGroupBox02.SuspendLayout()
        Me.ChoiceGroup.SuspendLayout()
        Me.GetPanel1.SuspendLayout()
        Me.GetPanel2.SuspendLayout()
        Me.kompenzacija_GroupBox.SuspendLayout()
        Me.GetGroupBox24.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.panel3.SuspendLayout()
        Me.panel4.SuspendLayout()
        Me.panel5.SuspendLayout()
        Me.NotesGroupBox.SuspendLayout()
        CType(Me.ReportPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetImageBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetImageBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tocz_cr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePrimary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetImageBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetImageBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_utoriOkvira, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'menuStrip1
        '
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileToolStripMenuItem, Me.pogledToolStripMenuItem, Me.postavkeToolStripMenuItem, Me.helpToolStripMenuItem})
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.menuStrip1.TabIndex = 0
        '
        'fileToolStripMenuItem
        '
        Me.fileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.noviProjektToolStripMenuItem, Me.loadProjectToolStripMenuItem, Me.saveToolStripMenuItem, Me.spremiKaoToolStripMenuItem, Me.fileToolStripMenuItem1, Me.ispisToolStripMenuItem, Me.pregledIspisaToolStripMenuItem, Me.postavkeStraniceToolStripMenuItem, Me.izlazToolStripMenuItem})
        Me.fileToolStripMenuItem.Name = "fileToolStripMenuItem"
        Me.fileToolStripMenuItem.Size = New System.Drawing.Size(60, 22)
        Me.fileToolStripMenuItem.Text = "File"
        '
        'noviProjektToolStripMenuItem
        '
        Me.noviProjektToolStripMenuItem.Name = "noviProjektToolStripMenuItem"
        Me.noviProjektToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.noviProjektToolStripMenuItem.Text = "Novi projekt"
        AddHandler Me.noviProjektToolStripMenuItem.Click, AddressOf Me.ShowOptionsDialog
        '
        'loadProjectToolStripMenuItem
        '
        Me.loadProjectToolStripMenuItem.Name = "loadProjectToolStripMenuItem"
        Me.loadProjectToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.loadProjectToolStripMenuItem.Text = "Load project"
        AddHandler Me.loadProjectToolStripMenuItem.Click, AddressOf Me.OnSaveLoadDemoClicked
        '
        'saveToolStripMenuItem
        '
        Me.saveToolStripMenuItem.Name = "saveToolStripMenuItem"
        Me.saveToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.saveToolStripMenuItem.Text = "Save"
        AddHandler Me.saveToolStripMenuItem.Click, AddressOf Me.OnSaveLoadDemo2Clicked
        '
        'spremiKaoToolStripMenuItem
        '
        Me.spremiKaoToolStripMenuItem.Name = "spremiKaoToolStripMenuItem"
        Me.spremiKaoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.spremiKaoToolStripMenuItem.Text = "Spremi kao"
        AddHandler Me.spremiKaoToolStripMenuItem.Click, AddressOf Me.OnSaveLoadDemo5Clicked
        '
        'fileToolStripMenuItem1
        '
        Me.fileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.loadToolStripMenuItem, Me.saveToolStripMenuItem1})
        Me.fileToolStripMenuItem1.Name = "fileToolStripMenuItem1"
        Me.fileToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.fileToolStripMenuItem1.Text = "File"
        '
        'loadToolStripMenuItem
        '
        Me.loadToolStripMenuItem.Name = "loadToolStripMenuItem"
        Me.loadToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.loadToolStripMenuItem.Text = "Load"
        AddHandler Me.loadToolStripMenuItem.Click, AddressOf Me.OnSaveLoadDemo3Clicked
        '
        'saveToolStripMenuItem1
        '
        Me.saveToolStripMenuItem1.Name = "saveToolStripMenuItem1"
        Me.saveToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.saveToolStripMenuItem1.Text = "Save"
        AddHandler Me.saveToolStripMenuItem1.Click, AddressOf Me.OnSaveLoadDemo4Clicked
        '
        'ispisToolStripMenuItem
        '
        Me.ispisToolStripMenuItem.Name = "ispisToolStripMenuItem"
        Me.ispisToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ispisToolStripMenuItem.Text = "Ispis"
        AddHandler Me.ispisToolStripMenuItem.Click, AddressOf Me.OnPrintClicked
        '
        'pregledIspisaToolStripMenuItem
        '
        Me.pregledIspisaToolStripMenuItem.Name = "pregledIspisaToolStripMenuItem"
        Me.pregledIspisaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.pregledIspisaToolStripMenuItem.Text = "Pregled ispisa"
        AddHandler Me.pregledIspisaToolStripMenuItem.Click, AddressOf Me.OnPrintPreviewClicked
        '
        'postavkeStraniceToolStripMenuItem
        '
        Me.postavkeStraniceToolStripMenuItem.Name = "postavkeStraniceToolStripMenuItem"
        Me.postavkeStraniceToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.postavkeStraniceToolStripMenuItem.Text = "Postavke stranice"
        AddHandler Me.postavkeStraniceToolStripMenuItem.Click, AddressOf Me.OnPageSetupClicked
        '
        'izlazToolStripMenuItem
        '
        Me.izlazToolStripMenuItem.Name = "izlazToolStripMenuItem"
        Me.izlazToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.izlazToolStripMenuItem.Text = "Izlaz"
        AddHandler Me.izlazToolStripMenuItem.Click, AddressOf Me.OnExitClicked
        '
        'pogledToolStripMenuItem
        '
        Me.pogledToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem, Me.planToolStripMenuItem, Me.carMountingToolStripMenuItem, Me.cylinderHeadToolStripMenuItem, Me.machineFrameToolStripMenuItem})
        Me.pogledToolStripMenuItem.Name = "pogledToolStripMenuItem"
        Me.pogledToolStripMenuItem.Size = New System.Drawing.Size(60, 22)
        Me.pogledToolStripMenuItem.Text = "Pogled"
        '
        'dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem
        '
        Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.Name = "dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem"
        Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.CheckOnClick = True
        Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.Text = "Pogled na dizalo"
        AddHandler Me.dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.CheckedChanged, AddressOf Me.OnAppWindowCheckChanged
        '
        'planToolStripMenuItem
        '
        Me.planToolStripMenuItem.Name = "planToolStripMenuItem"
        Me.planToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.planToolStripMenuItem.Text = "Plan"
        AddHandler Me.planToolStripMenuItem.Click, AddressOf Me.OnSetupTabsClicked
        '
        'carMountingToolStripMenuItem
        '
        Me.carMountingToolStripMenuItem.Name = "carMountingToolStripMenuItem"
        Me.carMountingToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.carMountingToolStripMenuItem.Text = "Car mounting"
        AddHandler Me.carMountingToolStripMenuItem.Click, AddressOf Me.OnShowFetClicked
        '
        'cylinderHeadToolStripMenuItem
        '
        Me.cylinderHeadToolStripMenuItem.Name = "cylinderHeadToolStripMenuItem"
        Me.cylinderHeadToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.cylinderHeadToolStripMenuItem.Text = "Cylinder head"
        AddHandler Me.cylinderHeadToolStripMenuItem.Click, AddressOf Me.OnShowFeoClicked
        '
        'machineFrameToolStripMenuItem
        '
        Me.machineFrameToolStripMenuItem.Name = "machineFrameToolStripMenuItem"
        Me.machineFrameToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.machineFrameToolStripMenuItem.Text = "Machine frame"
        AddHandler Me.machineFrameToolStripMenuItem.Click, AddressOf Me.OnShowFenClicked
        '
        'postavkeToolStripMenuItem
        '
        Me.postavkeToolStripMenuItem.Name = "postavkeToolStripMenuItem"
        Me.postavkeToolStripMenuItem.Size = New System.Drawing.Size(60, 22)
        Me.postavkeToolStripMenuItem.Text = "Postavke"
        AddHandler Me.postavkeToolStripMenuItem.Click, AddressOf Me.ShowSecondaryDialog
        '
        'helpToolStripMenuItem
        '
        Me.helpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.licencaToolStripMenuItem, Me.naruciPunuVerzijuToolStripMenuItem, Me.kontaktToolStripMenuItem, Me.aboutToolStripMenuItem})
        Me.helpToolStripMenuItem.Name = "helpToolStripMenuItem"
        Me.helpToolStripMenuItem.Size = New System.Drawing.Size(60, 22)
        Me.helpToolStripMenuItem.Text = "Help"
        '
        'licencaToolStripMenuItem
        '
        Me.licencaToolStripMenuItem.Name = "licencaToolStripMenuItem"
        Me.licencaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.licencaToolStripMenuItem.Text = "Licenca"
        AddHandler Me.licencaToolStripMenuItem.Click, AddressOf Me.ShowLicenseDialog
        '
        'naruciPunuVerzijuToolStripMenuItem
        '
        Me.naruciPunuVerzijuToolStripMenuItem.Name = "naruciPunuVerzijuToolStripMenuItem"
        Me.naruciPunuVerzijuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.naruciPunuVerzijuToolStripMenuItem.Text = "Naruci punu verziju"
        AddHandler Me.naruciPunuVerzijuToolStripMenuItem.Click, AddressOf Me.ShowOrderDialog
        '
        'kontaktToolStripMenuItem
        '
        Me.kontaktToolStripMenuItem.Name = "kontaktToolStripMenuItem"
        Me.kontaktToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.kontaktToolStripMenuItem.Text = "Kontakt"
        AddHandler Me.kontaktToolStripMenuItem.Click, AddressOf Me.ShowContactDialog
        '
        'aboutToolStripMenuItem
        '
        Me.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem"
        Me.aboutToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.aboutToolStripMenuItem.Text = "About"
        AddHandler Me.aboutToolStripMenuItem.Click, AddressOf Me.ShowDemoMessage
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.DataTabPage1)
        Me.MainTabControl.Controls.Add(Me.ThirdTabPage)
        Me.MainTabControl.Controls.Add(Me.GetTabPage43)
        Me.MainTabControl.Controls.Add(Me.MainTab)
        Me.MainTabControl.Controls.Add(Me.DetailsTab)
        Me.MainTabControl.Controls.Add(Me.MainTabPage)
        Me.MainTabControl.Controls.Add(Me.GetTabPage20)
        Me.MainTabControl.Controls.Add(Me.SecondTabPage)
        Me.MainTabControl.Controls.Add(Me.GetDataTabPage)
        Me.MainTabControl.Controls.Add(Me.tpZavrsniIzracuni)
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(1264, 776)
        Me.MainTabControl.TabIndex = 1
        '
        'DataTabPage1
        '
        Me.DataTabPage1.AutoScroll = True
        Me.DataTabPage1.Controls.Add(Me.DataLabel24)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox12_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox12)
        Me.DataTabPage1.Controls.Add(Me.DataLabel19)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox11_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox11)
        Me.DataTabPage1.Controls.Add(Me.DataLabel23)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox13_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox13)
        Me.DataTabPage1.Controls.Add(Me.DataLabel21)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox14_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox14)
        Me.DataTabPage1.Controls.Add(Me.DataLabel20)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox1_Label)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox1)
        Me.DataTabPage1.Controls.Add(Me.DataLabel18)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox2_Label)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox2)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox3_Label)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox3)
        Me.DataTabPage1.Controls.Add(Me.QuaternaryLabel)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox4_Label)
        Me.DataTabPage1.Controls.Add(Me.ExtraTextBox4)
        Me.DataTabPage1.Controls.Add(Me.TertiaryLabel)
        Me.DataTabPage1.Controls.Add(Me.SecondaryInput_Label)
        Me.DataTabPage1.Controls.Add(Me.SecondaryInput)
        Me.DataTabPage1.Controls.Add(Me.SecondaryLabel)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox15_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox15)
        Me.DataTabPage1.Controls.Add(Me.PrimaryLabel)
        Me.DataTabPage1.Controls.Add(Me.DataLabel15)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox8_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox8)
        Me.DataTabPage1.Controls.Add(Me.DataButton1)
        Me.DataTabPage1.Controls.Add(Me.DemoHiddenControl)
        Me.DataTabPage1.Controls.Add(Me.GetDataLabel29)
        Me.DataTabPage1.Controls.Add(Me.GetDataLabel28)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox10_Label)
        Me.DataTabPage1.Controls.Add(Me.DataTextBox10)
        Me.DataTabPage1.Controls.Add(Me.ReportPictureBox)
        Me.DataTabPage1.Controls.Add(Me.LogoPictureBox)
        Me.DataTabPage1.Controls.Add(Me.DataGroupBox2)
        Me.DataTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.DataTabPage1.Name = "DataTabPage1"
        Me.DataTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.DataTabPage1.Size = New System.Drawing.Size(1256, 750)
        Me.DataTabPage1.TabIndex = 0
        Me.DataTabPage1.Text = "DataTabPage1"
        Me.DataTabPage1.UseVisualStyleBackColor = True
        '
        'ThirdTabPage
        '
        Me.ThirdTabPage.AutoScroll = True
        Me.ThirdTabPage.Controls.Add(Me.SetOptionCombo32_Label)
        Me.ThirdTabPage.Controls.Add(Me.SetOptionCombo32)
        Me.ThirdTabPage.Controls.Add(Me.SetInputBox04_Label)
        Me.ThirdTabPage.Controls.Add(Me.SetInputBox04)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox24_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox24)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox34_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox34)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox37_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox37)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox482_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox482)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox49_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox49)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox51_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox51)
        Me.ThirdTabPage.Controls.Add(Me.SetInputBox52_Label)
        Me.ThirdTabPage.Controls.Add(Me.SetInputBox52)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox55_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox55)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox02_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetInputBox02)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo27_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo27)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo28_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo28)
        Me.ThirdTabPage.Controls.Add(Me.GetCheckBox08)
        Me.ThirdTabPage.Controls.Add(Me.SelectionComboBox_Label)
        Me.ThirdTabPage.Controls.Add(Me.SelectionComboBox)
        Me.ThirdTabPage.Controls.Add(Me.promjenaSmjeraUzeta_CheckBox)
        Me.ThirdTabPage.Controls.Add(Me.showD_Ctrl_Label)
        Me.ThirdTabPage.Controls.Add(Me.showD_Ctrl)
        Me.ThirdTabPage.Controls.Add(Me.tbSw_Label)
        Me.ThirdTabPage.Controls.Add(Me.tbSw)
        Me.ThirdTabPage.Controls.Add(Me.GetCheckBox2)
        Me.ThirdTabPage.Controls.Add(Me.GetGuideCountCombo_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetGuideCountCombo)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo31_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo31)
        Me.ThirdTabPage.Controls.Add(Me.GetPistonLoadComboBox_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetPistonLoadComboBox)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo20_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo20)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo30_Label)
        Me.ThirdTabPage.Controls.Add(Me.GetOptionCombo30)
        Me.ThirdTabPage.Controls.Add(Me.OptionCheckBox01)
        Me.ThirdTabPage.Controls.Add(Me.v_Label)
        Me.ThirdTabPage.Controls.Add(Me.v_TextBox)
        Me.ThirdTabPage.Controls.Add(Me.GetImageBox26)
        Me.ThirdTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ThirdTabPage.Name = "ThirdTabPage"
        Me.ThirdTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ThirdTabPage.Size = New System.Drawing.Size(1256, 750)
        Me.ThirdTabPage.TabIndex = 1
        Me.ThirdTabPage.Text = "ThirdTabPage"
        Me.ThirdTabPage.UseVisualStyleBackColor = True
        '
        'GetTabPage43
        '
        Me.GetTabPage43.AutoScroll = True
        Me.GetTabPage43.Controls.Add(Me.GetDataTextBox17_Label)
        Me.GetTabPage43.Controls.Add(Me.GetDataTextBox17)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox72_Label)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox72)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox12_Label)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox12)
        Me.GetTabPage43.Controls.Add(Me.InputBox202_Label)
        Me.GetTabPage43.Controls.Add(Me.InputBox202)
        Me.GetTabPage43.Controls.Add(Me.InputBox212_Label)
        Me.GetTabPage43.Controls.Add(Me.InputBox212)
        Me.GetTabPage43.Controls.Add(Me.InputBox22_Label)
        Me.GetTabPage43.Controls.Add(Me.InputBox22)
        Me.GetTabPage43.Controls.Add(Me.InputBox23_Label)
        Me.GetTabPage43.Controls.Add(Me.InputBox23)
        Me.GetTabPage43.Controls.Add(Me.InputBox182_Label)
        Me.GetTabPage43.Controls.Add(Me.InputBox182)
        Me.GetTabPage43.Controls.Add(Me.EleventhTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.EleventhTextBox)
        Me.GetTabPage43.Controls.Add(Me.FirstTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.FirstTextBox)
        Me.GetTabPage43.Controls.Add(Me.SecondTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.SecondTextBox)
        Me.GetTabPage43.Controls.Add(Me.ThirdTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.ThirdTextBox)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox12_Label)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox12)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox13_Label)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox13)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox14_Label)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox14)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox15_Label)
        Me.GetTabPage43.Controls.Add(Me.InputTextBox15)
        Me.GetTabPage43.Controls.Add(Me.FourthTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.FourthTextBox)
        Me.GetTabPage43.Controls.Add(Me.EighthTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.EighthTextBox)
        Me.GetTabPage43.Controls.Add(Me.TenthTextBox_Label)
        Me.GetTabPage43.Controls.Add(Me.TenthTextBox)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox4_Label)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox4)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox5_Label)
        Me.GetTabPage43.Controls.Add(Me.GetTextBox5)
        Me.GetTabPage43.Controls.Add(Me.SecondComboBox_Label)
        Me.GetTabPage43.Controls.Add(Me.SecondComboBox)
        Me.GetTabPage43.Controls.Add(Me.GetLabel10)
        Me.GetTabPage43.Controls.Add(Me.GetLabel11)
        Me.GetTabPage43.Controls.Add(Me.InfoLabel29)
        Me.GetTabPage43.Controls.Add(Me.InfoLabel30)
        Me.GetTabPage43.Controls.Add(Me.InfoLabel272)
        Me.GetTabPage43.Controls.Add(Me.InfoLabel28)
        Me.GetTabPage43.Controls.Add(Me.h_zas_Ctrl_Label)
        Me.GetTabPage43.Controls.Add(Me.h_zas_Ctrl)
        Me.GetTabPage43.Controls.Add(Me.tbSys_Label)
        Me.GetTabPage43.Controls.Add(Me.tbSys)
        Me.GetTabPage43.Controls.Add(Me.FirstComboBox_Label)
        Me.GetTabPage43.Controls.Add(Me.FirstComboBox)
        Me.GetTabPage43.Controls.Add(Me.InputOption1)
        Me.GetTabPage43.Controls.Add(Me.InputOption2)
        Me.GetTabPage43.Controls.Add(Me.InputOption3)
        Me.GetTabPage43.Controls.Add(Me.InputOption4)
        Me.GetTabPage43.Controls.Add(Me.br2n)
        Me.GetTabPage43.Controls.Add(Me.m3n)
        Me.GetTabPage43.Controls.Add(Me.m4n)
        Me.GetTabPage43.Controls.Add(Me.m5n)
        Me.GetTabPage43.Controls.Add(Me.pnlVi180)
        Me.GetTabPage43.Controls.Add(Me.pnlVi360)
        Me.GetTabPage43.Controls.Add(Me.Section05)
        Me.GetTabPage43.Controls.Add(Me.PictureBox12)
        Me.GetTabPage43.Controls.Add(Me.panel1)
        Me.GetTabPage43.Controls.Add(Me.pozicijaKabine_GroupBox)
        Me.GetTabPage43.Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage43.Name = "GetTabPage43"
        Me.GetTabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.GetTabPage43.Size = New System.Drawing.Size(1256, 750)
        Me.GetTabPage43.TabIndex = 2
        Me.GetTabPage43.Text = "GetTabPage43"
        Me.GetTabPage43.UseVisualStyleBackColor = True
        '
        'MainTab
        '
        Me.MainTab.AutoScroll = True
        Me.MainTab.Controls.Add(Me.GetValueBox05_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox05)
        Me.MainTab.Controls.Add(Me.GetValueBox06_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox06)
        Me.MainTab.Controls.Add(Me.InputTextBox16_Label)
        Me.MainTab.Controls.Add(Me.InputTextBox16)
        Me.MainTab.Controls.Add(Me.GetValueBox01_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox01)
        Me.MainTab.Controls.Add(Me.GetValueBox02_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox02)
        Me.MainTab.Controls.Add(Me.GetValueBox03_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox03)
        Me.MainTab.Controls.Add(Me.GetValueBox04_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox04)
        Me.MainTab.Controls.Add(Me.GetValueBox08_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox08)
        Me.MainTab.Controls.Add(Me.GetValueBox07_Label)
        Me.MainTab.Controls.Add(Me.GetValueBox07)
        Me.MainTab.Controls.Add(Me.AuxTextBox09_Label)
        Me.MainTab.Controls.Add(Me.AuxTextBox09)
        Me.MainTab.Controls.Add(Me.AuxTextBox10_Label)
        Me.MainTab.Controls.Add(Me.AuxTextBox10)
        Me.MainTab.Controls.Add(Me.GetInputBox14_Label)
        Me.MainTab.Controls.Add(Me.GetInputBox14)
        Me.MainTab.Controls.Add(Me.GetInputBox12_Label)
        Me.MainTab.Controls.Add(Me.GetInputBox12)
        Me.MainTab.Controls.Add(Me.GetTextBox82_Label)
        Me.MainTab.Controls.Add(Me.GetTextBox82)
        Me.MainTab.Controls.Add(Me.GetTextBox62_Label)
        Me.MainTab.Controls.Add(Me.GetTextBox62)
        Me.MainTab.Controls.Add(Me.ukupna_tezina_uzadi_powered_TextBox_Label)
        Me.MainTab.Controls.Add(Me.ukupna_tezina_uzadi_powered_TextBox)
        Me.MainTab.Controls.Add(Me.tezina_vodilice_giide_TextBox_Label)
        Me.MainTab.Controls.Add(Me.tezina_vodilice_giide_TextBox)
        Me.MainTab.Controls.Add(Me.broj_rebrastih_zubi_kod_trake_TextBox_Label)
        Me.MainTab.Controls.Add(Me.broj_rebrastih_zubi_kod_trake_TextBox)
        Me.MainTab.Controls.Add(Me.promjer_bubnja_troslojne_trake_TextBox_Label)
        Me.MainTab.Controls.Add(Me.promjer_bubnja_troslojne_trake_TextBox)
        Me.MainTab.Controls.Add(Me.GetCheckBox01)
        Me.MainTab.Controls.Add(Me.GetCheckBox3)
        Me.MainTab.Controls.Add(Me.GetLabel252)
        Me.MainTab.Controls.Add(Me.GetLabel263)
        Me.MainTab.Controls.Add(Me.GetLabel283)
        Me.MainTab.Controls.Add(Me.GetLabel272)
        Me.MainTab.Controls.Add(Me.GetValueLabel12)
        Me.MainTab.Controls.Add(Me.GetValueLabel13)
        Me.MainTab.Controls.Add(Me.GetValueLabel10)
        Me.MainTab.Controls.Add(Me.GetValueLabel11)
        Me.MainTab.Controls.Add(Me.InfoLabel26)
        Me.MainTab.Controls.Add(Me.GetValueLabel01)
        Me.MainTab.Controls.Add(Me.GetComboBox18_Label)
        Me.MainTab.Controls.Add(Me.GetComboBox18)
        Me.MainTab.Controls.Add(Me.GetComboBox16_Label)
        Me.MainTab.Controls.Add(Me.GetComboBox16)
        Me.MainTab.Controls.Add(Me.GetValueLabel16)
        Me.MainTab.Controls.Add(Me.GetValueLabel17)
        Me.MainTab.Controls.Add(Me.GetValueLabel14)
        Me.MainTab.Controls.Add(Me.GetValueLabel15)
        Me.MainTab.Controls.Add(Me.GetValueLabel08)
        Me.MainTab.Controls.Add(Me.GetValueLabel09)
        Me.MainTab.Controls.Add(Me.GetValueLabel06)
        Me.MainTab.Controls.Add(Me.GetValueLabel07)
        Me.MainTab.Controls.Add(Me.GetValueLabel04)
        Me.MainTab.Controls.Add(Me.GetValueLabel05)
        Me.MainTab.Controls.Add(Me.GetValueLabel02)
        Me.MainTab.Controls.Add(Me.GetValueLabel03)
        Me.MainTab.Controls.Add(Me.GetGroupBox45)
        Me.MainTab.Controls.Add(Me.InfoGroupBox01)
        Me.MainTab.Controls.Add(Me.InfoGroupBox02)
        Me.MainTab.Controls.Add(Me.ChoiceGroup)
        Me.MainTab.Controls.Add(Me.GetImageBox10)
        Me.MainTab.Controls.Add(Me.kompenzacija_GroupBox)
        Me.MainTab.Location = New System.Drawing.Point(4, 22)
        Me.MainTab.Name = "MainTab"
        Me.MainTab.Padding = New System.Windows.Forms.Padding(3)
        Me.MainTab.Size = New System.Drawing.Size(1256, 750)
        Me.MainTab.TabIndex = 3
        Me.MainTab.Text = "MainTab"
        Me.MainTab.UseVisualStyleBackColor = True
        '
        'DetailsTab
        '
        Me.DetailsTab.AutoScroll = True
        Me.DetailsTab.Controls.Add(Me.FieldSeven_Label)
        Me.DetailsTab.Controls.Add(Me.FieldSeven)
        Me.DetailsTab.Controls.Add(Me.GetInputBox28_Label)
        Me.DetailsTab.Controls.Add(Me.GetInputBox28)
        Me.DetailsTab.Controls.Add(Me.SetInputBox31_Label)
        Me.DetailsTab.Controls.Add(Me.SetInputBox31)
        Me.DetailsTab.Controls.Add(Me.GetInputBox33_Label)
        Me.DetailsTab.Controls.Add(Me.GetInputBox33)
        Me.DetailsTab.Controls.Add(Me.GetInputBox38_Label)
        Me.DetailsTab.Controls.Add(Me.GetInputBox38)
        Me.DetailsTab.Controls.Add(Me.GetInputBox43_Label)
        Me.DetailsTab.Controls.Add(Me.GetInputBox43)
        Me.DetailsTab.Controls.Add(Me.GetComboBox41_Label)
        Me.DetailsTab.Controls.Add(Me.GetComboBox41)
        Me.DetailsTab.Controls.Add(Me.GetCheckBox39)
        Me.DetailsTab.Controls.Add(Me.GetStatusLabel40)
        Me.DetailsTab.Controls.Add(Me.ub_c_ispit_1_cyw_Ctrl_Label)
        Me.DetailsTab.Controls.Add(Me.ub_c_ispit_1_cyw_Ctrl)
        Me.DetailsTab.Controls.Add(Me.GetComboBox01_Label)
        Me.DetailsTab.Controls.Add(Me.GetComboBox01)
        Me.DetailsTab.Location = New System.Drawing.Point(4, 22)
        Me.DetailsTab.Name = "DetailsTab"
        Me.DetailsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DetailsTab.Size = New System.Drawing.Size(1256, 750)
        Me.DetailsTab.TabIndex = 4
        Me.DetailsTab.Text = "DetailsTab"
        Me.DetailsTab.UseVisualStyleBackColor = True
        '
        'MainTabPage
        '
        Me.MainTabPage.AutoScroll = True
        Me.MainTabPage.Controls.Add(Me.EditBox15_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox15)
        Me.MainTabPage.Controls.Add(Me.EditBox14_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox14)
        Me.MainTabPage.Controls.Add(Me.EditBox13_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox13)
        Me.MainTabPage.Controls.Add(Me.EditBox12_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox12)
        Me.MainTabPage.Controls.Add(Me.EditBox11_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox11)
        Me.MainTabPage.Controls.Add(Me.EditBox10_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox10)
        Me.MainTabPage.Controls.Add(Me.TextBox22_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox22)
        Me.MainTabPage.Controls.Add(Me.EditBox9_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox9)
        Me.MainTabPage.Controls.Add(Me.EditBox8_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox8)
        Me.MainTabPage.Controls.Add(Me.EditBox7_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox7)
        Me.MainTabPage.Controls.Add(Me.EditBox6_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox6)
        Me.MainTabPage.Controls.Add(Me.EditBox5_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox5)
        Me.MainTabPage.Controls.Add(Me.EditBox4_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox4)
        Me.MainTabPage.Controls.Add(Me.EditBox3_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox3)
        Me.MainTabPage.Controls.Add(Me.EditBox2_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox2)
        Me.MainTabPage.Controls.Add(Me.EditBox1_Label)
        Me.MainTabPage.Controls.Add(Me.EditBox1)
        Me.MainTabPage.Controls.Add(Me.TextBox20_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox20)
        Me.MainTabPage.Controls.Add(Me.TextBox19_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox19)
        Me.MainTabPage.Controls.Add(Me.TextBox18_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox18)
        Me.MainTabPage.Controls.Add(Me.TextBox17_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox17)
        Me.MainTabPage.Controls.Add(Me.TextBox16_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox16)
        Me.MainTabPage.Controls.Add(Me.TextBox15_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox15)
        Me.MainTabPage.Controls.Add(Me.TextBox14_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox14)
        Me.MainTabPage.Controls.Add(Me.TextBox13_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox13)
        Me.MainTabPage.Controls.Add(Me.TextBox12_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox12)
        Me.MainTabPage.Controls.Add(Me.TextBox11_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox11)
        Me.MainTabPage.Controls.Add(Me.TextBox3_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox3)
        Me.MainTabPage.Controls.Add(Me.TextBox4_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox4)
        Me.MainTabPage.Controls.Add(Me.TextBox2_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox2)
        Me.MainTabPage.Controls.Add(Me.TextBox9_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox9)
        Me.MainTabPage.Controls.Add(Me.TextBox10_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox10)
        Me.MainTabPage.Controls.Add(Me.TextBox8_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox8)
        Me.MainTabPage.Controls.Add(Me.GetDataTextBox15_Label)
        Me.MainTabPage.Controls.Add(Me.GetDataTextBox15)
        Me.MainTabPage.Controls.Add(Me.SetDataTextBox16_Label)
        Me.MainTabPage.Controls.Add(Me.SetDataTextBox16)
        Me.MainTabPage.Controls.Add(Me.FieldTen_Label)
        Me.MainTabPage.Controls.Add(Me.FieldTen)
        Me.MainTabPage.Controls.Add(Me.FieldEleven_Label)
        Me.MainTabPage.Controls.Add(Me.FieldEleven)
        Me.MainTabPage.Controls.Add(Me.TextBox1_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox1)
        Me.MainTabPage.Controls.Add(Me.TextBox6_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox6)
        Me.MainTabPage.Controls.Add(Me.TextBox7_Label)
        Me.MainTabPage.Controls.Add(Me.TextBox7)
        Me.MainTabPage.Controls.Add(Me.FieldFour_Label)
        Me.MainTabPage.Controls.Add(Me.FieldFour)
        Me.MainTabPage.Controls.Add(Me.FieldOne_Label)
        Me.MainTabPage.Controls.Add(Me.FieldOne)
        Me.MainTabPage.Controls.Add(Me.FieldTwo_Label)
        Me.MainTabPage.Controls.Add(Me.FieldTwo)
        Me.MainTabPage.Controls.Add(Me.FieldThree_Label)
        Me.MainTabPage.Controls.Add(Me.FieldThree)
        Me.MainTabPage.Controls.Add(Me.SetTextBox17_Label)
        Me.MainTabPage.Controls.Add(Me.SetTextBox17)
        Me.MainTabPage.Controls.Add(Me.GetEditBox16_Label)
        Me.MainTabPage.Controls.Add(Me.GetEditBox16)
        Me.MainTabPage.Controls.Add(Me.GetEditBox17_Label)
        Me.MainTabPage.Controls.Add(Me.GetEditBox17)
        Me.MainTabPage.Controls.Add(Me.GetEditBox18_Label)
        Me.MainTabPage.Controls.Add(Me.GetEditBox18)
        Me.MainTabPage.Controls.Add(Me.SelectorTwo_Label)
        Me.MainTabPage.Controls.Add(Me.SelectorTwo)
        Me.MainTabPage.Controls.Add(Me.SelectorOne_Label)
        Me.MainTabPage.Controls.Add(Me.SelectorOne)
        Me.MainTabPage.Controls.Add(Me.OptionTwo)
        Me.MainTabPage.Controls.Add(Me.EnableOption)
        Me.MainTabPage.Controls.Add(Me.txt_sigmaPerm1e_Cr_Label)
        Me.MainTabPage.Controls.Add(Me.txt_sigmaPerm1e_Cr)
        Me.MainTabPage.Controls.Add(Me.__n038459fddaedadd99403c798_Label)
        Me.MainTabPage.Controls.Add(Me.__n038459fddaedadd99403c798)
        Me.MainTabPage.Controls.Add(Me.GetDataComboBox01_Label)
        Me.MainTabPage.Controls.Add(Me.GetDataComboBox01)
        Me.MainTabPage.Controls.Add(Me.imin_cr_Label)
        Me.MainTabPage.Controls.Add(Me.imin_cr_TextBox)
        Me.MainTabPage.Controls.Add(Me.lambda_cr_Label)
        Me.MainTabPage.Controls.Add(Me.lambda_cr_TextBox)
        Me.MainTabPage.Controls.Add(Me.omegaR_cr_label)
        Me.MainTabPage.Controls.Add(Me.omegaR_cr_TextBox)
        Me.MainTabPage.Controls.Add(Me.tocz_cr)
        Me.MainTabPage.Controls.Add(Me.PicturePrimary)
        Me.MainTabPage.Location = New System.Drawing.Point(4, 22)
        Me.MainTabPage.Name = "MainTabPage"
        Me.MainTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.MainTabPage.Size = New System.Drawing.Size(1256, 750)
        Me.MainTabPage.TabIndex = 5
        Me.MainTabPage.Text = "MainTabPage"
        Me.MainTabPage.UseVisualStyleBackColor = True
        '
        'GetTabPage20
        '
        Me.GetTabPage20.AutoScroll = True
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox14_Label)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox14)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox13_Label)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox13)
        Me.GetTabPage20.Controls.Add(Me.SetDataTextBox12_Label)
        Me.GetTabPage20.Controls.Add(Me.SetDataTextBox12)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox11_Label)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox11)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox10_Label)
        Me.GetTabPage20.Controls.Add(Me.GetDataTextBox10)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox09_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox09)
        Me.GetTabPage20.Controls.Add(Me.TextBox32_Label)
        Me.GetTabPage20.Controls.Add(Me.TextBox32)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox08_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox08)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox07_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox07)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox06_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox06)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox05_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox05)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox04_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox04)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox03_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox03)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox02_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox02)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox01_Label)
        Me.GetTabPage20.Controls.Add(Me.DataTextBox01)
        Me.GetTabPage20.Controls.Add(Me.DataBox20_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox20)
        Me.GetTabPage20.Controls.Add(Me.DataBox19_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox19)
        Me.GetTabPage20.Controls.Add(Me.DataBox18_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox18)
        Me.GetTabPage20.Controls.Add(Me.DataBox17_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox17)
        Me.GetTabPage20.Controls.Add(Me.DataBox16_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox16)
        Me.GetTabPage20.Controls.Add(Me.DataBox15_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox15)
        Me.GetTabPage20.Controls.Add(Me.DataBox14_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox14)
        Me.GetTabPage20.Controls.Add(Me.DataBox13_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox13)
        Me.GetTabPage20.Controls.Add(Me.DataBox12_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox12)
        Me.GetTabPage20.Controls.Add(Me.DataBox11_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox11)
        Me.GetTabPage20.Controls.Add(Me.DataBox10_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox10)
        Me.GetTabPage20.Controls.Add(Me.DataBox2_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox2)
        Me.GetTabPage20.Controls.Add(Me.DataBox3_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox3)
        Me.GetTabPage20.Controls.Add(Me.DataBox1_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox1)
        Me.GetTabPage20.Controls.Add(Me.DataBox8_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox8)
        Me.GetTabPage20.Controls.Add(Me.DataBox9_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox9)
        Me.GetTabPage20.Controls.Add(Me.DataBox7_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox7)
        Me.GetTabPage20.Controls.Add(Me.DataBox5_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox5)
        Me.GetTabPage20.Controls.Add(Me.DataBox6_Label)
        Me.GetTabPage20.Controls.Add(Me.DataBox6)
        Me.GetTabPage20.Controls.Add(Me.FieldFive_Label)
        Me.GetTabPage20.Controls.Add(Me.FieldFive)
        Me.GetTabPage20.Controls.Add(Me.FieldSix_Label)
        Me.GetTabPage20.Controls.Add(Me.FieldSix)
        Me.GetTabPage20.Controls.Add(Me.FieldEight_Label)
        Me.GetTabPage20.Controls.Add(Me.FieldEight)
        Me.GetTabPage20.Controls.Add(Me.FieldNine_Label)
        Me.GetTabPage20.Controls.Add(Me.FieldNine)
        Me.GetTabPage20.Controls.Add(Me.SelectorThree_Label)
        Me.GetTabPage20.Controls.Add(Me.SelectorThree)
        Me.GetTabPage20.Controls.Add(Me.SelectorFour_Label)
        Me.GetTabPage20.Controls.Add(Me.SelectorFour)
        Me.GetTabPage20.Controls.Add(Me.OptionFour)
        Me.GetTabPage20.Controls.Add(Me.OptionThree)
        Me.GetTabPage20.Controls.Add(Me.GetDataComboBox02_Label)
        Me.GetTabPage20.Controls.Add(Me.GetDataComboBox02)
        Me.GetTabPage20.Controls.Add(Me.imin_cwr_Label)
        Me.GetTabPage20.Controls.Add(Me.imin_cwr_TextBox)
        Me.GetTabPage20.Controls.Add(Me.lambda_cwr_Label)
        Me.GetTabPage20.Controls.Add(Me.lambda_cwr_TextBox)
        Me.GetTabPage20.Controls.Add(Me.omegaR_cwr_Label)
        Me.GetTabPage20.Controls.Add(Me.omegaR_cwr_TextBox)
        Me.GetTabPage20.Controls.Add(Me.GetImageBox3)
        Me.GetTabPage20.Controls.Add(Me.GetImageBox1)
        Me.GetTabPage20.Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage20.Name = "GetTabPage20"
        Me.GetTabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.GetTabPage20.Size = New System.Drawing.Size(1256, 750)
        Me.GetTabPage20.TabIndex = 6
        Me.GetTabPage20.Text = "GetTabPage20"
        Me.GetTabPage20.UseVisualStyleBackColor = True
        '
        'SecondTabPage
        '
        Me.SecondTabPage.AutoScroll = True
        Me.SecondTabPage.Controls.Add(Me.GetValueBox10_Label)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox10)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox11_Label)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox11)
        Me.SecondTabPage.Controls.Add(Me.SetTextBox40_Label)
        Me.SecondTabPage.Controls.Add(Me.SetTextBox40)
        Me.SecondTabPage.Controls.Add(Me.GetInputBox15_Label)
        Me.SecondTabPage.Controls.Add(Me.GetInputBox15)
        Me.SecondTabPage.Controls.Add(Me.GetComboBox03_Label)
        Me.SecondTabPage.Controls.Add(Me.GetComboBox03)
        Me.SecondTabPage.Controls.Add(Me.GetComboBox02_Label)
        Me.SecondTabPage.Controls.Add(Me.GetComboBox02)
        Me.SecondTabPage.Controls.Add(Me.GetTextBox21_Label)
        Me.SecondTabPage.Controls.Add(Me.GetTextBox21)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox13_Label)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox13)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox14_Label)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox14)
        Me.SecondTabPage.Controls.Add(Me.GetTextBox31_Label)
        Me.SecondTabPage.Controls.Add(Me.GetTextBox31)
        Me.SecondTabPage.Controls.Add(Me.GetTextBox34_Label)
        Me.SecondTabPage.Controls.Add(Me.GetTextBox34)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox12_Label)
        Me.SecondTabPage.Controls.Add(Me.GetValueBox12)
        Me.SecondTabPage.Controls.Add(Me.GetCheckBox02)
        Me.SecondTabPage.Controls.Add(Me.txt_omjerMaterijala_Label)
        Me.SecondTabPage.Controls.Add(Me.txt_omjerMaterijala)
        Me.SecondTabPage.Controls.Add(Me.stepen_iskoristenja_Ctrl_Label)
        Me.SecondTabPage.Controls.Add(Me.stepen_iskoristenja_Ctrl)
        Me.SecondTabPage.Controls.Add(Me.tbNp_Label)
        Me.SecondTabPage.Controls.Add(Me.tbNp)
        Me.SecondTabPage.Controls.Add(Me.TextBox40_Label)
        Me.SecondTabPage.Controls.Add(Me.TextBox40)
        Me.SecondTabPage.Controls.Add(Me.ValueBox12_Label)
        Me.SecondTabPage.Controls.Add(Me.ValueBox12)
        Me.SecondTabPage.Controls.Add(Me.ValueBox11_Label)
        Me.SecondTabPage.Controls.Add(Me.ValueBox11)
        Me.SecondTabPage.Controls.Add(Me.ValueBox14_Label)
        Me.SecondTabPage.Controls.Add(Me.ValueBox14)
        Me.SecondTabPage.Controls.Add(Me.ValueBox13_Label)
        Me.SecondTabPage.Controls.Add(Me.ValueBox13)
        Me.SecondTabPage.Controls.Add(Me.TextBox34_Label)
        Me.SecondTabPage.Controls.Add(Me.TextBox34)
        Me.SecondTabPage.Controls.Add(Me.TextBox31_Label)
        Me.SecondTabPage.Controls.Add(Me.TextBox31)
        Me.SecondTabPage.Controls.Add(Me.TextBox21_Label)
        Me.SecondTabPage.Controls.Add(Me.TextBox21)
        Me.SecondTabPage.Controls.Add(Me.TextBox52_Label)
        Me.SecondTabPage.Controls.Add(Me.TextBox52)
        Me.SecondTabPage.Controls.Add(Me.GetGroupBox24)
        Me.SecondTabPage.Controls.Add(Me.pb_utoriOkvira)
        Me.SecondTabPage.Controls.Add(Me.panel2)
        Me.SecondTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SecondTabPage.Name = "SecondTabPage"
        Me.SecondTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondTabPage.Size = New System.Drawing.Size(1256, 750)
        Me.SecondTabPage.TabIndex = 7
        Me.SecondTabPage.Text = "SecondTabPage"
        Me.SecondTabPage.UseVisualStyleBackColor = True
        '
        'GetDataTabPage
        '
        Me.GetDataTabPage.AutoScroll = True
        Me.GetDataTabPage.Controls.Add(Me.InputBox19_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox19)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox1_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox1)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox2_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox2)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox3_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox3)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox6_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox6)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox42_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox42)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox6_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox6)
        Me.GetDataTabPage.Controls.Add(Me.SetTextBox5_Label)
        Me.GetDataTabPage.Controls.Add(Me.SetTextBox5)
        Me.GetDataTabPage.Controls.Add(Me.SetTextBox72_Label)
        Me.GetDataTabPage.Controls.Add(Me.SetTextBox72)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox8_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox8)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox122_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox122)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox13_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox13)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox14_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox14)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox9_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox9)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox10_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox10)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox15_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox15)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox11_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox11)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox16_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetTextBox16)
        Me.GetDataTabPage.Controls.Add(Me.InputBox012_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox012)
        Me.GetDataTabPage.Controls.Add(Me.InputBox02_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox02)
        Me.GetDataTabPage.Controls.Add(Me.AuxTextBox11_Label)
        Me.GetDataTabPage.Controls.Add(Me.AuxTextBox11)
        Me.GetDataTabPage.Controls.Add(Me.tbDin3_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbDin3)
        Me.GetDataTabPage.Controls.Add(Me.InputBox062_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox062)
        Me.GetDataTabPage.Controls.Add(Me.tbDin1_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbDin1)
        Me.GetDataTabPage.Controls.Add(Me.InputBox082_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox082)
        Me.GetDataTabPage.Controls.Add(Me.InputBox092_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox092)
        Me.GetDataTabPage.Controls.Add(Me.InputBox102_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox102)
        Me.GetDataTabPage.Controls.Add(Me.InputBox11_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox11)
        Me.GetDataTabPage.Controls.Add(Me.InputBox122_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox122)
        Me.GetDataTabPage.Controls.Add(Me.InputBox13_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox13)
        Me.GetDataTabPage.Controls.Add(Me.InputBox142_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox142)
        Me.GetDataTabPage.Controls.Add(Me.tbl3_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbl3)
        Me.GetDataTabPage.Controls.Add(Me.InputBox16_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox16)
        Me.GetDataTabPage.Controls.Add(Me.InputBox17_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox17)
        Me.GetDataTabPage.Controls.Add(Me.InputBox18_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox18)
        Me.GetDataTabPage.Controls.Add(Me.tbl1_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbl1)
        Me.GetDataTabPage.Controls.Add(Me.InputBox20_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox20)
        Me.GetDataTabPage.Controls.Add(Me.InputBox21_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox21)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox1_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox1)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox2_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox2)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox3_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox3)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox4_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox4)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox5_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox5)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox7_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataTextBox7)
        Me.GetDataTabPage.Controls.Add(Me.DataLabel11)
        Me.GetDataTabPage.Controls.Add(Me.DataLabel14)
        Me.GetDataTabPage.Controls.Add(Me.DataComboBox1_Label)
        Me.GetDataTabPage.Controls.Add(Me.DataComboBox1)
        Me.GetDataTabPage.Controls.Add(Me.DataLabel12)
        Me.GetDataTabPage.Controls.Add(Me.InputBox12_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox12)
        Me.GetDataTabPage.Controls.Add(Me.InfoLabel112)
        Me.GetDataTabPage.Controls.Add(Me.InfoLabel102)
        Me.GetDataTabPage.Controls.Add(Me.InputBox14_Label)
        Me.GetDataTabPage.Controls.Add(Me.InputBox14)
        Me.GetDataTabPage.Controls.Add(Me.ix_TextBox_Label)
        Me.GetDataTabPage.Controls.Add(Me.ix_TextBox)
        Me.GetDataTabPage.Controls.Add(Me.OptionCheck01)
        Me.GetDataTabPage.Controls.Add(Me.InfoLabel092)
        Me.GetDataTabPage.Controls.Add(Me.InfoLabel082)
        Me.GetDataTabPage.Controls.Add(Me.InfoLabel072)
        Me.GetDataTabPage.Controls.Add(Me.InfoLabel062)
        Me.GetDataTabPage.Controls.Add(Me.PotrA_ctrl_Label)
        Me.GetDataTabPage.Controls.Add(Me.PotrA_ctrl)
        Me.GetDataTabPage.Controls.Add(Me.tbMk2_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbMk2)
        Me.GetDataTabPage.Controls.Add(Me.tbMvr_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbMvr)
        Me.GetDataTabPage.Controls.Add(Me.tbL_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbL)
        Me.GetDataTabPage.Controls.Add(Me.tbDph_Label)
        Me.GetDataTabPage.Controls.Add(Me.tbDph)
        Me.GetDataTabPage.Controls.Add(Me.GetComboBox42_Label)
        Me.GetDataTabPage.Controls.Add(Me.GetComboBox42)
        Me.GetDataTabPage.Controls.Add(Me.TextBox42_Label)
        Me.GetDataTabPage.Controls.Add(Me.TextBox42)
        Me.GetDataTabPage.Controls.Add(Me.Label302)
        Me.GetDataTabPage.Controls.Add(Me.Label29)
        Me.GetDataTabPage.Controls.Add(Me.label27)
        Me.GetDataTabPage.Controls.Add(Me.label202)
        Me.GetDataTabPage.Controls.Add(Me.Label282)
        Me.GetDataTabPage.Controls.Add(Me.Label19)
        Me.GetDataTabPage.Controls.Add(Me.Label262)
        Me.GetDataTabPage.Controls.Add(Me.Label18)
        Me.GetDataTabPage.Controls.Add(Me.Label12)
        Me.GetDataTabPage.Controls.Add(Me.Label112)
        Me.GetDataTabPage.Controls.Add(Me.Label24)
        Me.GetDataTabPage.Controls.Add(Me.Label17)
        Me.GetDataTabPage.Controls.Add(Me.Label232)
        Me.GetDataTabPage.Controls.Add(Me.Label15)
        Me.GetDataTabPage.Controls.Add(Me.Label25)
        Me.GetDataTabPage.Controls.Add(Me.Label162)
        Me.GetDataTabPage.Controls.Add(Me.label102)
        Me.GetDataTabPage.Controls.Add(Me.label92)
        Me.GetDataTabPage.Controls.Add(Me.label222)
        Me.GetDataTabPage.Controls.Add(Me.label14)
        Me.GetDataTabPage.Controls.Add(Me.Label21)
        Me.GetDataTabPage.Controls.Add(Me.Label13)
        Me.GetDataTabPage.Controls.Add(Me.Label82)
        Me.GetDataTabPage.Controls.Add(Me.Label7)
        Me.GetDataTabPage.Controls.Add(Me.PictureBox1)
        Me.GetDataTabPage.Controls.Add(Me.panel3)
        Me.GetDataTabPage.Controls.Add(Me.panel4)
        Me.GetDataTabPage.Controls.Add(Me.panel5)
        Me.GetDataTabPage.Location = New System.Drawing.Point(4, 22)
        Me.GetDataTabPage.Name = "GetDataTabPage"
        Me.GetDataTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GetDataTabPage.Size = New System.Drawing.Size(1256, 750)
        Me.GetDataTabPage.TabIndex = 8
        Me.GetDataTabPage.Text = "GetDataTabPage"
        Me.GetDataTabPage.UseVisualStyleBackColor = True
        '
        'tpZavrsniIzracuni
        '
        Me.tpZavrsniIzracuni.AutoScroll = True
        Me.tpZavrsniIzracuni.Controls.Add(Me.izracunVodilice_Button)
        Me.tpZavrsniIzracuni.Controls.Add(Me.SecondButton)
        Me.tpZavrsniIzracuni.Controls.Add(Me.FirstButton)
        Me.tpZavrsniIzracuni.Controls.Add(Me.izracunOpterecenjaGradevina_Button)
        Me.tpZavrsniIzracuni.Controls.Add(Me.izracunEnergUcinkovitost_Button)
        Me.tpZavrsniIzracuni.Controls.Add(Me.NotesGroupBox)
        Me.tpZavrsniIzracuni.Location = New System.Drawing.Point(4, 22)
        Me.tpZavrsniIzracuni.Name = "tpZavrsniIzracuni"
        Me.tpZavrsniIzracuni.Padding = New System.Windows.Forms.Padding(3)
        Me.tpZavrsniIzracuni.Size = New System.Drawing.Size(1256, 750)
        Me.tpZavrsniIzracuni.TabIndex = 9
        Me.tpZavrsniIzracuni.Text = "tpZavrsniIzracuni"
        Me.tpZavrsniIzracuni.UseVisualStyleBackColor = True
        '
        'DataLabel24
        '
        Me.DataLabel24.Location = New System.Drawing.Point(6, 6)
        Me.DataLabel24.Name = "DataLabel24"
        Me.DataLabel24.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel24.TabIndex = 0
        Me.DataLabel24.Text = "DataLabel24"
        '
        'DataTextBox12_Label
        '
        Me.DataTextBox12_Label.Location = New System.Drawing.Point(6, 35)
        Me.DataTextBox12_Label.Name = "DataTextBox12_Label"
        Me.DataTextBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox12_Label.TabIndex = 1
        Me.DataTextBox12_Label.Text = "DataTextBox12"
        '
        'DataTextBox12
        '
        Me.DataTextBox12.Location = New System.Drawing.Point(136, 32)
        Me.DataTextBox12.Name = "DataTextBox12"
        Me.DataTextBox12.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox12.TabIndex = 2
        '
        'DataLabel19
        '
        Me.DataLabel19.Location = New System.Drawing.Point(6, 58)
        Me.DataLabel19.Name = "DataLabel19"
        Me.DataLabel19.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel19.TabIndex = 3
        Me.DataLabel19.Text = "DataLabel19"
        '
        'DataTextBox11_Label
        '
        Me.DataTextBox11_Label.Location = New System.Drawing.Point(6, 87)
        Me.DataTextBox11_Label.Name = "DataTextBox11_Label"
        Me.DataTextBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox11_Label.TabIndex = 4
        Me.DataTextBox11_Label.Text = "DataTextBox11"
        '
        'DataTextBox11
        '
        Me.DataTextBox11.Location = New System.Drawing.Point(136, 84)
        Me.DataTextBox11.Name = "DataTextBox11"
        Me.DataTextBox11.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox11.TabIndex = 5
        '
        'DataLabel23
        '
        Me.DataLabel23.Location = New System.Drawing.Point(6, 110)
        Me.DataLabel23.Name = "DataLabel23"
        Me.DataLabel23.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel23.TabIndex = 6
        Me.DataLabel23.Text = "DataLabel23"
        '
        'DataTextBox13_Label
        '
        Me.DataTextBox13_Label.Location = New System.Drawing.Point(6, 139)
        Me.DataTextBox13_Label.Name = "DataTextBox13_Label"
        Me.DataTextBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox13_Label.TabIndex = 7
        Me.DataTextBox13_Label.Text = "DataTextBox13"
        '
        'DataTextBox13
        '
        Me.DataTextBox13.Location = New System.Drawing.Point(136, 136)
        Me.DataTextBox13.Name = "DataTextBox13"
        Me.DataTextBox13.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox13.TabIndex = 8
        '
        'DataLabel21
        '
        Me.DataLabel21.Location = New System.Drawing.Point(6, 162)
        Me.DataLabel21.Name = "DataLabel21"
        Me.DataLabel21.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel21.TabIndex = 9
        Me.DataLabel21.Text = "DataLabel21"
        '
        'DataTextBox14_Label
        '
        Me.DataTextBox14_Label.Location = New System.Drawing.Point(306, 9)
        Me.DataTextBox14_Label.Name = "DataTextBox14_Label"
        Me.DataTextBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox14_Label.TabIndex = 10
        Me.DataTextBox14_Label.Text = "DataTextBox14"
        '
        'DataTextBox14
        '
        Me.DataTextBox14.Location = New System.Drawing.Point(436, 6)
        Me.DataTextBox14.Name = "DataTextBox14"
        Me.DataTextBox14.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox14.TabIndex = 11
        '
        'DataLabel20
        '
        Me.DataLabel20.Location = New System.Drawing.Point(306, 32)
        Me.DataLabel20.Name = "DataLabel20"
        Me.DataLabel20.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel20.TabIndex = 12
        Me.DataLabel20.Text = "DataLabel20"
        '
        'ExtraTextBox1_Label
        '
        Me.ExtraTextBox1_Label.Location = New System.Drawing.Point(306, 61)
        Me.ExtraTextBox1_Label.Name = "ExtraTextBox1_Label"
        Me.ExtraTextBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.ExtraTextBox1_Label.TabIndex = 13
        Me.ExtraTextBox1_Label.Text = "ExtraTextBox1"
        '
        'ExtraTextBox1
        '
        Me.ExtraTextBox1.Location = New System.Drawing.Point(436, 58)
        Me.ExtraTextBox1.Name = "ExtraTextBox1"
        Me.ExtraTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.ExtraTextBox1.TabIndex = 14
        '
        'DataLabel18
        '
        Me.DataLabel18.Location = New System.Drawing.Point(306, 84)
        Me.DataLabel18.Name = "DataLabel18"
        Me.DataLabel18.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel18.TabIndex = 15
        Me.DataLabel18.Text = "DataLabel18"
        '
        'ExtraTextBox2_Label
        '
        Me.ExtraTextBox2_Label.Location = New System.Drawing.Point(306, 113)
        Me.ExtraTextBox2_Label.Name = "ExtraTextBox2_Label"
        Me.ExtraTextBox2_Label.Size = New System.Drawing.Size(128, 17)
        Me.ExtraTextBox2_Label.TabIndex = 16
        Me.ExtraTextBox2_Label.Text = "ExtraTextBox2"
        '
        'ExtraTextBox2
        '
        Me.ExtraTextBox2.Location = New System.Drawing.Point(436, 110)
        Me.ExtraTextBox2.Name = "ExtraTextBox2"
        Me.ExtraTextBox2.Size = New System.Drawing.Size(150, 20)
        Me.ExtraTextBox2.TabIndex = 17
        '
        'ExtraTextBox3_Label
        '
        Me.ExtraTextBox3_Label.Location = New System.Drawing.Point(306, 139)
        Me.ExtraTextBox3_Label.Name = "ExtraTextBox3_Label"
        Me.ExtraTextBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.ExtraTextBox3_Label.TabIndex = 18
        Me.ExtraTextBox3_Label.Text = "ExtraTextBox3"
        '
        'ExtraTextBox3
        '
        Me.ExtraTextBox3.Location = New System.Drawing.Point(436, 136)
        Me.ExtraTextBox3.Name = "ExtraTextBox3"
        Me.ExtraTextBox3.Size = New System.Drawing.Size(150, 20)
        Me.ExtraTextBox3.TabIndex = 19
        '
        'QuaternaryLabel
        '
        Me.QuaternaryLabel.Location = New System.Drawing.Point(306, 162)
        Me.QuaternaryLabel.Name = "QuaternaryLabel"
        Me.QuaternaryLabel.Size = New System.Drawing.Size(280, 20)
        Me.QuaternaryLabel.TabIndex = 20
        Me.QuaternaryLabel.Text = "QuaternaryLabel"
        '
        'ExtraTextBox4_Label
        '
        Me.ExtraTextBox4_Label.Location = New System.Drawing.Point(606, 9)
        Me.ExtraTextBox4_Label.Name = "ExtraTextBox4_Label"
        Me.ExtraTextBox4_Label.Size = New System.Drawing.Size(128, 17)
        Me.ExtraTextBox4_Label.TabIndex = 21
        Me.ExtraTextBox4_Label.Text = "ExtraTextBox4"
        '
        'ExtraTextBox4
        '
        Me.ExtraTextBox4.Location = New System.Drawing.Point(736, 6)
        Me.ExtraTextBox4.Name = "ExtraTextBox4"
        Me.ExtraTextBox4.Size = New System.Drawing.Size(150, 20)
        Me.ExtraTextBox4.TabIndex = 22
        '
        'TertiaryLabel
        '
        Me.TertiaryLabel.Location = New System.Drawing.Point(606, 32)
        Me.TertiaryLabel.Name = "TertiaryLabel"
        Me.TertiaryLabel.Size = New System.Drawing.Size(280, 20)
        Me.TertiaryLabel.TabIndex = 23
        Me.TertiaryLabel.Text = "TertiaryLabel"
        '
        'SecondaryInput_Label
        '
        Me.SecondaryInput_Label.Location = New System.Drawing.Point(606, 61)
        Me.SecondaryInput_Label.Name = "SecondaryInput_Label"
        Me.SecondaryInput_Label.Size = New System.Drawing.Size(128, 17)
        Me.SecondaryInput_Label.TabIndex = 24
        Me.SecondaryInput_Label.Text = "SecondaryInput"
        '
        'SecondaryInput
        '
        Me.SecondaryInput.Location = New System.Drawing.Point(736, 58)
        Me.SecondaryInput.Name = "SecondaryInput"
        Me.SecondaryInput.Size = New System.Drawing.Size(150, 20)
        Me.SecondaryInput.TabIndex = 25
        '
        'SecondaryLabel
        '
        Me.SecondaryLabel.Location = New System.Drawing.Point(606, 84)
        Me.SecondaryLabel.Name = "SecondaryLabel"
        Me.SecondaryLabel.Size = New System.Drawing.Size(280, 20)
        Me.SecondaryLabel.TabIndex = 26
        Me.SecondaryLabel.Text = "SecondaryLabel"
        '
        'DataTextBox15_Label
        '
        Me.DataTextBox15_Label.Location = New System.Drawing.Point(606, 113)
        Me.DataTextBox15_Label.Name = "DataTextBox15_Label"
        Me.DataTextBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox15_Label.TabIndex = 27
        Me.DataTextBox15_Label.Text = "DataTextBox15"
        '
        'DataTextBox15
        '
        Me.DataTextBox15.Location = New System.Drawing.Point(736, 110)
        Me.DataTextBox15.Name = "DataTextBox15"
        Me.DataTextBox15.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox15.TabIndex = 28
        '
        'PrimaryLabel
        '
        Me.PrimaryLabel.Location = New System.Drawing.Point(606, 136)
        Me.PrimaryLabel.Name = "PrimaryLabel"
        Me.PrimaryLabel.Size = New System.Drawing.Size(280, 20)
        Me.PrimaryLabel.TabIndex = 29
        Me.PrimaryLabel.Text = "PrimaryLabel"
        '
        'DataLabel15
        '
        Me.DataLabel15.Location = New System.Drawing.Point(606, 162)
        Me.DataLabel15.Name = "DataLabel15"
        Me.DataLabel15.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel15.TabIndex = 30
        Me.DataLabel15.Text = "DataLabel15"
        '
        'DataTextBox8_Label
        '
        Me.DataTextBox8_Label.Location = New System.Drawing.Point(906, 9)
        Me.DataTextBox8_Label.Name = "DataTextBox8_Label"
        Me.DataTextBox8_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox8_Label.TabIndex = 31
        Me.DataTextBox8_Label.Text = "DataTextBox8"
        '
        'DataTextBox8
        '
        Me.DataTextBox8.Location = New System.Drawing.Point(1036, 6)
        Me.DataTextBox8.Name = "DataTextBox8"
        Me.DataTextBox8.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox8.TabIndex = 32
        '
        'DataButton1
        '
        Me.DataButton1.Location = New System.Drawing.Point(906, 32)
        Me.DataButton1.Name = "DataButton1"
        Me.DataButton1.Size = New System.Drawing.Size(200, 23)
        Me.DataButton1.TabIndex = 33
        Me.DataButton1.Text = "DataButton1"
        Me.DataButton1.UseVisualStyleBackColor = True
        AddHandler Me.DataButton1.Click, AddressOf Me.OnBrowseImageClick
        '
        'DemoHiddenControl
        '
        Me.DemoHiddenControl.Location = New System.Drawing.Point(906, 58)
        Me.DemoHiddenControl.Name = "DemoHiddenControl"
        Me.DemoHiddenControl.Size = New System.Drawing.Size(280, 20)
        Me.DemoHiddenControl.TabIndex = 34
        Me.DemoHiddenControl.Text = "DemoHiddenControl"
        Me.DemoHiddenControl.UseVisualStyleBackColor = True
        '
        'GetDataLabel29
        '
        Me.GetDataLabel29.Location = New System.Drawing.Point(906, 84)
        Me.GetDataLabel29.Name = "GetDataLabel29"
        Me.GetDataLabel29.Size = New System.Drawing.Size(280, 20)
        Me.GetDataLabel29.TabIndex = 35
        Me.GetDataLabel29.Text = "GetDataLabel29"
        '
        'GetDataLabel28
        '
        Me.GetDataLabel28.Location = New System.Drawing.Point(906, 110)
        Me.GetDataLabel28.Name = "GetDataLabel28"
        Me.GetDataLabel28.Size = New System.Drawing.Size(280, 20)
        Me.GetDataLabel28.TabIndex = 36
        Me.GetDataLabel28.Text = "GetDataLabel28"
        '
        'DataTextBox10_Label
        '
        Me.DataTextBox10_Label.Location = New System.Drawing.Point(906, 139)
        Me.DataTextBox10_Label.Name = "DataTextBox10_Label"
        Me.DataTextBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox10_Label.TabIndex = 37
        Me.DataTextBox10_Label.Text = "DataTextBox10"
        '
        'DataTextBox10
        '
        Me.DataTextBox10.Location = New System.Drawing.Point(1036, 136)
        Me.DataTextBox10.Name = "DataTextBox10"
        Me.DataTextBox10.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox10.TabIndex = 38
        '
        'ReportPictureBox
        '
        Me.ReportPictureBox.Location = New System.Drawing.Point(6, 196)
        Me.ReportPictureBox.Name = "ReportPictureBox"
        Me.ReportPictureBox.Size = New System.Drawing.Size(200, 150)
        Me.ReportPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReportPictureBox.TabIndex = 39
        Me.ReportPictureBox.TabStop = False
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Location = New System.Drawing.Point(214, 196)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(200, 150)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 40
        Me.LogoPictureBox.TabStop = False
        '
        'DataGroupBox2
        '
        Me.DataGroupBox2.Controls.Add(Me.DataRadioButton4)
        Me.DataGroupBox2.Controls.Add(Me.DataRadioButton5)
        Me.DataGroupBox2.Location = New System.Drawing.Point(422, 196)
        Me.DataGroupBox2.Name = "DataGroupBox2"
        Me.DataGroupBox2.Size = New System.Drawing.Size(312, 80)
        Me.DataGroupBox2.TabIndex = 41
        Me.DataGroupBox2.Text = "DataGroupBox2"
        '
        'DataRadioButton4
        '
        Me.DataRadioButton4.Location = New System.Drawing.Point(6, 20)
        Me.DataRadioButton4.Name = "DataRadioButton4"
        Me.DataRadioButton4.Size = New System.Drawing.Size(280, 20)
        Me.DataRadioButton4.TabIndex = 0
        Me.DataRadioButton4.Text = "DataRadioButton4"
        Me.DataRadioButton4.UseVisualStyleBackColor = True
        AddHandler Me.DataRadioButton4.CheckedChanged, AddressOf Me.OnEN81Radio1Changed
        Me.DataRadioButton4.Checked = True
        '
        'DataRadioButton5
        '
        Me.DataRadioButton5.Location = New System.Drawing.Point(6, 46)
        Me.DataRadioButton5.Name = "DataRadioButton5"
        Me.DataRadioButton5.Size = New System.Drawing.Size(280, 20)
        Me.DataRadioButton5.TabIndex = 1
        Me.DataRadioButton5.Text = "DataRadioButton5"
        Me.DataRadioButton5.UseVisualStyleBackColor = True
        AddHandler Me.DataRadioButton5.CheckedChanged, AddressOf Me.OnEN81Radio2Changed
        '
        'SetOptionCombo32_Label
        '
        Me.SetOptionCombo32_Label.Location = New System.Drawing.Point(6, 9)
        Me.SetOptionCombo32_Label.Name = "SetOptionCombo32_Label"
        Me.SetOptionCombo32_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetOptionCombo32_Label.TabIndex = 0
        Me.SetOptionCombo32_Label.Text = "SetOptionCombo32"
        '
        'SetOptionCombo32
        '
        Me.SetOptionCombo32.FormattingEnabled = True
        Me.SetOptionCombo32.Location = New System.Drawing.Point(136, 6)
        Me.SetOptionCombo32.Name = "SetOptionCombo32"
        Me.SetOptionCombo32.Size = New System.Drawing.Size(150, 21)
        Me.SetOptionCombo32.TabIndex = 1
        '
        'SetInputBox04_Label
        '
        Me.SetInputBox04_Label.Location = New System.Drawing.Point(6, 35)
        Me.SetInputBox04_Label.Name = "SetInputBox04_Label"
        Me.SetInputBox04_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetInputBox04_Label.TabIndex = 2
        Me.SetInputBox04_Label.Text = "SetInputBox04"
        '
        'SetInputBox04
        '
        Me.SetInputBox04.Location = New System.Drawing.Point(136, 32)
        Me.SetInputBox04.Name = "SetInputBox04"
        Me.SetInputBox04.Size = New System.Drawing.Size(150, 20)
        Me.SetInputBox04.TabIndex = 3
        '
        'GetInputBox24_Label
        '
        Me.GetInputBox24_Label.Location = New System.Drawing.Point(6, 61)
        Me.GetInputBox24_Label.Name = "GetInputBox24_Label"
        Me.GetInputBox24_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox24_Label.TabIndex = 4
        Me.GetInputBox24_Label.Text = "GetInputBox24"
        '
        'GetInputBox24
        '
        Me.GetInputBox24.Location = New System.Drawing.Point(136, 58)
        Me.GetInputBox24.Name = "GetInputBox24"
        Me.GetInputBox24.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox24.TabIndex = 5
        '
        'GetInputBox34_Label
        '
        Me.GetInputBox34_Label.Location = New System.Drawing.Point(6, 87)
        Me.GetInputBox34_Label.Name = "GetInputBox34_Label"
        Me.GetInputBox34_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox34_Label.TabIndex = 6
        Me.GetInputBox34_Label.Text = "GetInputBox34"
        '
        'GetInputBox34
        '
        Me.GetInputBox34.Location = New System.Drawing.Point(136, 84)
        Me.GetInputBox34.Name = "GetInputBox34"
        Me.GetInputBox34.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox34.TabIndex = 7
        AddHandler Me.GetInputBox34.TextChanged, AddressOf Me.ReadDoubleHundredthToFour
        AddHandler Me.GetInputBox34.Leave, AddressOf Me.ApplyDpInput
        '
        'GetInputBox37_Label
        '
        Me.GetInputBox37_Label.Location = New System.Drawing.Point(6, 113)
        Me.GetInputBox37_Label.Name = "GetInputBox37_Label"
        Me.GetInputBox37_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox37_Label.TabIndex = 8
        Me.GetInputBox37_Label.Text = "GetInputBox37"
        '
        'GetInputBox37
        '
        Me.GetInputBox37.Location = New System.Drawing.Point(136, 110)
        Me.GetInputBox37.Name = "GetInputBox37"
        Me.GetInputBox37.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox37.TabIndex = 9
        '
        'GetInputBox482_Label
        '
        Me.GetInputBox482_Label.Location = New System.Drawing.Point(6, 139)
        Me.GetInputBox482_Label.Name = "GetInputBox482_Label"
        Me.GetInputBox482_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox482_Label.TabIndex = 10
        Me.GetInputBox482_Label.Text = "GetInputBox482"
        '
        'GetInputBox482
        '
        Me.GetInputBox482.Location = New System.Drawing.Point(136, 136)
        Me.GetInputBox482.Name = "GetInputBox482"
        Me.GetInputBox482.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox482.TabIndex = 11
        AddHandler Me.GetInputBox482.TextChanged, AddressOf Me.OnDzValueChanged2
        AddHandler Me.GetInputBox482.Leave, AddressOf Me.OnDzValueChanged
        '
        'GetInputBox49_Label
        '
        Me.GetInputBox49_Label.Location = New System.Drawing.Point(6, 165)
        Me.GetInputBox49_Label.Name = "GetInputBox49_Label"
        Me.GetInputBox49_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox49_Label.TabIndex = 12
        Me.GetInputBox49_Label.Text = "GetInputBox49"
        '
        'GetInputBox49
        '
        Me.GetInputBox49.Location = New System.Drawing.Point(136, 162)
        Me.GetInputBox49.Name = "GetInputBox49"
        Me.GetInputBox49.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox49.TabIndex = 13
        AddHandler Me.GetInputBox49.TextChanged, AddressOf Me.OnDxValueChanged2
        AddHandler Me.GetInputBox49.Leave, AddressOf Me.OnDxValueChanged
        '
        'GetInputBox51_Label
        '
        Me.GetInputBox51_Label.Location = New System.Drawing.Point(306, 9)
        Me.GetInputBox51_Label.Name = "GetInputBox51_Label"
        Me.GetInputBox51_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox51_Label.TabIndex = 14
        Me.GetInputBox51_Label.Text = "GetInputBox51"
        '
        'GetInputBox51
        '
        Me.GetInputBox51.Location = New System.Drawing.Point(436, 6)
        Me.GetInputBox51.Name = "GetInputBox51"
        Me.GetInputBox51.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox51.TabIndex = 15
        AddHandler Me.GetInputBox51.TextChanged, AddressOf Me.OnDwValueChanged2
        AddHandler Me.GetInputBox51.Leave, AddressOf Me.OnDwValueChanged
        '
        'SetInputBox52_Label
        '
        Me.SetInputBox52_Label.Location = New System.Drawing.Point(306, 35)
        Me.SetInputBox52_Label.Name = "SetInputBox52_Label"
        Me.SetInputBox52_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetInputBox52_Label.TabIndex = 16
        Me.SetInputBox52_Label.Text = "SetInputBox52"
        '
        'SetInputBox52
        '
        Me.SetInputBox52.Location = New System.Drawing.Point(436, 32)
        Me.SetInputBox52.Name = "SetInputBox52"
        Me.SetInputBox52.Size = New System.Drawing.Size(150, 20)
        Me.SetInputBox52.TabIndex = 17
        '
        'GetInputBox55_Label
        '
        Me.GetInputBox55_Label.Location = New System.Drawing.Point(306, 61)
        Me.GetInputBox55_Label.Name = "GetInputBox55_Label"
        Me.GetInputBox55_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox55_Label.TabIndex = 18
        Me.GetInputBox55_Label.Text = "GetInputBox55"
        '
        'GetInputBox55
        '
        Me.GetInputBox55.Location = New System.Drawing.Point(436, 58)
        Me.GetInputBox55.Name = "GetInputBox55"
        Me.GetInputBox55.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox55.TabIndex = 19
        AddHandler Me.GetInputBox55.TextChanged, AddressOf Me.OnDsValueChangedWithLimit
        AddHandler Me.GetInputBox55.Leave, AddressOf Me.OnDsValueChanged
        '
        'GetInputBox02_Label
        '
        Me.GetInputBox02_Label.Location = New System.Drawing.Point(306, 87)
        Me.GetInputBox02_Label.Name = "GetInputBox02_Label"
        Me.GetInputBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox02_Label.TabIndex = 20
        Me.GetInputBox02_Label.Text = "GetInputBox02"
        '
        'GetInputBox02
        '
        Me.GetInputBox02.Location = New System.Drawing.Point(436, 84)
        Me.GetInputBox02.Name = "GetInputBox02"
        Me.GetInputBox02.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox02.TabIndex = 21
        AddHandler Me.GetInputBox02.TextChanged, AddressOf Me.OnDtValueChanged2
        AddHandler Me.GetInputBox02.Leave, AddressOf Me.OnDtValueChanged
        '
        'GetOptionCombo27_Label
        '
        Me.GetOptionCombo27_Label.Location = New System.Drawing.Point(306, 113)
        Me.GetOptionCombo27_Label.Name = "GetOptionCombo27_Label"
        Me.GetOptionCombo27_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetOptionCombo27_Label.TabIndex = 22
        Me.GetOptionCombo27_Label.Text = "GetOptionCombo27"
        '
        'GetOptionCombo27
        '
        Me.GetOptionCombo27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetOptionCombo27.FormattingEnabled = True
        Me.GetOptionCombo27.Location = New System.Drawing.Point(436, 110)
        Me.GetOptionCombo27.Name = "GetOptionCombo27"
        Me.GetOptionCombo27.Size = New System.Drawing.Size(150, 21)
        Me.GetOptionCombo27.TabIndex = 23
        AddHandler Me.GetOptionCombo27.SelectedIndexChanged, AddressOf Me.ApplyPlantType
        '
        'GetOptionCombo28_Label
        '
        Me.GetOptionCombo28_Label.Location = New System.Drawing.Point(306, 139)
        Me.GetOptionCombo28_Label.Name = "GetOptionCombo28_Label"
        Me.GetOptionCombo28_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetOptionCombo28_Label.TabIndex = 24
        Me.GetOptionCombo28_Label.Text = "GetOptionCombo28"
        '
        'GetOptionCombo28
        '
        Me.GetOptionCombo28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetOptionCombo28.FormattingEnabled = True
        Me.GetOptionCombo28.Location = New System.Drawing.Point(436, 136)
        Me.GetOptionCombo28.Name = "GetOptionCombo28"
        Me.GetOptionCombo28.Size = New System.Drawing.Size(150, 21)
        Me.GetOptionCombo28.TabIndex = 25
        AddHandler Me.GetOptionCombo28.SelectedIndexChanged, AddressOf Me.UpdateModeFromSelection
        AddHandler Me.GetOptionCombo28.SelectedIndexChanged, AddressOf Me.ApplyLiftType
        '
        'GetCheckBox08
        '
        Me.GetCheckBox08.Location = New System.Drawing.Point(306, 162)
        Me.GetCheckBox08.Name = "GetCheckBox08"
        Me.GetCheckBox08.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox08.TabIndex = 26
        Me.GetCheckBox08.Text = "GetCheckBox08"
        Me.GetCheckBox08.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox08.CheckedChanged, AddressOf Me.OnBezStrojarniceCheckChanged
        '
        'SelectionComboBox_Label
        '
        Me.SelectionComboBox_Label.Location = New System.Drawing.Point(606, 9)
        Me.SelectionComboBox_Label.Name = "SelectionComboBox_Label"
        Me.SelectionComboBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.SelectionComboBox_Label.TabIndex = 27
        Me.SelectionComboBox_Label.Text = "SelectionComboBox"
        '
        'SelectionComboBox
        '
        Me.SelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectionComboBox.FormattingEnabled = True
        Me.SelectionComboBox.Location = New System.Drawing.Point(736, 6)
        Me.SelectionComboBox.Name = "SelectionComboBox"
        Me.SelectionComboBox.Size = New System.Drawing.Size(150, 21)
        Me.SelectionComboBox.TabIndex = 28
        AddHandler Me.SelectionComboBox.SelectedIndexChanged, AddressOf Me.ApplyUsageType
        '
        'promjenaSmjeraUzeta_CheckBox
        '
        Me.promjenaSmjeraUzeta_CheckBox.Location = New System.Drawing.Point(606, 32)
        Me.promjenaSmjeraUzeta_CheckBox.Name = "promjenaSmjeraUzeta_CheckBox"
        Me.promjenaSmjeraUzeta_CheckBox.Size = New System.Drawing.Size(280, 20)
        Me.promjenaSmjeraUzeta_CheckBox.TabIndex = 29
        Me.promjenaSmjeraUzeta_CheckBox.Text = "promjenaSmjeraUzeta_CheckBox"
        Me.promjenaSmjeraUzeta_CheckBox.UseVisualStyleBackColor = True
        '
        'showD_Ctrl_Label
        '
        Me.showD_Ctrl_Label.Location = New System.Drawing.Point(606, 61)
        Me.showD_Ctrl_Label.Name = "showD_Ctrl_Label"
        Me.showD_Ctrl_Label.Size = New System.Drawing.Size(128, 17)
        Me.showD_Ctrl_Label.TabIndex = 30
        Me.showD_Ctrl_Label.Text = "showD_Ctrl"
        '
        'showD_Ctrl
        '
        Me.showD_Ctrl.Location = New System.Drawing.Point(736, 58)
        Me.showD_Ctrl.Name = "showD_Ctrl"
        Me.showD_Ctrl.Size = New System.Drawing.Size(150, 20)
        Me.showD_Ctrl.TabIndex = 31
        AddHandler Me.showD_Ctrl.TextChanged, AddressOf Me.ReadDoubleHundredthToMillionAlt
        AddHandler Me.showD_Ctrl.Leave, AddressOf Me.ApplyDuInput
        '
        'tbSw_Label
        '
        Me.tbSw_Label.Location = New System.Drawing.Point(606, 87)
        Me.tbSw_Label.Name = "tbSw_Label"
        Me.tbSw_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbSw_Label.TabIndex = 32
        Me.tbSw_Label.Text = "tbSw"
        '
        'tbSw
        '
        Me.tbSw.Location = New System.Drawing.Point(736, 84)
        Me.tbSw.Name = "tbSw"
        Me.tbSw.Size = New System.Drawing.Size(150, 20)
        Me.tbSw.TabIndex = 33
        AddHandler Me.tbSw.TextChanged, AddressOf Me.OnDvValueChanged2
        AddHandler Me.tbSw.Leave, AddressOf Me.OnDvValueChanged
        '
        'GetCheckBox2
        '
        Me.GetCheckBox2.Location = New System.Drawing.Point(606, 110)
        Me.GetCheckBox2.Name = "GetCheckBox2"
        Me.GetCheckBox2.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox2.TabIndex = 34
        Me.GetCheckBox2.Text = "GetCheckBox2"
        Me.GetCheckBox2.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox2.CheckedChanged, AddressOf Me.UpdateComboBoxStyles
        '
        'GetGuideCountCombo_Label
        '
        Me.GetGuideCountCombo_Label.Location = New System.Drawing.Point(606, 139)
        Me.GetGuideCountCombo_Label.Name = "GetGuideCountCombo_Label"
        Me.GetGuideCountCombo_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetGuideCountCombo_Label.TabIndex = 35
        Me.GetGuideCountCombo_Label.Text = "GetGuideCountCombo"
        '
        'GetGuideCountCombo
        '
        Me.GetGuideCountCombo.FormattingEnabled = True
        Me.GetGuideCountCombo.Location = New System.Drawing.Point(736, 136)
        Me.GetGuideCountCombo.Name = "GetGuideCountCombo"
        Me.GetGuideCountCombo.Size = New System.Drawing.Size(150, 21)
        Me.GetGuideCountCombo.TabIndex = 36
        AddHandler Me.GetGuideCountCombo.SelectedIndexChanged, AddressOf Me.SyncIndexesAndReadQ
        AddHandler Me.GetGuideCountCombo.Leave, AddressOf Me.ReadQInput
        '
        'GetOptionCombo31_Label
        '
        Me.GetOptionCombo31_Label.Location = New System.Drawing.Point(606, 165)
        Me.GetOptionCombo31_Label.Name = "GetOptionCombo31_Label"
        Me.GetOptionCombo31_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetOptionCombo31_Label.TabIndex = 37
        Me.GetOptionCombo31_Label.Text = "GetOptionCombo31"
        '
        'GetOptionCombo31
        '
        Me.GetOptionCombo31.FormattingEnabled = True
        Me.GetOptionCombo31.Location = New System.Drawing.Point(736, 162)
        Me.GetOptionCombo31.Name = "GetOptionCombo31"
        Me.GetOptionCombo31.Size = New System.Drawing.Size(150, 21)
        Me.GetOptionCombo31.TabIndex = 38
        AddHandler Me.GetOptionCombo31.SelectedIndexChanged, AddressOf Me.SyncComboIndexFromCheckbox
        '
        'GetPistonLoadComboBox_Label
        '
        Me.GetPistonLoadComboBox_Label.Location = New System.Drawing.Point(906, 9)
        Me.GetPistonLoadComboBox_Label.Name = "GetPistonLoadComboBox_Label"
        Me.GetPistonLoadComboBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetPistonLoadComboBox_Label.TabIndex = 39
        Me.GetPistonLoadComboBox_Label.Text = "GetPistonLoadComboBox"
        '
        'GetPistonLoadComboBox
        '
        Me.GetPistonLoadComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetPistonLoadComboBox.FormattingEnabled = True
        Me.GetPistonLoadComboBox.Location = New System.Drawing.Point(1036, 6)
        Me.GetPistonLoadComboBox.Name = "GetPistonLoadComboBox"
        Me.GetPistonLoadComboBox.Size = New System.Drawing.Size(150, 21)
        Me.GetPistonLoadComboBox.TabIndex = 40
        AddHandler Me.GetPistonLoadComboBox.SelectedIndexChanged, AddressOf Me.ValidateFactorIndex
        '
        'GetOptionCombo20_Label
        '
        Me.GetOptionCombo20_Label.Location = New System.Drawing.Point(906, 35)
        Me.GetOptionCombo20_Label.Name = "GetOptionCombo20_Label"
        Me.GetOptionCombo20_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetOptionCombo20_Label.TabIndex = 41
        Me.GetOptionCombo20_Label.Text = "GetOptionCombo20"
        '
        'GetOptionCombo20
        '
        Me.GetOptionCombo20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetOptionCombo20.FormattingEnabled = True
        Me.GetOptionCombo20.Location = New System.Drawing.Point(1036, 32)
        Me.GetOptionCombo20.Name = "GetOptionCombo20"
        Me.GetOptionCombo20.Size = New System.Drawing.Size(150, 21)
        Me.GetOptionCombo20.TabIndex = 42
        AddHandler Me.GetOptionCombo20.SelectedIndexChanged, AddressOf Me.SyncPositionCombo
        '
        'GetOptionCombo30_Label
        '
        Me.GetOptionCombo30_Label.Location = New System.Drawing.Point(906, 61)
        Me.GetOptionCombo30_Label.Name = "GetOptionCombo30_Label"
        Me.GetOptionCombo30_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetOptionCombo30_Label.TabIndex = 43
        Me.GetOptionCombo30_Label.Text = "GetOptionCombo30"
        '
        'GetOptionCombo30
        '
        Me.GetOptionCombo30.FormattingEnabled = True
        Me.GetOptionCombo30.Location = New System.Drawing.Point(1036, 58)
        Me.GetOptionCombo30.Name = "GetOptionCombo30"
        Me.GetOptionCombo30.Size = New System.Drawing.Size(150, 21)
        Me.GetOptionCombo30.TabIndex = 44
        '
        'OptionCheckBox01
        '
        Me.OptionCheckBox01.Location = New System.Drawing.Point(906, 84)
        Me.OptionCheckBox01.Name = "OptionCheckBox01"
        Me.OptionCheckBox01.Size = New System.Drawing.Size(280, 20)
        Me.OptionCheckBox01.TabIndex = 45
        Me.OptionCheckBox01.Text = "OptionCheckBox01"
        Me.OptionCheckBox01.UseVisualStyleBackColor = True
        AddHandler Me.OptionCheckBox01.CheckedChanged, AddressOf Me.OnNamjenaDizalaChanged
        '
        'v_Label
        '
        Me.v_Label.Location = New System.Drawing.Point(906, 113)
        Me.v_Label.Name = "v_Label"
        Me.v_Label.Size = New System.Drawing.Size(128, 17)
        Me.v_Label.TabIndex = 46
        Me.v_Label.Text = "v"
        '
        'v_TextBox
        '
        Me.v_TextBox.Location = New System.Drawing.Point(1036, 110)
        Me.v_TextBox.Name = "v_TextBox"
        Me.v_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.v_TextBox.TabIndex = 47
        AddHandler Me.v_TextBox.TextChanged, AddressOf Me.OnSettingTenChanged
        AddHandler Me.v_TextBox.Leave, AddressOf Me.OnDnValueChanged
        '
        'GetImageBox26
        '
        Me.GetImageBox26.Location = New System.Drawing.Point(6, 196)
        Me.GetImageBox26.Name = "GetImageBox26"
        Me.GetImageBox26.Size = New System.Drawing.Size(200, 150)
        Me.GetImageBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GetImageBox26.TabIndex = 48
        Me.GetImageBox26.TabStop = False
        '
        'GetDataTextBox17_Label
        '
        Me.GetDataTextBox17_Label.Location = New System.Drawing.Point(6, 9)
        Me.GetDataTextBox17_Label.Name = "GetDataTextBox17_Label"
        Me.GetDataTextBox17_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataTextBox17_Label.TabIndex = 0
        Me.GetDataTextBox17_Label.Text = "GetDataTextBox17"
        '
        'GetDataTextBox17
        '
        Me.GetDataTextBox17.Location = New System.Drawing.Point(136, 6)
        Me.GetDataTextBox17.Name = "GetDataTextBox17"
        Me.GetDataTextBox17.Size = New System.Drawing.Size(150, 20)
        Me.GetDataTextBox17.TabIndex = 1
        AddHandler Me.GetDataTextBox17.TextChanged, AddressOf Me.ReadUIntOneToTwentyToDouble
        AddHandler Me.GetDataTextBox17.Leave, AddressOf Me.ApplyGaInput
        '
        'GetTextBox72_Label
        '
        Me.GetTextBox72_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetTextBox72_Label.Name = "GetTextBox72_Label"
        Me.GetTextBox72_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox72_Label.TabIndex = 2
        Me.GetTextBox72_Label.Text = "GetTextBox72"
        '
        'GetTextBox72
        '
        Me.GetTextBox72.Location = New System.Drawing.Point(136, 32)
        Me.GetTextBox72.Name = "GetTextBox72"
        Me.GetTextBox72.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox72.TabIndex = 3
        '
        'GetTextBox12_Label
        '
        Me.GetTextBox12_Label.Location = New System.Drawing.Point(6, 61)
        Me.GetTextBox12_Label.Name = "GetTextBox12_Label"
        Me.GetTextBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox12_Label.TabIndex = 4
        Me.GetTextBox12_Label.Text = "GetTextBox12"
        '
        'GetTextBox12
        '
        Me.GetTextBox12.Location = New System.Drawing.Point(136, 58)
        Me.GetTextBox12.Name = "GetTextBox12"
        Me.GetTextBox12.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox12.TabIndex = 5
        AddHandler Me.GetTextBox12.TextChanged, AddressOf Me.ReadNonNegativeDoubleHf
        AddHandler Me.GetTextBox12.Leave, AddressOf Me.ApplyHfValue
        '
        'InputBox202_Label
        '
        Me.InputBox202_Label.Location = New System.Drawing.Point(6, 87)
        Me.InputBox202_Label.Name = "InputBox202_Label"
        Me.InputBox202_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox202_Label.TabIndex = 6
        Me.InputBox202_Label.Text = "InputBox202"
        '
        'InputBox202
        '
        Me.InputBox202.Location = New System.Drawing.Point(136, 84)
        Me.InputBox202.Name = "InputBox202"
        Me.InputBox202.Size = New System.Drawing.Size(150, 20)
        Me.InputBox202.TabIndex = 7
        '
        'InputBox212_Label
        '
        Me.InputBox212_Label.Location = New System.Drawing.Point(6, 113)
        Me.InputBox212_Label.Name = "InputBox212_Label"
        Me.InputBox212_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox212_Label.TabIndex = 8
        Me.InputBox212_Label.Text = "InputBox212"
        '
        'InputBox212
        '
        Me.InputBox212.Location = New System.Drawing.Point(136, 110)
        Me.InputBox212.Name = "InputBox212"
        Me.InputBox212.Size = New System.Drawing.Size(150, 20)
        Me.InputBox212.TabIndex = 9
        AddHandler Me.InputBox212.TextChanged, AddressOf Me.OnSettingOneChanged
        AddHandler Me.InputBox212.Leave, AddressOf Me.OnHoValueChanged
        '
        'InputBox22_Label
        '
        Me.InputBox22_Label.Location = New System.Drawing.Point(6, 139)
        Me.InputBox22_Label.Name = "InputBox22_Label"
        Me.InputBox22_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox22_Label.TabIndex = 10
        Me.InputBox22_Label.Text = "InputBox22"
        '
        'InputBox22
        '
        Me.InputBox22.Location = New System.Drawing.Point(136, 136)
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Size = New System.Drawing.Size(150, 20)
        Me.InputBox22.TabIndex = 11
        AddHandler Me.InputBox22.TextChanged, AddressOf Me.ApplyHnFromControl
        AddHandler Me.InputBox22.Leave, AddressOf Me.ApplyHnValue
        '
        'InputBox23_Label
        '
        Me.InputBox23_Label.Location = New System.Drawing.Point(6, 165)
        Me.InputBox23_Label.Name = "InputBox23_Label"
        Me.InputBox23_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox23_Label.TabIndex = 12
        Me.InputBox23_Label.Text = "InputBox23"
        '
        'InputBox23
        '
        Me.InputBox23.Location = New System.Drawing.Point(136, 162)
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Size = New System.Drawing.Size(150, 20)
        Me.InputBox23.TabIndex = 13
        AddHandler Me.InputBox23.TextChanged, AddressOf Me.ApplyHmFromControl
        AddHandler Me.InputBox23.Leave, AddressOf Me.ApplyHmValue
        '
        'InputBox182_Label
        '
        Me.InputBox182_Label.Location = New System.Drawing.Point(6, 191)
        Me.InputBox182_Label.Name = "InputBox182_Label"
        Me.InputBox182_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox182_Label.TabIndex = 14
        Me.InputBox182_Label.Text = "InputBox182"
        '
        'InputBox182
        '
        Me.InputBox182.Location = New System.Drawing.Point(136, 188)
        Me.InputBox182.Name = "InputBox182"
        Me.InputBox182.Size = New System.Drawing.Size(150, 20)
        Me.InputBox182.TabIndex = 15
        '
        'EleventhTextBox_Label
        '
        Me.EleventhTextBox_Label.Location = New System.Drawing.Point(6, 217)
        Me.EleventhTextBox_Label.Name = "EleventhTextBox_Label"
        Me.EleventhTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.EleventhTextBox_Label.TabIndex = 16
        Me.EleventhTextBox_Label.Text = "EleventhTextBox"
        '
        'EleventhTextBox
        '
        Me.EleventhTextBox.Location = New System.Drawing.Point(136, 214)
        Me.EleventhTextBox.Name = "EleventhTextBox"
        Me.EleventhTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EleventhTextBox.TabIndex = 17
        AddHandler Me.EleventhTextBox.TextChanged, AddressOf Me.ReadDoubleHundredthToTenThousandAlt
        AddHandler Me.EleventhTextBox.Leave, AddressOf Me.ApplyHeValue
        '
        'FirstTextBox_Label
        '
        Me.FirstTextBox_Label.Location = New System.Drawing.Point(6, 243)
        Me.FirstTextBox_Label.Name = "FirstTextBox_Label"
        Me.FirstTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.FirstTextBox_Label.TabIndex = 18
        Me.FirstTextBox_Label.Text = "FirstTextBox"
        '
        'FirstTextBox
        '
        Me.FirstTextBox.Location = New System.Drawing.Point(136, 240)
        Me.FirstTextBox.Name = "FirstTextBox"
        Me.FirstTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FirstTextBox.TabIndex = 19
        AddHandler Me.FirstTextBox.TextChanged, AddressOf Me.OnHdValueChanged2
        AddHandler Me.FirstTextBox.Leave, AddressOf Me.OnHdValueChanged
        '
        'SecondTextBox_Label
        '
        Me.SecondTextBox_Label.Location = New System.Drawing.Point(6, 269)
        Me.SecondTextBox_Label.Name = "SecondTextBox_Label"
        Me.SecondTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.SecondTextBox_Label.TabIndex = 20
        Me.SecondTextBox_Label.Text = "SecondTextBox"
        '
        'SecondTextBox
        '
        Me.SecondTextBox.Location = New System.Drawing.Point(136, 266)
        Me.SecondTextBox.Name = "SecondTextBox"
        Me.SecondTextBox.Size = New System.Drawing.Size(150, 20)
        Me.SecondTextBox.TabIndex = 21
        AddHandler Me.SecondTextBox.TextChanged, AddressOf Me.ApplyHbFromControl
        AddHandler Me.SecondTextBox.Leave, AddressOf Me.ApplyHbValue
        '
        'ThirdTextBox_Label
        '
        Me.ThirdTextBox_Label.Location = New System.Drawing.Point(6, 295)
        Me.ThirdTextBox_Label.Name = "ThirdTextBox_Label"
        Me.ThirdTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.ThirdTextBox_Label.TabIndex = 22
        Me.ThirdTextBox_Label.Text = "ThirdTextBox"
        '
        'ThirdTextBox
        '
        Me.ThirdTextBox.Location = New System.Drawing.Point(136, 292)
        Me.ThirdTextBox.Name = "ThirdTextBox"
        Me.ThirdTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ThirdTextBox.TabIndex = 23
        AddHandler Me.ThirdTextBox.TextChanged, AddressOf Me.ApplyHaFromControl
        AddHandler Me.ThirdTextBox.Leave, AddressOf Me.ApplyHaValue
        '
        'InputTextBox12_Label
        '
        Me.InputTextBox12_Label.Location = New System.Drawing.Point(6, 321)
        Me.InputTextBox12_Label.Name = "InputTextBox12_Label"
        Me.InputTextBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox12_Label.TabIndex = 24
        Me.InputTextBox12_Label.Text = "InputTextBox12"
        '
        'InputTextBox12
        '
        Me.InputTextBox12.Location = New System.Drawing.Point(136, 318)
        Me.InputTextBox12.Name = "InputTextBox12"
        Me.InputTextBox12.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox12.TabIndex = 25
        AddHandler Me.InputTextBox12.TextChanged, AddressOf Me.ReadNonNegativeDoubleHy
        AddHandler Me.InputTextBox12.Leave, AddressOf Me.ApplyHyInput
        '
        'InputTextBox13_Label
        '
        Me.InputTextBox13_Label.Location = New System.Drawing.Point(306, 9)
        Me.InputTextBox13_Label.Name = "InputTextBox13_Label"
        Me.InputTextBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox13_Label.TabIndex = 26
        Me.InputTextBox13_Label.Text = "InputTextBox13"
        '
        'InputTextBox13
        '
        Me.InputTextBox13.Location = New System.Drawing.Point(436, 6)
        Me.InputTextBox13.Name = "InputTextBox13"
        Me.InputTextBox13.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox13.TabIndex = 27
        AddHandler Me.InputTextBox13.TextChanged, AddressOf Me.ReadUIntOneToTwenty
        AddHandler Me.InputTextBox13.Leave, AddressOf Me.ApplyHvInput
        '
        'InputTextBox14_Label
        '
        Me.InputTextBox14_Label.Location = New System.Drawing.Point(306, 35)
        Me.InputTextBox14_Label.Name = "InputTextBox14_Label"
        Me.InputTextBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox14_Label.TabIndex = 28
        Me.InputTextBox14_Label.Text = "InputTextBox14"
        '
        'InputTextBox14
        '
        Me.InputTextBox14.Location = New System.Drawing.Point(436, 32)
        Me.InputTextBox14.Name = "InputTextBox14"
        Me.InputTextBox14.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox14.TabIndex = 29
        AddHandler Me.InputTextBox14.TextChanged, AddressOf Me.ReadDoubleHundredthToTwenty
        AddHandler Me.InputTextBox14.Leave, AddressOf Me.ApplyHxInput
        '
        'InputTextBox15_Label
        '
        Me.InputTextBox15_Label.Location = New System.Drawing.Point(306, 61)
        Me.InputTextBox15_Label.Name = "InputTextBox15_Label"
        Me.InputTextBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox15_Label.TabIndex = 30
        Me.InputTextBox15_Label.Text = "InputTextBox15"
        '
        'InputTextBox15
        '
        Me.InputTextBox15.Location = New System.Drawing.Point(436, 58)
        Me.InputTextBox15.Name = "InputTextBox15"
        Me.InputTextBox15.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox15.TabIndex = 31
        AddHandler Me.InputTextBox15.TextChanged, AddressOf Me.ReadDoubleHundredthToOneThousandFiveHundred
        AddHandler Me.InputTextBox15.Leave, AddressOf Me.ApplyHwInput
        '
        'FourthTextBox_Label
        '
        Me.FourthTextBox_Label.Location = New System.Drawing.Point(306, 87)
        Me.FourthTextBox_Label.Name = "FourthTextBox_Label"
        Me.FourthTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.FourthTextBox_Label.TabIndex = 32
        Me.FourthTextBox_Label.Text = "FourthTextBox"
        '
        'FourthTextBox
        '
        Me.FourthTextBox.Location = New System.Drawing.Point(436, 84)
        Me.FourthTextBox.Name = "FourthTextBox"
        Me.FourthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FourthTextBox.TabIndex = 33
        AddHandler Me.FourthTextBox.TextChanged, AddressOf Me.ReadNonNegativeDouble
        AddHandler Me.FourthTextBox.Leave, AddressOf Me.ApplyP
        '
        'EighthTextBox_Label
        '
        Me.EighthTextBox_Label.Location = New System.Drawing.Point(306, 113)
        Me.EighthTextBox_Label.Name = "EighthTextBox_Label"
        Me.EighthTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.EighthTextBox_Label.TabIndex = 34
        Me.EighthTextBox_Label.Text = "EighthTextBox"
        '
        'EighthTextBox
        '
        Me.EighthTextBox.Location = New System.Drawing.Point(436, 110)
        Me.EighthTextBox.Name = "EighthTextBox"
        Me.EighthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EighthTextBox.TabIndex = 35
        AddHandler Me.EighthTextBox.TextChanged, AddressOf Me.ApplyHrFromControl
        AddHandler Me.EighthTextBox.Leave, AddressOf Me.ApplyHrValue
        '
        'TenthTextBox_Label
        '
        Me.TenthTextBox_Label.Location = New System.Drawing.Point(306, 139)
        Me.TenthTextBox_Label.Name = "TenthTextBox_Label"
        Me.TenthTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.TenthTextBox_Label.TabIndex = 36
        Me.TenthTextBox_Label.Text = "TenthTextBox"
        '
        'TenthTextBox
        '
        Me.TenthTextBox.Location = New System.Drawing.Point(436, 136)
        Me.TenthTextBox.Name = "TenthTextBox"
        Me.TenthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.TenthTextBox.TabIndex = 37
        AddHandler Me.TenthTextBox.TextChanged, AddressOf Me.ApplyHsFromControl
        AddHandler Me.TenthTextBox.Leave, AddressOf Me.ApplyHsValue
        '
        'GetTextBox4_Label
        '
        Me.GetTextBox4_Label.Location = New System.Drawing.Point(306, 165)
        Me.GetTextBox4_Label.Name = "GetTextBox4_Label"
        Me.GetTextBox4_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox4_Label.TabIndex = 38
        Me.GetTextBox4_Label.Text = "GetTextBox4"
        '
        'GetTextBox4
        '
        Me.GetTextBox4.Location = New System.Drawing.Point(436, 162)
        Me.GetTextBox4.Name = "GetTextBox4"
        Me.GetTextBox4.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox4.TabIndex = 39
        AddHandler Me.GetTextBox4.TextChanged, AddressOf Me.ReadDoubleZeroToFiveThousand
        AddHandler Me.GetTextBox4.TextChanged, AddressOf Me.OnSpinnerValueChanged
        AddHandler Me.GetTextBox4.Leave, AddressOf Me.ApplyIcValue
        '
        'GetTextBox5_Label
        '
        Me.GetTextBox5_Label.Location = New System.Drawing.Point(306, 191)
        Me.GetTextBox5_Label.Name = "GetTextBox5_Label"
        Me.GetTextBox5_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox5_Label.TabIndex = 40
        Me.GetTextBox5_Label.Text = "GetTextBox5"
        '
        'GetTextBox5
        '
        Me.GetTextBox5.Location = New System.Drawing.Point(436, 188)
        Me.GetTextBox5.Name = "GetTextBox5"
        Me.GetTextBox5.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox5.TabIndex = 41
        AddHandler Me.GetTextBox5.TextChanged, AddressOf Me.ReadNonNegativeDoubleAlt
        AddHandler Me.GetTextBox5.Leave, AddressOf Me.ApplyIdValue
        '
        'SecondComboBox_Label
        '
        Me.SecondComboBox_Label.Location = New System.Drawing.Point(306, 217)
        Me.SecondComboBox_Label.Name = "SecondComboBox_Label"
        Me.SecondComboBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.SecondComboBox_Label.TabIndex = 42
        Me.SecondComboBox_Label.Text = "SecondComboBox"
        '
        'SecondComboBox
        '
        Me.SecondComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondComboBox.FormattingEnabled = True
        Me.SecondComboBox.Location = New System.Drawing.Point(436, 214)
        Me.SecondComboBox.Name = "SecondComboBox"
        Me.SecondComboBox.Size = New System.Drawing.Size(150, 21)
        Me.SecondComboBox.TabIndex = 43
        AddHandler Me.SecondComboBox.SelectedIndexChanged, AddressOf Me.ShowCabinGripperType
        '
        'GetLabel10
        '
        Me.GetLabel10.Location = New System.Drawing.Point(306, 240)
        Me.GetLabel10.Name = "GetLabel10"
        Me.GetLabel10.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel10.TabIndex = 44
        Me.GetLabel10.Text = "GetLabel10"
        '
        'GetLabel11
        '
        Me.GetLabel11.Location = New System.Drawing.Point(306, 266)
        Me.GetLabel11.Name = "GetLabel11"
        Me.GetLabel11.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel11.TabIndex = 45
        Me.GetLabel11.Text = "GetLabel11"
        '
        'InfoLabel29
        '
        Me.InfoLabel29.Location = New System.Drawing.Point(306, 292)
        Me.InfoLabel29.Name = "InfoLabel29"
        Me.InfoLabel29.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel29.TabIndex = 46
        Me.InfoLabel29.Text = "InfoLabel29"
        '
        'InfoLabel30
        '
        Me.InfoLabel30.Location = New System.Drawing.Point(306, 318)
        Me.InfoLabel30.Name = "InfoLabel30"
        Me.InfoLabel30.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel30.TabIndex = 47
        Me.InfoLabel30.Text = "InfoLabel30"
        '
        'InfoLabel272
        '
        Me.InfoLabel272.Location = New System.Drawing.Point(606, 6)
        Me.InfoLabel272.Name = "InfoLabel272"
        Me.InfoLabel272.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel272.TabIndex = 48
        Me.InfoLabel272.Text = "InfoLabel272"
        '
        'InfoLabel28
        '
        Me.InfoLabel28.Location = New System.Drawing.Point(606, 32)
        Me.InfoLabel28.Name = "InfoLabel28"
        Me.InfoLabel28.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel28.TabIndex = 49
        Me.InfoLabel28.Text = "InfoLabel28"
        '
        'h_zas_Ctrl_Label
        '
        Me.h_zas_Ctrl_Label.Location = New System.Drawing.Point(606, 61)
        Me.h_zas_Ctrl_Label.Name = "h_zas_Ctrl_Label"
        Me.h_zas_Ctrl_Label.Size = New System.Drawing.Size(128, 17)
        Me.h_zas_Ctrl_Label.TabIndex = 50
        Me.h_zas_Ctrl_Label.Text = "h_zas_Ctrl"
        '
        'h_zas_Ctrl
        '
        Me.h_zas_Ctrl.Location = New System.Drawing.Point(736, 58)
        Me.h_zas_Ctrl.Name = "h_zas_Ctrl"
        Me.h_zas_Ctrl.Size = New System.Drawing.Size(150, 20)
        Me.h_zas_Ctrl.TabIndex = 51
        AddHandler Me.h_zas_Ctrl.TextChanged, AddressOf Me.ReadDoubleZeroToFive
        AddHandler Me.h_zas_Ctrl.Leave, AddressOf Me.ApplyIgInput
        '
        'tbSys_Label
        '
        Me.tbSys_Label.Location = New System.Drawing.Point(606, 87)
        Me.tbSys_Label.Name = "tbSys_Label"
        Me.tbSys_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbSys_Label.TabIndex = 52
        Me.tbSys_Label.Text = "tbSys"
        '
        'tbSys
        '
        Me.tbSys.Location = New System.Drawing.Point(736, 84)
        Me.tbSys.Name = "tbSys"
        Me.tbSys.Size = New System.Drawing.Size(150, 20)
        Me.tbSys.TabIndex = 53
        AddHandler Me.tbSys.TextChanged, AddressOf Me.OnSettingTwoChanged
        AddHandler Me.tbSys.Leave, AddressOf Me.OnHpValueChanged
        '
        'FirstComboBox_Label
        '
        Me.FirstComboBox_Label.Location = New System.Drawing.Point(606, 113)
        Me.FirstComboBox_Label.Name = "FirstComboBox_Label"
        Me.FirstComboBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.FirstComboBox_Label.TabIndex = 54
        Me.FirstComboBox_Label.Text = "FirstComboBox"
        '
        'FirstComboBox
        '
        Me.FirstComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirstComboBox.FormattingEnabled = True
        Me.FirstComboBox.Location = New System.Drawing.Point(736, 110)
        Me.FirstComboBox.Name = "FirstComboBox"
        Me.FirstComboBox.Size = New System.Drawing.Size(150, 21)
        Me.FirstComboBox.TabIndex = 55
        '
        'InputOption1
        '
        Me.InputOption1.Checked = True
        Me.InputOption1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InputOption1.Location = New System.Drawing.Point(606, 136)
        Me.InputOption1.Name = "InputOption1"
        Me.InputOption1.Size = New System.Drawing.Size(280, 20)
        Me.InputOption1.TabIndex = 56
        Me.InputOption1.Text = "InputOption1"
        Me.InputOption1.UseVisualStyleBackColor = True
        AddHandler Me.InputOption1.CheckedChanged, AddressOf Me.OnUlaz1Changed
        '
        'InputOption2
        '
        Me.InputOption2.Location = New System.Drawing.Point(606, 162)
        Me.InputOption2.Name = "InputOption2"
        Me.InputOption2.Size = New System.Drawing.Size(280, 20)
        Me.InputOption2.TabIndex = 57
        Me.InputOption2.Text = "InputOption2"
        Me.InputOption2.UseVisualStyleBackColor = True
        AddHandler Me.InputOption2.CheckedChanged, AddressOf Me.OnUlaz2Changed
        '
        'InputOption3
        '
        Me.InputOption3.Location = New System.Drawing.Point(606, 188)
        Me.InputOption3.Name = "InputOption3"
        Me.InputOption3.Size = New System.Drawing.Size(280, 20)
        Me.InputOption3.TabIndex = 58
        Me.InputOption3.Text = "InputOption3"
        Me.InputOption3.UseVisualStyleBackColor = True
        AddHandler Me.InputOption3.CheckedChanged, AddressOf Me.OnUlaz3Changed
        '
        'InputOption4
        '
        Me.InputOption4.Location = New System.Drawing.Point(606, 214)
        Me.InputOption4.Name = "InputOption4"
        Me.InputOption4.Size = New System.Drawing.Size(280, 20)
        Me.InputOption4.TabIndex = 59
        Me.InputOption4.Text = "InputOption4"
        Me.InputOption4.UseVisualStyleBackColor = True
        AddHandler Me.InputOption4.CheckedChanged, AddressOf Me.OnUlaz4Changed
        '
        'br2n
        '
        Me.br2n.Location = New System.Drawing.Point(606, 240)
        Me.br2n.Name = "br2n"
        Me.br2n.Size = New System.Drawing.Size(280, 20)
        Me.br2n.TabIndex = 60
        Me.br2n.Text = "br2n"
        Me.br2n.UseVisualStyleBackColor = True
        '
        'm3n
        '
        Me.m3n.Location = New System.Drawing.Point(606, 266)
        Me.m3n.Name = "m3n"
        Me.m3n.Size = New System.Drawing.Size(280, 20)
        Me.m3n.TabIndex = 61
        Me.m3n.Text = "m3n"
        Me.m3n.UseVisualStyleBackColor = True
        '
        'm4n
        '
        Me.m4n.Location = New System.Drawing.Point(606, 292)
        Me.m4n.Name = "m4n"
        Me.m4n.Size = New System.Drawing.Size(280, 20)
        Me.m4n.TabIndex = 62
        Me.m4n.Text = "m4n"
        Me.m4n.UseVisualStyleBackColor = True
        '
        'm5n
        '
        Me.m5n.Location = New System.Drawing.Point(606, 318)
        Me.m5n.Name = "m5n"
        Me.m5n.Size = New System.Drawing.Size(280, 20)
        Me.m5n.TabIndex = 63
        Me.m5n.Text = "m5n"
        Me.m5n.UseVisualStyleBackColor = True
        '
        'pnlVi180
        '
        Me.pnlVi180.Controls.Add(Me.bezVi180)
        Me.pnlVi180.Controls.Add(Me.NinthTextBox_Label)
        Me.pnlVi180.Controls.Add(Me.NinthTextBox)
        Me.pnlVi180.Controls.Add(Me.dim180va_Label)
        Me.pnlVi180.Controls.Add(Me.dim180va)
        Me.pnlVi180.Controls.Add(Me.dim180ra_Label)
        Me.pnlVi180.Controls.Add(Me.dim180ra)
        Me.pnlVi180.Location = New System.Drawing.Point(6, 352)
        Me.pnlVi180.Name = "pnlVi180"
        Me.pnlVi180.Size = New System.Drawing.Size(612, 66)
        Me.pnlVi180.TabIndex = 84
        Me.pnlVi180.Tag = ""
        '
        'bezVi180
        '
        Me.bezVi180.Location = New System.Drawing.Point(6, 6)
        Me.bezVi180.Name = "bezVi180"
        Me.bezVi180.Size = New System.Drawing.Size(280, 20)
        Me.bezVi180.TabIndex = 0
        Me.bezVi180.Text = "bezVi180"
        Me.bezVi180.UseVisualStyleBackColor = True
        '
        'NinthTextBox_Label
        '
        Me.NinthTextBox_Label.Location = New System.Drawing.Point(6, 35)
        Me.NinthTextBox_Label.Name = "NinthTextBox_Label"
        Me.NinthTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.NinthTextBox_Label.TabIndex = 1
        Me.NinthTextBox_Label.Text = "NinthTextBox"
        '
        'NinthTextBox
        '
        Me.NinthTextBox.Location = New System.Drawing.Point(136, 32)
        Me.NinthTextBox.Name = "NinthTextBox"
        Me.NinthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NinthTextBox.TabIndex = 2
        AddHandler Me.NinthTextBox.TextChanged, AddressOf Me.ApplyHtElement0
        AddHandler Me.NinthTextBox.Leave, AddressOf Me.ApplyHtFirst
        '
        'dim180va_Label
        '
        Me.dim180va_Label.Location = New System.Drawing.Point(306, 9)
        Me.dim180va_Label.Name = "dim180va_Label"
        Me.dim180va_Label.Size = New System.Drawing.Size(128, 17)
        Me.dim180va_Label.TabIndex = 3
        Me.dim180va_Label.Text = "dim180va"
        '
        'dim180va
        '
        Me.dim180va.Location = New System.Drawing.Point(436, 6)
        Me.dim180va.Name = "dim180va"
        Me.dim180va.Size = New System.Drawing.Size(150, 20)
        Me.dim180va.TabIndex = 4
        AddHandler Me.dim180va.TextChanged, AddressOf Me.ApplyHgElement0
        AddHandler Me.dim180va.Leave, AddressOf Me.ApplyHgFirst
        '
        'dim180ra_Label
        '
        Me.dim180ra_Label.Location = New System.Drawing.Point(306, 35)
        Me.dim180ra_Label.Name = "dim180ra_Label"
        Me.dim180ra_Label.Size = New System.Drawing.Size(128, 17)
        Me.dim180ra_Label.TabIndex = 5
        Me.dim180ra_Label.Text = "dim180ra"
        '
        'dim180ra
        '
        Me.dim180ra.Location = New System.Drawing.Point(436, 32)
        Me.dim180ra.Name = "dim180ra"
        Me.dim180ra.Size = New System.Drawing.Size(150, 20)
        Me.dim180ra.TabIndex = 6
        AddHandler Me.dim180ra.TextChanged, AddressOf Me.ApplyHhElement0
        AddHandler Me.dim180ra.Leave, AddressOf Me.ApplyHhFirst
        '
        'pnlVi360
        '
        Me.pnlVi360.Controls.Add(Me.bezVi360)
        Me.pnlVi360.Controls.Add(Me.SeventhTextBox_Label)
        Me.pnlVi360.Controls.Add(Me.SeventhTextBox)
        Me.pnlVi360.Controls.Add(Me.dim360va_Label)
        Me.pnlVi360.Controls.Add(Me.dim360va)
        Me.pnlVi360.Controls.Add(Me.dim360ra_Label)
        Me.pnlVi360.Controls.Add(Me.dim360ra)
        Me.pnlVi360.Location = New System.Drawing.Point(626, 352)
        Me.pnlVi360.Name = "pnlVi360"
        Me.pnlVi360.Size = New System.Drawing.Size(612, 66)
        Me.pnlVi360.TabIndex = 85
        Me.pnlVi360.Tag = ""
        '
        'bezVi360
        '
        Me.bezVi360.Location = New System.Drawing.Point(6, 6)
        Me.bezVi360.Name = "bezVi360"
        Me.bezVi360.Size = New System.Drawing.Size(280, 20)
        Me.bezVi360.TabIndex = 0
        Me.bezVi360.Text = "bezVi360"
        Me.bezVi360.UseVisualStyleBackColor = True
        '
        'SeventhTextBox_Label
        '
        Me.SeventhTextBox_Label.Location = New System.Drawing.Point(6, 35)
        Me.SeventhTextBox_Label.Name = "SeventhTextBox_Label"
        Me.SeventhTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.SeventhTextBox_Label.TabIndex = 1
        Me.SeventhTextBox_Label.Text = "SeventhTextBox"
        '
        'SeventhTextBox
        '
        Me.SeventhTextBox.Location = New System.Drawing.Point(136, 32)
        Me.SeventhTextBox.Name = "SeventhTextBox"
        Me.SeventhTextBox.Size = New System.Drawing.Size(150, 20)
        Me.SeventhTextBox.TabIndex = 2
        AddHandler Me.SeventhTextBox.TextChanged, AddressOf Me.ApplyHtElement1
        AddHandler Me.SeventhTextBox.Leave, AddressOf Me.ApplyHtSecond
        '
        'dim360va_Label
        '
        Me.dim360va_Label.Location = New System.Drawing.Point(306, 9)
        Me.dim360va_Label.Name = "dim360va_Label"
        Me.dim360va_Label.Size = New System.Drawing.Size(128, 17)
        Me.dim360va_Label.TabIndex = 3
        Me.dim360va_Label.Text = "dim360va"
        '
        'dim360va
        '
        Me.dim360va.Location = New System.Drawing.Point(436, 6)
        Me.dim360va.Name = "dim360va"
        Me.dim360va.Size = New System.Drawing.Size(150, 20)
        Me.dim360va.TabIndex = 4
        AddHandler Me.dim360va.TextChanged, AddressOf Me.ApplyHgElement1
        AddHandler Me.dim360va.Leave, AddressOf Me.ApplyHgSecond
        '
        'dim360ra_Label
        '
        Me.dim360ra_Label.Location = New System.Drawing.Point(306, 35)
        Me.dim360ra_Label.Name = "dim360ra_Label"
        Me.dim360ra_Label.Size = New System.Drawing.Size(128, 17)
        Me.dim360ra_Label.TabIndex = 5
        Me.dim360ra_Label.Text = "dim360ra"
        '
        'dim360ra
        '
        Me.dim360ra.Location = New System.Drawing.Point(436, 32)
        Me.dim360ra.Name = "dim360ra"
        Me.dim360ra.Size = New System.Drawing.Size(150, 20)
        Me.dim360ra.TabIndex = 6
        AddHandler Me.dim360ra.TextChanged, AddressOf Me.ApplyHhElement1
        AddHandler Me.dim360ra.Leave, AddressOf Me.ApplyHhSecond
        '
        'Section05
        '
        Me.Section05.Controls.Add(Me.bezHr360)
        Me.Section05.Controls.Add(Me.SixthTextBox_Label)
        Me.Section05.Controls.Add(Me.SixthTextBox)
        Me.Section05.Controls.Add(Me.dimhrva360_Label)
        Me.Section05.Controls.Add(Me.dimhrva360)
        Me.Section05.Controls.Add(Me.dimhrra360_Label)
        Me.Section05.Controls.Add(Me.dimhrra360)
        Me.Section05.Location = New System.Drawing.Point(6, 426)
        Me.Section05.Name = "Section05"
        Me.Section05.Size = New System.Drawing.Size(612, 66)
        Me.Section05.TabIndex = 86
        Me.Section05.Tag = ""
        '
        'bezHr360
        '
        Me.bezHr360.Location = New System.Drawing.Point(6, 6)
        Me.bezHr360.Name = "bezHr360"
        Me.bezHr360.Size = New System.Drawing.Size(280, 20)
        Me.bezHr360.TabIndex = 0
        Me.bezHr360.Text = "bezHr360"
        Me.bezHr360.UseVisualStyleBackColor = True
        '
        'SixthTextBox_Label
        '
        Me.SixthTextBox_Label.Location = New System.Drawing.Point(6, 35)
        Me.SixthTextBox_Label.Name = "SixthTextBox_Label"
        Me.SixthTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.SixthTextBox_Label.TabIndex = 1
        Me.SixthTextBox_Label.Text = "SixthTextBox"
        '
        'SixthTextBox
        '
        Me.SixthTextBox.Location = New System.Drawing.Point(136, 32)
        Me.SixthTextBox.Name = "SixthTextBox"
        Me.SixthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.SixthTextBox.TabIndex = 2
        AddHandler Me.SixthTextBox.TextChanged, AddressOf Me.ApplyHtElement2
        AddHandler Me.SixthTextBox.Leave, AddressOf Me.ApplyHtThird
        '
        'dimhrva360_Label
        '
        Me.dimhrva360_Label.Location = New System.Drawing.Point(306, 9)
        Me.dimhrva360_Label.Name = "dimhrva360_Label"
        Me.dimhrva360_Label.Size = New System.Drawing.Size(128, 17)
        Me.dimhrva360_Label.TabIndex = 3
        Me.dimhrva360_Label.Text = "dimhrva360"
        '
        'dimhrva360
        '
        Me.dimhrva360.Location = New System.Drawing.Point(436, 6)
        Me.dimhrva360.Name = "dimhrva360"
        Me.dimhrva360.Size = New System.Drawing.Size(150, 20)
        Me.dimhrva360.TabIndex = 4
        AddHandler Me.dimhrva360.TextChanged, AddressOf Me.ApplyHgElement2
        AddHandler Me.dimhrva360.Leave, AddressOf Me.ApplyHgThird
        '
        'dimhrra360_Label
        '
        Me.dimhrra360_Label.Location = New System.Drawing.Point(306, 35)
        Me.dimhrra360_Label.Name = "dimhrra360_Label"
        Me.dimhrra360_Label.Size = New System.Drawing.Size(128, 17)
        Me.dimhrra360_Label.TabIndex = 5
        Me.dimhrra360_Label.Text = "dimhrra360"
        '
        'dimhrra360
        '
        Me.dimhrra360.Location = New System.Drawing.Point(436, 32)
        Me.dimhrra360.Name = "dimhrra360"
        Me.dimhrra360.Size = New System.Drawing.Size(150, 20)
        Me.dimhrra360.TabIndex = 6
        AddHandler Me.dimhrra360.TextChanged, AddressOf Me.ApplyHhElement2
        AddHandler Me.dimhrra360.Leave, AddressOf Me.ApplyHhThird
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(626, 426)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 87
        Me.PictureBox12.TabStop = False
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.jedinicni_RadioButton)
        Me.panel1.Controls.Add(Me.pogonE_RadioButton)
        Me.panel1.Controls.Add(Me.pogonT1_RadioButton)
        Me.panel1.Controls.Add(Me.pogonT3_RadioButton)
        Me.panel1.Controls.Add(Me.FifthTextBox_Label)
        Me.panel1.Controls.Add(Me.FifthTextBox)
        Me.panel1.Controls.Add(Me.dq_TextBox_Label)
        Me.panel1.Controls.Add(Me.dq_TextBox)
        Me.panel1.Controls.Add(Me.Dx_TextBox_Label)
        Me.panel1.Controls.Add(Me.Dx_TextBox)
        Me.panel1.Controls.Add(Me.nazivReport_TextBox_Label)
        Me.panel1.Controls.Add(Me.nazivReport_TextBox)
        Me.panel1.Location = New System.Drawing.Point(6, 584)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(612, 118)
        Me.panel1.TabIndex = 88
        '
        'jedinicni_RadioButton
        '
        Me.jedinicni_RadioButton.Location = New System.Drawing.Point(6, 6)
        Me.jedinicni_RadioButton.Name = "jedinicni_RadioButton"
        Me.jedinicni_RadioButton.Size = New System.Drawing.Size(280, 20)
        Me.jedinicni_RadioButton.TabIndex = 0
        Me.jedinicni_RadioButton.Text = "jedinicni_RadioButton"
        Me.jedinicni_RadioButton.UseVisualStyleBackColor = True
        '
        'pogonE_RadioButton
        '
        Me.pogonE_RadioButton.Location = New System.Drawing.Point(6, 32)
        Me.pogonE_RadioButton.Name = "pogonE_RadioButton"
        Me.pogonE_RadioButton.Size = New System.Drawing.Size(280, 20)
        Me.pogonE_RadioButton.TabIndex = 1
        Me.pogonE_RadioButton.Text = "pogonE_RadioButton"
        Me.pogonE_RadioButton.UseVisualStyleBackColor = True
        '
        'pogonT1_RadioButton
        '
        Me.pogonT1_RadioButton.Location = New System.Drawing.Point(6, 58)
        Me.pogonT1_RadioButton.Name = "pogonT1_RadioButton"
        Me.pogonT1_RadioButton.Size = New System.Drawing.Size(280, 20)
        Me.pogonT1_RadioButton.TabIndex = 2
        Me.pogonT1_RadioButton.Text = "pogonT1_RadioButton"
        Me.pogonT1_RadioButton.UseVisualStyleBackColor = True
        '
        'pogonT3_RadioButton
        '
        Me.pogonT3_RadioButton.Location = New System.Drawing.Point(6, 84)
        Me.pogonT3_RadioButton.Name = "pogonT3_RadioButton"
        Me.pogonT3_RadioButton.Size = New System.Drawing.Size(280, 20)
        Me.pogonT3_RadioButton.TabIndex = 3
        Me.pogonT3_RadioButton.Text = "pogonT3_RadioButton"
        Me.pogonT3_RadioButton.UseVisualStyleBackColor = True
        '
        'FifthTextBox_Label
        '
        Me.FifthTextBox_Label.Location = New System.Drawing.Point(306, 9)
        Me.FifthTextBox_Label.Name = "FifthTextBox_Label"
        Me.FifthTextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.FifthTextBox_Label.TabIndex = 4
        Me.FifthTextBox_Label.Text = "FifthTextBox"
        '
        'FifthTextBox
        '
        Me.FifthTextBox.Location = New System.Drawing.Point(436, 6)
        Me.FifthTextBox.Name = "FifthTextBox"
        Me.FifthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FifthTextBox.TabIndex = 5
        AddHandler Me.FifthTextBox.TextChanged, AddressOf Me.ApplyHtElement3
        AddHandler Me.FifthTextBox.Leave, AddressOf Me.ApplyHtFourth
        '
        'dq_TextBox_Label
        '
        Me.dq_TextBox_Label.Location = New System.Drawing.Point(306, 35)
        Me.dq_TextBox_Label.Name = "dq_TextBox_Label"
        Me.dq_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.dq_TextBox_Label.TabIndex = 6
        Me.dq_TextBox_Label.Text = "dq"
        '
        'dq_TextBox
        '
        Me.dq_TextBox.Location = New System.Drawing.Point(436, 32)
        Me.dq_TextBox.Name = "dq_TextBox"
        Me.dq_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.dq_TextBox.TabIndex = 7
        AddHandler Me.dq_TextBox.TextChanged, AddressOf Me.ApplyHgElement3
        AddHandler Me.dq_TextBox.Leave, AddressOf Me.ApplyHgFourth
        '
        'Dx_TextBox_Label
        '
        Me.Dx_TextBox_Label.Location = New System.Drawing.Point(306, 61)
        Me.Dx_TextBox_Label.Name = "Dx_TextBox_Label"
        Me.Dx_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.Dx_TextBox_Label.TabIndex = 8
        Me.Dx_TextBox_Label.Text = "Dx"
        '
        'Dx_TextBox
        '
        Me.Dx_TextBox.Location = New System.Drawing.Point(436, 58)
        Me.Dx_TextBox.Name = "Dx_TextBox"
        Me.Dx_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.Dx_TextBox.TabIndex = 9
        AddHandler Me.Dx_TextBox.TextChanged, AddressOf Me.ApplyHhElement3
        AddHandler Me.Dx_TextBox.Leave, AddressOf Me.ApplyHhFourth
        '
        'nazivReport_TextBox_Label
        '
        Me.nazivReport_TextBox_Label.Location = New System.Drawing.Point(306, 87)
        Me.nazivReport_TextBox_Label.Name = "nazivReport_TextBox_Label"
        Me.nazivReport_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.nazivReport_TextBox_Label.TabIndex = 10
        Me.nazivReport_TextBox_Label.Text = "nazivReport"
        '
        'nazivReport_TextBox
        '
        Me.nazivReport_TextBox.Location = New System.Drawing.Point(436, 84)
        Me.nazivReport_TextBox.Name = "nazivReport_TextBox"
        Me.nazivReport_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.nazivReport_TextBox.TabIndex = 11
        Me.nazivReport_TextBox.Tag = ""
        '
        'pozicijaKabine_GroupBox
        '
        Me.pozicijaKabine_GroupBox.Controls.Add(Me.GetRadioButton5)
        Me.pozicijaKabine_GroupBox.Controls.Add(Me.GetRadioButton6)
        Me.pozicijaKabine_GroupBox.Controls.Add(Me.GetRadioButton4)
        Me.pozicijaKabine_GroupBox.Controls.Add(Me.GetRadioButton32)
        Me.pozicijaKabine_GroupBox.Location = New System.Drawing.Point(626, 584)
        Me.pozicijaKabine_GroupBox.Name = "pozicijaKabine_GroupBox"
        Me.pozicijaKabine_GroupBox.Size = New System.Drawing.Size(612, 80)
        Me.pozicijaKabine_GroupBox.TabIndex = 89
        Me.pozicijaKabine_GroupBox.Text = "pozicijaKabine"
        '
        'GetRadioButton5
        '
        Me.GetRadioButton5.Location = New System.Drawing.Point(6, 20)
        Me.GetRadioButton5.Name = "GetRadioButton5"
        Me.GetRadioButton5.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton5.TabIndex = 0
        Me.GetRadioButton5.Text = "GetRadioButton5"
        Me.GetRadioButton5.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton5.CheckedChanged, AddressOf Me.ApplyCentralRadio
        '
        'GetRadioButton6
        '
        Me.GetRadioButton6.Location = New System.Drawing.Point(6, 46)
        Me.GetRadioButton6.Name = "GetRadioButton6"
        Me.GetRadioButton6.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton6.TabIndex = 1
        Me.GetRadioButton6.Text = "GetRadioButton6"
        Me.GetRadioButton6.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton6.CheckedChanged, AddressOf Me.ApplyEccentricRadio
        '
        'GetRadioButton4
        '
        Me.GetRadioButton4.Location = New System.Drawing.Point(306, 20)
        Me.GetRadioButton4.Name = "GetRadioButton4"
        Me.GetRadioButton4.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton4.TabIndex = 2
        Me.GetRadioButton4.Text = "GetRadioButton4"
        Me.GetRadioButton4.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton4.CheckedChanged, AddressOf Me.ApplyConsoleRadio
        '
        'GetRadioButton32
        '
        Me.GetRadioButton32.Location = New System.Drawing.Point(306, 46)
        Me.GetRadioButton32.Name = "GetRadioButton32"
        Me.GetRadioButton32.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton32.TabIndex = 3
        Me.GetRadioButton32.Text = "GetRadioButton32"
        Me.GetRadioButton32.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton32.CheckedChanged, AddressOf Me.ApplyPanoramicRadio
        '
        'GetValueBox05_Label
        '
        Me.GetValueBox05_Label.Location = New System.Drawing.Point(6, 9)
        Me.GetValueBox05_Label.Name = "GetValueBox05_Label"
        Me.GetValueBox05_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox05_Label.TabIndex = 0
        Me.GetValueBox05_Label.Text = "GetValueBox05"
        '
        'GetValueBox05
        '
        Me.GetValueBox05.Location = New System.Drawing.Point(136, 6)
        Me.GetValueBox05.Name = "GetValueBox05"
        Me.GetValueBox05.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox05.TabIndex = 1
        '
        'GetValueBox06_Label
        '
        Me.GetValueBox06_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetValueBox06_Label.Name = "GetValueBox06_Label"
        Me.GetValueBox06_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox06_Label.TabIndex = 2
        Me.GetValueBox06_Label.Text = "GetValueBox06"
        '
        'GetValueBox06
        '
        Me.GetValueBox06.Location = New System.Drawing.Point(136, 32)
        Me.GetValueBox06.Name = "GetValueBox06"
        Me.GetValueBox06.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox06.TabIndex = 3
        '
        'InputTextBox16_Label
        '
        Me.InputTextBox16_Label.Location = New System.Drawing.Point(6, 61)
        Me.InputTextBox16_Label.Name = "InputTextBox16_Label"
        Me.InputTextBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox16_Label.TabIndex = 4
        Me.InputTextBox16_Label.Text = "InputTextBox16"
        '
        'InputTextBox16
        '
        Me.InputTextBox16.Location = New System.Drawing.Point(136, 58)
        Me.InputTextBox16.Name = "InputTextBox16"
        Me.InputTextBox16.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox16.TabIndex = 5
        '
        'GetValueBox01_Label
        '
        Me.GetValueBox01_Label.Location = New System.Drawing.Point(6, 87)
        Me.GetValueBox01_Label.Name = "GetValueBox01_Label"
        Me.GetValueBox01_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox01_Label.TabIndex = 6
        Me.GetValueBox01_Label.Text = "GetValueBox01"
        '
        'GetValueBox01
        '
        Me.GetValueBox01.Location = New System.Drawing.Point(136, 84)
        Me.GetValueBox01.Name = "GetValueBox01"
        Me.GetValueBox01.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox01.TabIndex = 7
        AddHandler Me.GetValueBox01.TextChanged, AddressOf Me.ReadDoubleHundredthToMillionFourth
        AddHandler Me.GetValueBox01.Leave, AddressOf Me.ApplyGxValue
        '
        'GetValueBox02_Label
        '
        Me.GetValueBox02_Label.Location = New System.Drawing.Point(6, 113)
        Me.GetValueBox02_Label.Name = "GetValueBox02_Label"
        Me.GetValueBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox02_Label.TabIndex = 8
        Me.GetValueBox02_Label.Text = "GetValueBox02"
        '
        'GetValueBox02
        '
        Me.GetValueBox02.Location = New System.Drawing.Point(136, 110)
        Me.GetValueBox02.Name = "GetValueBox02"
        Me.GetValueBox02.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox02.TabIndex = 9
        AddHandler Me.GetValueBox02.TextChanged, AddressOf Me.ReadDoubleHundredthToMillionThird
        AddHandler Me.GetValueBox02.Leave, AddressOf Me.ApplyGwValue
        '
        'GetValueBox03_Label
        '
        Me.GetValueBox03_Label.Location = New System.Drawing.Point(6, 139)
        Me.GetValueBox03_Label.Name = "GetValueBox03_Label"
        Me.GetValueBox03_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox03_Label.TabIndex = 10
        Me.GetValueBox03_Label.Text = "GetValueBox03"
        '
        'GetValueBox03
        '
        Me.GetValueBox03.Location = New System.Drawing.Point(136, 136)
        Me.GetValueBox03.Name = "GetValueBox03"
        Me.GetValueBox03.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox03.TabIndex = 11
        AddHandler Me.GetValueBox03.TextChanged, AddressOf Me.ReadDoubleHundredthToMillionSecond
        AddHandler Me.GetValueBox03.Leave, AddressOf Me.ApplyGvValue
        '
        'GetValueBox04_Label
        '
        Me.GetValueBox04_Label.Location = New System.Drawing.Point(6, 165)
        Me.GetValueBox04_Label.Name = "GetValueBox04_Label"
        Me.GetValueBox04_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox04_Label.TabIndex = 12
        Me.GetValueBox04_Label.Text = "GetValueBox04"
        '
        'GetValueBox04
        '
        Me.GetValueBox04.Location = New System.Drawing.Point(136, 162)
        Me.GetValueBox04.Name = "GetValueBox04"
        Me.GetValueBox04.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox04.TabIndex = 13
        AddHandler Me.GetValueBox04.TextChanged, AddressOf Me.ReadDoubleHundredthToMillion
        AddHandler Me.GetValueBox04.Leave, AddressOf Me.ApplyGuValue
        '
        'GetValueBox08_Label
        '
        Me.GetValueBox08_Label.Location = New System.Drawing.Point(6, 191)
        Me.GetValueBox08_Label.Name = "GetValueBox08_Label"
        Me.GetValueBox08_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox08_Label.TabIndex = 14
        Me.GetValueBox08_Label.Text = "GetValueBox08"
        '
        'GetValueBox08
        '
        Me.GetValueBox08.Location = New System.Drawing.Point(136, 188)
        Me.GetValueBox08.Name = "GetValueBox08"
        Me.GetValueBox08.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox08.TabIndex = 15
        AddHandler Me.GetValueBox08.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundredThousand
        AddHandler Me.GetValueBox08.Leave, AddressOf Me.ApplyGyValue
        '
        'GetValueBox07_Label
        '
        Me.GetValueBox07_Label.Location = New System.Drawing.Point(6, 217)
        Me.GetValueBox07_Label.Name = "GetValueBox07_Label"
        Me.GetValueBox07_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox07_Label.TabIndex = 16
        Me.GetValueBox07_Label.Text = "GetValueBox07"
        '
        'GetValueBox07
        '
        Me.GetValueBox07.Location = New System.Drawing.Point(136, 214)
        Me.GetValueBox07.Name = "GetValueBox07"
        Me.GetValueBox07.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox07.TabIndex = 17
        AddHandler Me.GetValueBox07.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundredThousandAlt
        AddHandler Me.GetValueBox07.Leave, AddressOf Me.ApplyGzValue
        '
        'AuxTextBox09_Label
        '
        Me.AuxTextBox09_Label.Location = New System.Drawing.Point(6, 243)
        Me.AuxTextBox09_Label.Name = "AuxTextBox09_Label"
        Me.AuxTextBox09_Label.Size = New System.Drawing.Size(128, 17)
        Me.AuxTextBox09_Label.TabIndex = 18
        Me.AuxTextBox09_Label.Text = "AuxTextBox09"
        '
        'AuxTextBox09
        '
        Me.AuxTextBox09.Location = New System.Drawing.Point(136, 240)
        Me.AuxTextBox09.Name = "AuxTextBox09"
        Me.AuxTextBox09.Size = New System.Drawing.Size(150, 20)
        Me.AuxTextBox09.TabIndex = 19
        '
        'AuxTextBox10_Label
        '
        Me.AuxTextBox10_Label.Location = New System.Drawing.Point(6, 269)
        Me.AuxTextBox10_Label.Name = "AuxTextBox10_Label"
        Me.AuxTextBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.AuxTextBox10_Label.TabIndex = 20
        Me.AuxTextBox10_Label.Text = "AuxTextBox10"
        '
        'AuxTextBox10
        '
        Me.AuxTextBox10.Location = New System.Drawing.Point(136, 266)
        Me.AuxTextBox10.Name = "AuxTextBox10"
        Me.AuxTextBox10.Size = New System.Drawing.Size(150, 20)
        Me.AuxTextBox10.TabIndex = 21
        '
        'GetInputBox14_Label
        '
        Me.GetInputBox14_Label.Location = New System.Drawing.Point(6, 295)
        Me.GetInputBox14_Label.Name = "GetInputBox14_Label"
        Me.GetInputBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox14_Label.TabIndex = 22
        Me.GetInputBox14_Label.Text = "GetInputBox14"
        '
        'GetInputBox14
        '
        Me.GetInputBox14.Location = New System.Drawing.Point(136, 292)
        Me.GetInputBox14.Name = "GetInputBox14"
        Me.GetInputBox14.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox14.TabIndex = 23
        AddHandler Me.GetInputBox14.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeThousand
        AddHandler Me.GetInputBox14.Leave, AddressOf Me.ApplyIaValue
        '
        'GetInputBox12_Label
        '
        Me.GetInputBox12_Label.Location = New System.Drawing.Point(6, 321)
        Me.GetInputBox12_Label.Name = "GetInputBox12_Label"
        Me.GetInputBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox12_Label.TabIndex = 24
        Me.GetInputBox12_Label.Text = "GetInputBox12"
        '
        'GetInputBox12
        '
        Me.GetInputBox12.Location = New System.Drawing.Point(136, 318)
        Me.GetInputBox12.Name = "GetInputBox12"
        Me.GetInputBox12.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox12.TabIndex = 25
        AddHandler Me.GetInputBox12.TextChanged, AddressOf Me.ReadDoubleHundredthToThousand
        AddHandler Me.GetInputBox12.Leave, AddressOf Me.ApplyIbValue
        '
        'GetTextBox82_Label
        '
        Me.GetTextBox82_Label.Location = New System.Drawing.Point(306, 9)
        Me.GetTextBox82_Label.Name = "GetTextBox82_Label"
        Me.GetTextBox82_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox82_Label.TabIndex = 26
        Me.GetTextBox82_Label.Text = "GetTextBox82"
        '
        'GetTextBox82
        '
        Me.GetTextBox82.Location = New System.Drawing.Point(436, 6)
        Me.GetTextBox82.Name = "GetTextBox82"
        Me.GetTextBox82.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox82.TabIndex = 27
        Me.GetTextBox82.Tag = ""
        AddHandler Me.GetTextBox82.TextChanged, AddressOf Me.OnEgValueChanged
        AddHandler Me.GetTextBox82.Leave, AddressOf Me.ApplyEgValue
        '
        'GetTextBox62_Label
        '
        Me.GetTextBox62_Label.Location = New System.Drawing.Point(306, 35)
        Me.GetTextBox62_Label.Name = "GetTextBox62_Label"
        Me.GetTextBox62_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox62_Label.TabIndex = 28
        Me.GetTextBox62_Label.Text = "GetTextBox62"
        '
        'GetTextBox62
        '
        Me.GetTextBox62.Location = New System.Drawing.Point(436, 32)
        Me.GetTextBox62.Name = "GetTextBox62"
        Me.GetTextBox62.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox62.TabIndex = 29
        Me.GetTextBox62.Tag = ""
        AddHandler Me.GetTextBox62.TextChanged, AddressOf Me.OnEiValueChanged
        AddHandler Me.GetTextBox62.Leave, AddressOf Me.ApplyEiValue
        '
        'ukupna_tezina_uzadi_powered_TextBox_Label
        '
        Me.ukupna_tezina_uzadi_powered_TextBox_Label.Location = New System.Drawing.Point(306, 61)
        Me.ukupna_tezina_uzadi_powered_TextBox_Label.Name = "ukupna_tezina_uzadi_powered_TextBox_Label"
        Me.ukupna_tezina_uzadi_powered_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.ukupna_tezina_uzadi_powered_TextBox_Label.TabIndex = 30
        Me.ukupna_tezina_uzadi_powered_TextBox_Label.Text = "ukupna_tezina_uzadi_powered"
        '
        'ukupna_tezina_uzadi_powered_TextBox
        '
        Me.ukupna_tezina_uzadi_powered_TextBox.Location = New System.Drawing.Point(436, 58)
        Me.ukupna_tezina_uzadi_powered_TextBox.Name = "ukupna_tezina_uzadi_powered_TextBox"
        Me.ukupna_tezina_uzadi_powered_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ukupna_tezina_uzadi_powered_TextBox.TabIndex = 31
        AddHandler Me.ukupna_tezina_uzadi_powered_TextBox.TextChanged, AddressOf Me.ReadNonNegativeDoubleRangeG
        AddHandler Me.ukupna_tezina_uzadi_powered_TextBox.Leave, AddressOf Me.ApplyG
        '
        'tezina_vodilice_giide_TextBox_Label
        '
        Me.tezina_vodilice_giide_TextBox_Label.Location = New System.Drawing.Point(306, 87)
        Me.tezina_vodilice_giide_TextBox_Label.Name = "tezina_vodilice_giide_TextBox_Label"
        Me.tezina_vodilice_giide_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.tezina_vodilice_giide_TextBox_Label.TabIndex = 32
        Me.tezina_vodilice_giide_TextBox_Label.Text = "tezina_vodilice_giide"
        '
        'tezina_vodilice_giide_TextBox
        '
        Me.tezina_vodilice_giide_TextBox.Location = New System.Drawing.Point(436, 84)
        Me.tezina_vodilice_giide_TextBox.Name = "tezina_vodilice_giide_TextBox"
        Me.tezina_vodilice_giide_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.tezina_vodilice_giide_TextBox.TabIndex = 33
        AddHandler Me.tezina_vodilice_giide_TextBox.TextChanged, AddressOf Me.ReadDoubleHundredthToTwentyThousandAlt
        AddHandler Me.tezina_vodilice_giide_TextBox.Leave, AddressOf Me.ApplyMaValue
        '
        'broj_rebrastih_zubi_kod_trake_TextBox_Label
        '
        Me.broj_rebrastih_zubi_kod_trake_TextBox_Label.Location = New System.Drawing.Point(306, 113)
        Me.broj_rebrastih_zubi_kod_trake_TextBox_Label.Name = "broj_rebrastih_zubi_kod_trake_TextBox_Label"
        Me.broj_rebrastih_zubi_kod_trake_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.broj_rebrastih_zubi_kod_trake_TextBox_Label.TabIndex = 34
        Me.broj_rebrastih_zubi_kod_trake_TextBox_Label.Text = "broj_rebrastih_zubi_kod_trake"
        '
        'broj_rebrastih_zubi_kod_trake_TextBox
        '
        Me.broj_rebrastih_zubi_kod_trake_TextBox.Location = New System.Drawing.Point(436, 110)
        Me.broj_rebrastih_zubi_kod_trake_TextBox.Name = "broj_rebrastih_zubi_kod_trake_TextBox"
        Me.broj_rebrastih_zubi_kod_trake_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.broj_rebrastih_zubi_kod_trake_TextBox.TabIndex = 35
        AddHandler Me.broj_rebrastih_zubi_kod_trake_TextBox.TextChanged, AddressOf Me.ReadUIntTwoToFifty
        AddHandler Me.broj_rebrastih_zubi_kod_trake_TextBox.Leave, AddressOf Me.ApplyNr
        '
        'promjer_bubnja_troslojne_trake_TextBox_Label
        '
        Me.promjer_bubnja_troslojne_trake_TextBox_Label.Location = New System.Drawing.Point(306, 139)
        Me.promjer_bubnja_troslojne_trake_TextBox_Label.Name = "promjer_bubnja_troslojne_trake_TextBox_Label"
        Me.promjer_bubnja_troslojne_trake_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.promjer_bubnja_troslojne_trake_TextBox_Label.TabIndex = 36
        Me.promjer_bubnja_troslojne_trake_TextBox_Label.Text = "promjer_bubnja_troslojne_trake"
        '
        'promjer_bubnja_troslojne_trake_TextBox
        '
        Me.promjer_bubnja_troslojne_trake_TextBox.Location = New System.Drawing.Point(436, 136)
        Me.promjer_bubnja_troslojne_trake_TextBox.Name = "promjer_bubnja_troslojne_trake_TextBox"
        Me.promjer_bubnja_troslojne_trake_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.promjer_bubnja_troslojne_trake_TextBox.TabIndex = 37
        AddHandler Me.promjer_bubnja_troslojne_trake_TextBox.TextChanged, AddressOf Me.ReadDoubleHundredthToTen
        AddHandler Me.promjer_bubnja_troslojne_trake_TextBox.Leave, AddressOf Me.ApplyQs
        '
        'GetCheckBox01
        '
        Me.GetCheckBox01.Location = New System.Drawing.Point(306, 162)
        Me.GetCheckBox01.Name = "GetCheckBox01"
        Me.GetCheckBox01.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox01.TabIndex = 38
        Me.GetCheckBox01.Tag = ""
        Me.GetCheckBox01.Text = "GetCheckBox01"
        Me.GetCheckBox01.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox01.CheckedChanged, AddressOf Me.OnUzniceOkrecuCCheckChanged
        '
        'GetCheckBox3
        '
        Me.GetCheckBox3.Location = New System.Drawing.Point(306, 188)
        Me.GetCheckBox3.Name = "GetCheckBox3"
        Me.GetCheckBox3.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox3.TabIndex = 39
        Me.GetCheckBox3.Tag = ""
        Me.GetCheckBox3.Text = "GetCheckBox3"
        Me.GetCheckBox3.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox3.CheckedChanged, AddressOf Me.OnUzniceOkrecuCwCheckChanged
        '
        'GetLabel252
        '
        Me.GetLabel252.Location = New System.Drawing.Point(306, 214)
        Me.GetLabel252.Name = "GetLabel252"
        Me.GetLabel252.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel252.TabIndex = 40
        Me.GetLabel252.Text = "GetLabel252"
        '
        'GetLabel263
        '
        Me.GetLabel263.Location = New System.Drawing.Point(306, 240)
        Me.GetLabel263.Name = "GetLabel263"
        Me.GetLabel263.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel263.TabIndex = 41
        Me.GetLabel263.Text = "GetLabel263"
        '
        'GetLabel283
        '
        Me.GetLabel283.Location = New System.Drawing.Point(306, 266)
        Me.GetLabel283.Name = "GetLabel283"
        Me.GetLabel283.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel283.TabIndex = 42
        Me.GetLabel283.Text = "GetLabel283"
        '
        'GetLabel272
        '
        Me.GetLabel272.Location = New System.Drawing.Point(306, 292)
        Me.GetLabel272.Name = "GetLabel272"
        Me.GetLabel272.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel272.TabIndex = 43
        Me.GetLabel272.Text = "GetLabel272"
        '
        'GetValueLabel12
        '
        Me.GetValueLabel12.Location = New System.Drawing.Point(306, 318)
        Me.GetValueLabel12.Name = "GetValueLabel12"
        Me.GetValueLabel12.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel12.TabIndex = 44
        Me.GetValueLabel12.Text = "GetValueLabel12"
        '
        'GetValueLabel13
        '
        Me.GetValueLabel13.Location = New System.Drawing.Point(606, 6)
        Me.GetValueLabel13.Name = "GetValueLabel13"
        Me.GetValueLabel13.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel13.TabIndex = 45
        Me.GetValueLabel13.Text = "GetValueLabel13"
        '
        'GetValueLabel10
        '
        Me.GetValueLabel10.Location = New System.Drawing.Point(606, 32)
        Me.GetValueLabel10.Name = "GetValueLabel10"
        Me.GetValueLabel10.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel10.TabIndex = 46
        Me.GetValueLabel10.Text = "GetValueLabel10"
        '
        'GetValueLabel11
        '
        Me.GetValueLabel11.Location = New System.Drawing.Point(606, 58)
        Me.GetValueLabel11.Name = "GetValueLabel11"
        Me.GetValueLabel11.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel11.TabIndex = 47
        Me.GetValueLabel11.Text = "GetValueLabel11"
        '
        'InfoLabel26
        '
        Me.InfoLabel26.Location = New System.Drawing.Point(606, 84)
        Me.InfoLabel26.Name = "InfoLabel26"
        Me.InfoLabel26.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel26.TabIndex = 48
        Me.InfoLabel26.Text = "InfoLabel26"
        '
        'GetValueLabel01
        '
        Me.GetValueLabel01.Location = New System.Drawing.Point(606, 110)
        Me.GetValueLabel01.Name = "GetValueLabel01"
        Me.GetValueLabel01.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel01.TabIndex = 49
        Me.GetValueLabel01.Text = "GetValueLabel01"
        '
        'GetComboBox18_Label
        '
        Me.GetComboBox18_Label.Location = New System.Drawing.Point(606, 139)
        Me.GetComboBox18_Label.Name = "GetComboBox18_Label"
        Me.GetComboBox18_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox18_Label.TabIndex = 50
        Me.GetComboBox18_Label.Text = "GetComboBox18"
        '
        'GetComboBox18
        '
        Me.GetComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox18.FormattingEnabled = True
        Me.GetComboBox18.Location = New System.Drawing.Point(736, 136)
        Me.GetComboBox18.Name = "GetComboBox18"
        Me.GetComboBox18.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox18.TabIndex = 51
        AddHandler Me.GetComboBox18.SelectedIndexChanged, AddressOf Me.ValidateFactorIndexAlt
        '
        'GetComboBox16_Label
        '
        Me.GetComboBox16_Label.Location = New System.Drawing.Point(606, 165)
        Me.GetComboBox16_Label.Name = "GetComboBox16_Label"
        Me.GetComboBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox16_Label.TabIndex = 52
        Me.GetComboBox16_Label.Text = "GetComboBox16"
        '
        'GetComboBox16
        '
        Me.GetComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox16.FormattingEnabled = True
        Me.GetComboBox16.Location = New System.Drawing.Point(736, 162)
        Me.GetComboBox16.Name = "GetComboBox16"
        Me.GetComboBox16.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox16.TabIndex = 53
        AddHandler Me.GetComboBox16.SelectedIndexChanged, AddressOf Me.SyncPositionIndex
        '
        'GetValueLabel16
        '
        Me.GetValueLabel16.Location = New System.Drawing.Point(606, 318)
        Me.GetValueLabel16.Name = "GetValueLabel16"
        Me.GetValueLabel16.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel16.TabIndex = 64
        Me.GetValueLabel16.Text = "GetValueLabel16"
        '
        'GetValueLabel17
        '
        Me.GetValueLabel17.Location = New System.Drawing.Point(906, 6)
        Me.GetValueLabel17.Name = "GetValueLabel17"
        Me.GetValueLabel17.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel17.TabIndex = 65
        Me.GetValueLabel17.Text = "GetValueLabel17"
        '
        'GetValueLabel14
        '
        Me.GetValueLabel14.Location = New System.Drawing.Point(906, 32)
        Me.GetValueLabel14.Name = "GetValueLabel14"
        Me.GetValueLabel14.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel14.TabIndex = 66
        Me.GetValueLabel14.Text = "GetValueLabel14"
        '
        'GetValueLabel15
        '
        Me.GetValueLabel15.Location = New System.Drawing.Point(906, 58)
        Me.GetValueLabel15.Name = "GetValueLabel15"
        Me.GetValueLabel15.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel15.TabIndex = 67
        Me.GetValueLabel15.Text = "GetValueLabel15"
        '
        'GetValueLabel08
        '
        Me.GetValueLabel08.Location = New System.Drawing.Point(906, 84)
        Me.GetValueLabel08.Name = "GetValueLabel08"
        Me.GetValueLabel08.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel08.TabIndex = 68
        Me.GetValueLabel08.Text = "GetValueLabel08"
        '
        'GetValueLabel09
        '
        Me.GetValueLabel09.Location = New System.Drawing.Point(906, 110)
        Me.GetValueLabel09.Name = "GetValueLabel09"
        Me.GetValueLabel09.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel09.TabIndex = 69
        Me.GetValueLabel09.Text = "GetValueLabel09"
        '
        'GetValueLabel06
        '
        Me.GetValueLabel06.Location = New System.Drawing.Point(906, 136)
        Me.GetValueLabel06.Name = "GetValueLabel06"
        Me.GetValueLabel06.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel06.TabIndex = 70
        Me.GetValueLabel06.Text = "GetValueLabel06"
        '
        'GetValueLabel07
        '
        Me.GetValueLabel07.Location = New System.Drawing.Point(906, 162)
        Me.GetValueLabel07.Name = "GetValueLabel07"
        Me.GetValueLabel07.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel07.TabIndex = 71
        Me.GetValueLabel07.Text = "GetValueLabel07"
        '
        'GetValueLabel04
        '
        Me.GetValueLabel04.Location = New System.Drawing.Point(906, 188)
        Me.GetValueLabel04.Name = "GetValueLabel04"
        Me.GetValueLabel04.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel04.TabIndex = 72
        Me.GetValueLabel04.Text = "GetValueLabel04"
        '
        'GetValueLabel05
        '
        Me.GetValueLabel05.Location = New System.Drawing.Point(906, 214)
        Me.GetValueLabel05.Name = "GetValueLabel05"
        Me.GetValueLabel05.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel05.TabIndex = 73
        Me.GetValueLabel05.Text = "GetValueLabel05"
        '
        'GetValueLabel02
        '
        Me.GetValueLabel02.Location = New System.Drawing.Point(906, 240)
        Me.GetValueLabel02.Name = "GetValueLabel02"
        Me.GetValueLabel02.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel02.TabIndex = 74
        Me.GetValueLabel02.Text = "GetValueLabel02"
        '
        'GetValueLabel03
        '
        Me.GetValueLabel03.Location = New System.Drawing.Point(906, 266)
        Me.GetValueLabel03.Name = "GetValueLabel03"
        Me.GetValueLabel03.Size = New System.Drawing.Size(280, 20)
        Me.GetValueLabel03.TabIndex = 75
        Me.GetValueLabel03.Text = "GetValueLabel03"
        '
        'GetGroupBox45
        '
        Me.GetGroupBox45.Controls.Add(Me.GetComboBox51_Label)
        Me.GetGroupBox45.Controls.Add(Me.GetComboBox51)
        Me.GetGroupBox45.Controls.Add(Me.GetCheckBox46)
        Me.GetGroupBox45.Controls.Add(Me.GetTextBox55_Label)
        Me.GetGroupBox45.Controls.Add(Me.GetTextBox55)
        Me.GetGroupBox45.Controls.Add(Me.GetTextBox47_Label)
        Me.GetGroupBox45.Controls.Add(Me.GetTextBox47)
        Me.GetGroupBox45.Controls.Add(Me.SetInputBox3_Label)
        Me.GetGroupBox45.Controls.Add(Me.SetInputBox3)
        Me.GetGroupBox45.Controls.Add(Me.GetValueBox09_Label)
        Me.GetGroupBox45.Controls.Add(Me.GetValueBox09)
        Me.GetGroupBox45.Location = New System.Drawing.Point(6, 352)
        Me.GetGroupBox45.Name = "GetGroupBox45"
        Me.GetGroupBox45.Size = New System.Drawing.Size(612, 132)
        Me.GetGroupBox45.TabIndex = 76
        Me.GetGroupBox45.Text = "GetGroupBox45"
        '
        'GetComboBox51_Label
        '
        Me.GetComboBox51_Label.Location = New System.Drawing.Point(6, 23)
        Me.GetComboBox51_Label.Name = "GetComboBox51_Label"
        Me.GetComboBox51_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox51_Label.TabIndex = 0
        Me.GetComboBox51_Label.Text = "GetComboBox51"
        '
        'GetComboBox51
        '
        Me.GetComboBox51.FormattingEnabled = True
        Me.GetComboBox51.Location = New System.Drawing.Point(136, 20)
        Me.GetComboBox51.Name = "GetComboBox51"
        Me.GetComboBox51.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox51.TabIndex = 1
        AddHandler Me.GetComboBox51.SelectedIndexChanged, AddressOf Me.ApplyTensionType
        '
        'GetCheckBox46
        '
        Me.GetCheckBox46.Location = New System.Drawing.Point(6, 46)
        Me.GetCheckBox46.Name = "GetCheckBox46"
        Me.GetCheckBox46.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox46.TabIndex = 2
        Me.GetCheckBox46.Text = "GetCheckBox46"
        Me.GetCheckBox46.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox46.CheckedChanged, AddressOf Me.OnTipUzadiKordefCheckChanged
        '
        'GetTextBox55_Label
        '
        Me.GetTextBox55_Label.Location = New System.Drawing.Point(6, 75)
        Me.GetTextBox55_Label.Name = "GetTextBox55_Label"
        Me.GetTextBox55_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox55_Label.TabIndex = 3
        Me.GetTextBox55_Label.Text = "GetTextBox55"
        '
        'GetTextBox55
        '
        Me.GetTextBox55.Location = New System.Drawing.Point(136, 72)
        Me.GetTextBox55.Name = "GetTextBox55"
        Me.GetTextBox55.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox55.TabIndex = 4
        AddHandler Me.GetTextBox55.TextChanged, AddressOf Me.ReadDoubleZeroPointOneToThirty
        AddHandler Me.GetTextBox55.Leave, AddressOf Me.ApplyDr
        '
        'GetTextBox47_Label
        '
        Me.GetTextBox47_Label.Location = New System.Drawing.Point(306, 23)
        Me.GetTextBox47_Label.Name = "GetTextBox47_Label"
        Me.GetTextBox47_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox47_Label.TabIndex = 7
        Me.GetTextBox47_Label.Text = "GetTextBox47"
        '
        'GetTextBox47
        '
        Me.GetTextBox47.Location = New System.Drawing.Point(436, 20)
        Me.GetTextBox47.Name = "GetTextBox47"
        Me.GetTextBox47.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox47.TabIndex = 8
        AddHandler Me.GetTextBox47.TextChanged, AddressOf Me.ReadDoubleHundredthToMillionB
        AddHandler Me.GetTextBox47.Leave, AddressOf Me.ApplyGmInput
        '
        'SetInputBox3_Label
        '
        Me.SetInputBox3_Label.Location = New System.Drawing.Point(306, 49)
        Me.SetInputBox3_Label.Name = "SetInputBox3_Label"
        Me.SetInputBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetInputBox3_Label.TabIndex = 9
        Me.SetInputBox3_Label.Text = "SetInputBox3"
        '
        'SetInputBox3
        '
        Me.SetInputBox3.Location = New System.Drawing.Point(436, 46)
        Me.SetInputBox3.Name = "SetInputBox3"
        Me.SetInputBox3.Size = New System.Drawing.Size(150, 20)
        Me.SetInputBox3.TabIndex = 10
        '
        'GetValueBox09_Label
        '
        Me.GetValueBox09_Label.Location = New System.Drawing.Point(306, 75)
        Me.GetValueBox09_Label.Name = "GetValueBox09_Label"
        Me.GetValueBox09_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox09_Label.TabIndex = 11
        Me.GetValueBox09_Label.Text = "GetValueBox09"
        '
        'GetValueBox09
        '
        Me.GetValueBox09.Location = New System.Drawing.Point(436, 72)
        Me.GetValueBox09.Name = "GetValueBox09"
        Me.GetValueBox09.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox09.TabIndex = 12
        AddHandler Me.GetValueBox09.TextChanged, AddressOf Me.ReadDoubleHundredthToHundredThousand
        AddHandler Me.GetValueBox09.Leave, AddressOf Me.ApplyViInput
        '
        'InfoGroupBox01
        '
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox03_Label)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox03)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox04_Label)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox04)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox05_Label)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox05)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox06_Label)
        Me.InfoGroupBox01.Controls.Add(Me.InputTextBox06)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel03)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel04)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel05)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel06)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel07)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel08)
        Me.InfoGroupBox01.Controls.Add(Me.InfoLabel09)
        Me.InfoGroupBox01.Location = New System.Drawing.Point(626, 352)
        Me.InfoGroupBox01.Name = "InfoGroupBox01"
        Me.InfoGroupBox01.Size = New System.Drawing.Size(612, 184)
        Me.InfoGroupBox01.TabIndex = 77
        Me.InfoGroupBox01.Text = "InfoGroupBox01"
        '
        'InputTextBox03_Label
        '
        Me.InputTextBox03_Label.Location = New System.Drawing.Point(6, 23)
        Me.InputTextBox03_Label.Name = "InputTextBox03_Label"
        Me.InputTextBox03_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox03_Label.TabIndex = 0
        Me.InputTextBox03_Label.Text = "InputTextBox03"
        '
        'InputTextBox03
        '
        Me.InputTextBox03.Location = New System.Drawing.Point(136, 20)
        Me.InputTextBox03.Name = "InputTextBox03"
        Me.InputTextBox03.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox03.TabIndex = 1
        AddHandler Me.InputTextBox03.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoHundredC
        AddHandler Me.InputTextBox03.Leave, AddressOf Me.ApplyFdInput
        '
        'InputTextBox04_Label
        '
        Me.InputTextBox04_Label.Location = New System.Drawing.Point(6, 49)
        Me.InputTextBox04_Label.Name = "InputTextBox04_Label"
        Me.InputTextBox04_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox04_Label.TabIndex = 2
        Me.InputTextBox04_Label.Text = "InputTextBox04"
        '
        'InputTextBox04
        '
        Me.InputTextBox04.Location = New System.Drawing.Point(136, 46)
        Me.InputTextBox04.Name = "InputTextBox04"
        Me.InputTextBox04.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox04.TabIndex = 3
        AddHandler Me.InputTextBox04.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoThousandC
        AddHandler Me.InputTextBox04.Leave, AddressOf Me.ApplyFbInput
        '
        'InputTextBox05_Label
        '
        Me.InputTextBox05_Label.Location = New System.Drawing.Point(6, 75)
        Me.InputTextBox05_Label.Name = "InputTextBox05_Label"
        Me.InputTextBox05_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox05_Label.TabIndex = 4
        Me.InputTextBox05_Label.Text = "InputTextBox05"
        '
        'InputTextBox05
        '
        Me.InputTextBox05.Location = New System.Drawing.Point(136, 72)
        Me.InputTextBox05.Name = "InputTextBox05"
        Me.InputTextBox05.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox05.TabIndex = 5
        AddHandler Me.InputTextBox05.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundredC
        AddHandler Me.InputTextBox05.Leave, AddressOf Me.ApplyFcInput
        '
        'InputTextBox06_Label
        '
        Me.InputTextBox06_Label.Location = New System.Drawing.Point(6, 101)
        Me.InputTextBox06_Label.Name = "InputTextBox06_Label"
        Me.InputTextBox06_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox06_Label.TabIndex = 6
        Me.InputTextBox06_Label.Text = "InputTextBox06"
        '
        'InputTextBox06
        '
        Me.InputTextBox06.Location = New System.Drawing.Point(136, 98)
        Me.InputTextBox06.Name = "InputTextBox06"
        Me.InputTextBox06.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox06.TabIndex = 7
        AddHandler Me.InputTextBox06.TextChanged, AddressOf Me.ReadUIntOneToTwentyC
        AddHandler Me.InputTextBox06.Leave, AddressOf Me.ApplyFaInput
        '
        'InfoLabel03
        '
        Me.InfoLabel03.Location = New System.Drawing.Point(6, 124)
        Me.InfoLabel03.Name = "InfoLabel03"
        Me.InfoLabel03.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel03.TabIndex = 8
        Me.InfoLabel03.Text = "InfoLabel03"
        '
        'InfoLabel04
        '
        Me.InfoLabel04.Location = New System.Drawing.Point(6, 150)
        Me.InfoLabel04.Name = "InfoLabel04"
        Me.InfoLabel04.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel04.TabIndex = 9
        Me.InfoLabel04.Text = "InfoLabel04"
        '
        'InfoLabel05
        '
        Me.InfoLabel05.Location = New System.Drawing.Point(306, 20)
        Me.InfoLabel05.Name = "InfoLabel05"
        Me.InfoLabel05.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel05.TabIndex = 10
        Me.InfoLabel05.Text = "InfoLabel05"
        '
        'InfoLabel06
        '
        Me.InfoLabel06.Location = New System.Drawing.Point(306, 46)
        Me.InfoLabel06.Name = "InfoLabel06"
        Me.InfoLabel06.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel06.TabIndex = 11
        Me.InfoLabel06.Text = "InfoLabel06"
        '
        'InfoLabel07
        '
        Me.InfoLabel07.Location = New System.Drawing.Point(306, 72)
        Me.InfoLabel07.Name = "InfoLabel07"
        Me.InfoLabel07.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel07.TabIndex = 12
        Me.InfoLabel07.Text = "InfoLabel07"
        '
        'InfoLabel08
        '
        Me.InfoLabel08.Location = New System.Drawing.Point(306, 98)
        Me.InfoLabel08.Name = "InfoLabel08"
        Me.InfoLabel08.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel08.TabIndex = 13
        Me.InfoLabel08.Text = "InfoLabel08"
        '
        'InfoLabel09
        '
        Me.InfoLabel09.Location = New System.Drawing.Point(306, 124)
        Me.InfoLabel09.Name = "InfoLabel09"
        Me.InfoLabel09.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel09.TabIndex = 14
        Me.InfoLabel09.Text = "InfoLabel09"
        '
        'InfoGroupBox02
        '
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox07_Label)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox07)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox08_Label)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox08)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox09_Label)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox09)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox10_Label)
        Me.InfoGroupBox02.Controls.Add(Me.InputTextBox10)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel10)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel11)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel12)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel13)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel14)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel15)
        Me.InfoGroupBox02.Controls.Add(Me.InfoLabel16)
        Me.InfoGroupBox02.Location = New System.Drawing.Point(6, 544)
        Me.InfoGroupBox02.Name = "InfoGroupBox02"
        Me.InfoGroupBox02.Size = New System.Drawing.Size(612, 184)
        Me.InfoGroupBox02.TabIndex = 78
        Me.InfoGroupBox02.Text = "InfoGroupBox02"
        '
        'InputTextBox07_Label
        '
        Me.InputTextBox07_Label.Location = New System.Drawing.Point(6, 23)
        Me.InputTextBox07_Label.Name = "InputTextBox07_Label"
        Me.InputTextBox07_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox07_Label.TabIndex = 0
        Me.InputTextBox07_Label.Text = "InputTextBox07"
        '
        'InputTextBox07
        '
        Me.InputTextBox07.Location = New System.Drawing.Point(136, 20)
        Me.InputTextBox07.Name = "InputTextBox07"
        Me.InputTextBox07.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox07.TabIndex = 1
        AddHandler Me.InputTextBox07.TextChanged, AddressOf Me.ReadUIntOneToTwentyB
        AddHandler Me.InputTextBox07.Leave, AddressOf Me.ApplyFeInput
        '
        'InputTextBox08_Label
        '
        Me.InputTextBox08_Label.Location = New System.Drawing.Point(6, 49)
        Me.InputTextBox08_Label.Name = "InputTextBox08_Label"
        Me.InputTextBox08_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox08_Label.TabIndex = 2
        Me.InputTextBox08_Label.Text = "InputTextBox08"
        '
        'InputTextBox08
        '
        Me.InputTextBox08.Location = New System.Drawing.Point(136, 46)
        Me.InputTextBox08.Name = "InputTextBox08"
        Me.InputTextBox08.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox08.TabIndex = 3
        AddHandler Me.InputTextBox08.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoHundredB
        AddHandler Me.InputTextBox08.Leave, AddressOf Me.ApplyFhInput
        '
        'InputTextBox09_Label
        '
        Me.InputTextBox09_Label.Location = New System.Drawing.Point(6, 75)
        Me.InputTextBox09_Label.Name = "InputTextBox09_Label"
        Me.InputTextBox09_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox09_Label.TabIndex = 4
        Me.InputTextBox09_Label.Text = "InputTextBox09"
        '
        'InputTextBox09
        '
        Me.InputTextBox09.Location = New System.Drawing.Point(136, 72)
        Me.InputTextBox09.Name = "InputTextBox09"
        Me.InputTextBox09.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox09.TabIndex = 5
        AddHandler Me.InputTextBox09.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoThousandB
        AddHandler Me.InputTextBox09.Leave, AddressOf Me.ApplyFfInput
        '
        'InputTextBox10_Label
        '
        Me.InputTextBox10_Label.Location = New System.Drawing.Point(6, 101)
        Me.InputTextBox10_Label.Name = "InputTextBox10_Label"
        Me.InputTextBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox10_Label.TabIndex = 6
        Me.InputTextBox10_Label.Text = "InputTextBox10"
        '
        'InputTextBox10
        '
        Me.InputTextBox10.Location = New System.Drawing.Point(136, 98)
        Me.InputTextBox10.Name = "InputTextBox10"
        Me.InputTextBox10.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox10.TabIndex = 7
        AddHandler Me.InputTextBox10.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundredB
        AddHandler Me.InputTextBox10.Leave, AddressOf Me.ApplyFgInput
        '
        'InfoLabel10
        '
        Me.InfoLabel10.Location = New System.Drawing.Point(6, 124)
        Me.InfoLabel10.Name = "InfoLabel10"
        Me.InfoLabel10.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel10.TabIndex = 8
        Me.InfoLabel10.Text = "InfoLabel10"
        '
        'InfoLabel11
        '
        Me.InfoLabel11.Location = New System.Drawing.Point(6, 150)
        Me.InfoLabel11.Name = "InfoLabel11"
        Me.InfoLabel11.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel11.TabIndex = 9
        Me.InfoLabel11.Text = "InfoLabel11"
        '
        'InfoLabel12
        '
        Me.InfoLabel12.Location = New System.Drawing.Point(306, 20)
        Me.InfoLabel12.Name = "InfoLabel12"
        Me.InfoLabel12.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel12.TabIndex = 10
        Me.InfoLabel12.Text = "InfoLabel12"
        '
        'InfoLabel13
        '
        Me.InfoLabel13.Location = New System.Drawing.Point(306, 46)
        Me.InfoLabel13.Name = "InfoLabel13"
        Me.InfoLabel13.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel13.TabIndex = 11
        Me.InfoLabel13.Text = "InfoLabel13"
        '
        'InfoLabel14
        '
        Me.InfoLabel14.Location = New System.Drawing.Point(306, 72)
        Me.InfoLabel14.Name = "InfoLabel14"
        Me.InfoLabel14.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel14.TabIndex = 12
        Me.InfoLabel14.Text = "InfoLabel14"
        '
        'InfoLabel15
        '
        Me.InfoLabel15.Location = New System.Drawing.Point(306, 98)
        Me.InfoLabel15.Name = "InfoLabel15"
        Me.InfoLabel15.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel15.TabIndex = 13
        Me.InfoLabel15.Text = "InfoLabel15"
        '
        'InfoLabel16
        '
        Me.InfoLabel16.Location = New System.Drawing.Point(306, 124)
        Me.InfoLabel16.Name = "InfoLabel16"
        Me.InfoLabel16.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel16.TabIndex = 14
        Me.InfoLabel16.Text = "InfoLabel16"
        '
        'ChoiceGroup
        '
        Me.ChoiceGroup.Controls.Add(Me.ChoiceBox01)
        Me.ChoiceGroup.Controls.Add(Me.ChoiceBox02)
        Me.ChoiceGroup.Controls.Add(Me.GetPanel1)
        Me.ChoiceGroup.Controls.Add(Me.GetPanel2)
        Me.ChoiceGroup.Location = New System.Drawing.Point(6, 736)
        Me.ChoiceGroup.Name = "ChoiceGroup"
        Me.ChoiceGroup.Size = New System.Drawing.Size(632, 436)
        Me.ChoiceGroup.TabIndex = 79
        Me.ChoiceGroup.Tag = ""
        Me.ChoiceGroup.Text = "ChoiceGroup"
        '
        'ChoiceBox01
        '
        Me.ChoiceBox01.Location = New System.Drawing.Point(6, 20)
        Me.ChoiceBox01.Name = "ChoiceBox01"
        Me.ChoiceBox01.Size = New System.Drawing.Size(280, 20)
        Me.ChoiceBox01.TabIndex = 0
        Me.ChoiceBox01.Text = "ChoiceBox01"
        Me.ChoiceBox01.UseVisualStyleBackColor = True
        AddHandler Me.ChoiceBox01.CheckedChanged, AddressOf Me.OnUzniceSkretanjeCCheckChanged
        '
        'ChoiceBox02
        '
        Me.ChoiceBox02.Location = New System.Drawing.Point(6, 46)
        Me.ChoiceBox02.Name = "ChoiceBox02"
        Me.ChoiceBox02.Size = New System.Drawing.Size(280, 20)
        Me.ChoiceBox02.TabIndex = 1
        Me.ChoiceBox02.Text = "ChoiceBox02"
        Me.ChoiceBox02.UseVisualStyleBackColor = True
        AddHandler Me.ChoiceBox02.CheckedChanged, AddressOf Me.OnUzniceSkretanjeCwCheckChanged
        '
        'GetPanel1
        '
        Me.GetPanel1.Controls.Add(Me.InputBox04_Label)
        Me.GetPanel1.Controls.Add(Me.InputBox04)
        Me.GetPanel1.Controls.Add(Me.InputBox05_Label)
        Me.GetPanel1.Controls.Add(Me.InputBox05)
        Me.GetPanel1.Controls.Add(Me.InputBox06_Label)
        Me.GetPanel1.Controls.Add(Me.InputBox06)
        Me.GetPanel1.Controls.Add(Me.InputBox07_Label)
        Me.GetPanel1.Controls.Add(Me.InputBox07)
        Me.GetPanel1.Controls.Add(Me.InfoLabel043)
        Me.GetPanel1.Controls.Add(Me.InfoLabel053)
        Me.GetPanel1.Controls.Add(Me.InfoLabel063)
        Me.GetPanel1.Controls.Add(Me.InfoLabel073)
        Me.GetPanel1.Controls.Add(Me.InfoLabel083)
        Me.GetPanel1.Controls.Add(Me.InfoLabel093)
        Me.GetPanel1.Controls.Add(Me.InfoLabel103)
        Me.GetPanel1.Location = New System.Drawing.Point(6, 80)
        Me.GetPanel1.Name = "GetPanel1"
        Me.GetPanel1.Size = New System.Drawing.Size(612, 170)
        Me.GetPanel1.TabIndex = 2
        Me.GetPanel1.Tag = ""
        '
        'InputBox04_Label
        '
        Me.InputBox04_Label.Location = New System.Drawing.Point(6, 9)
        Me.InputBox04_Label.Name = "InputBox04_Label"
        Me.InputBox04_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox04_Label.TabIndex = 0
        Me.InputBox04_Label.Text = "InputBox04"
        '
        'InputBox04
        '
        Me.InputBox04.Location = New System.Drawing.Point(136, 6)
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Size = New System.Drawing.Size(150, 20)
        Me.InputBox04.TabIndex = 1
        AddHandler Me.InputBox04.TextChanged, AddressOf Me.ReadUIntZeroToFive
        AddHandler Me.InputBox04.Leave, AddressOf Me.ApplyEsInput
        '
        'InputBox05_Label
        '
        Me.InputBox05_Label.Location = New System.Drawing.Point(6, 35)
        Me.InputBox05_Label.Name = "InputBox05_Label"
        Me.InputBox05_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox05_Label.TabIndex = 2
        Me.InputBox05_Label.Text = "InputBox05"
        '
        'InputBox05
        '
        Me.InputBox05.Location = New System.Drawing.Point(136, 32)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Size = New System.Drawing.Size(150, 20)
        Me.InputBox05.TabIndex = 3
        AddHandler Me.InputBox05.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoThousandD
        AddHandler Me.InputBox05.Leave, AddressOf Me.ApplyEtInput
        '
        'InputBox06_Label
        '
        Me.InputBox06_Label.Location = New System.Drawing.Point(6, 61)
        Me.InputBox06_Label.Name = "InputBox06_Label"
        Me.InputBox06_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox06_Label.TabIndex = 4
        Me.InputBox06_Label.Text = "InputBox06"
        '
        'InputBox06
        '
        Me.InputBox06.Location = New System.Drawing.Point(136, 58)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Size = New System.Drawing.Size(150, 20)
        Me.InputBox06.TabIndex = 5
        AddHandler Me.InputBox06.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundredD
        AddHandler Me.InputBox06.Leave, AddressOf Me.ApplyEuInput
        '
        'InputBox07_Label
        '
        Me.InputBox07_Label.Location = New System.Drawing.Point(6, 87)
        Me.InputBox07_Label.Name = "InputBox07_Label"
        Me.InputBox07_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox07_Label.TabIndex = 6
        Me.InputBox07_Label.Text = "InputBox07"
        '
        'InputBox07
        '
        Me.InputBox07.Location = New System.Drawing.Point(136, 84)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Size = New System.Drawing.Size(150, 20)
        Me.InputBox07.TabIndex = 7
        AddHandler Me.InputBox07.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoHundredD
        AddHandler Me.InputBox07.Leave, AddressOf Me.ApplyEvInput
        '
        'InfoLabel043
        '
        Me.InfoLabel043.Location = New System.Drawing.Point(6, 110)
        Me.InfoLabel043.Name = "InfoLabel043"
        Me.InfoLabel043.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel043.TabIndex = 8
        Me.InfoLabel043.Text = "InfoLabel043"
        '
        'InfoLabel053
        '
        Me.InfoLabel053.Location = New System.Drawing.Point(6, 136)
        Me.InfoLabel053.Name = "InfoLabel053"
        Me.InfoLabel053.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel053.TabIndex = 9
        Me.InfoLabel053.Text = "InfoLabel053"
        '
        'InfoLabel063
        '
        Me.InfoLabel063.Location = New System.Drawing.Point(306, 6)
        Me.InfoLabel063.Name = "InfoLabel063"
        Me.InfoLabel063.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel063.TabIndex = 10
        Me.InfoLabel063.Text = "InfoLabel063"
        '
        'InfoLabel073
        '
        Me.InfoLabel073.Location = New System.Drawing.Point(306, 32)
        Me.InfoLabel073.Name = "InfoLabel073"
        Me.InfoLabel073.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel073.TabIndex = 11
        Me.InfoLabel073.Text = "InfoLabel073"
        '
        'InfoLabel083
        '
        Me.InfoLabel083.Location = New System.Drawing.Point(306, 58)
        Me.InfoLabel083.Name = "InfoLabel083"
        Me.InfoLabel083.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel083.TabIndex = 12
        Me.InfoLabel083.Text = "InfoLabel083"
        '
        'InfoLabel093
        '
        Me.InfoLabel093.Location = New System.Drawing.Point(306, 84)
        Me.InfoLabel093.Name = "InfoLabel093"
        Me.InfoLabel093.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel093.TabIndex = 13
        Me.InfoLabel093.Text = "InfoLabel093"
        '
        'InfoLabel103
        '
        Me.InfoLabel103.Location = New System.Drawing.Point(306, 110)
        Me.InfoLabel103.Name = "InfoLabel103"
        Me.InfoLabel103.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel103.TabIndex = 14
        Me.InfoLabel103.Text = "InfoLabel103"
        '
        'GetPanel2
        '
        Me.GetPanel2.Controls.Add(Me.GetTextBox102_Label)
        Me.GetPanel2.Controls.Add(Me.GetTextBox102)
        Me.GetPanel2.Controls.Add(Me.GetTextBox112_Label)
        Me.GetPanel2.Controls.Add(Me.GetTextBox112)
        Me.GetPanel2.Controls.Add(Me.InputBox01_Label)
        Me.GetPanel2.Controls.Add(Me.InputBox01)
        Me.GetPanel2.Controls.Add(Me.InputBox022_Label)
        Me.GetPanel2.Controls.Add(Me.InputBox022)
        Me.GetPanel2.Controls.Add(Me.GetLabel362)
        Me.GetPanel2.Controls.Add(Me.GetLabel372)
        Me.GetPanel2.Controls.Add(Me.GetLabel382)
        Me.GetPanel2.Controls.Add(Me.GetLabel392)
        Me.GetPanel2.Controls.Add(Me.InfoLabel012)
        Me.GetPanel2.Controls.Add(Me.InfoLabel023)
        Me.GetPanel2.Controls.Add(Me.InfoLabel033)
        Me.GetPanel2.Location = New System.Drawing.Point(6, 258)
        Me.GetPanel2.Name = "GetPanel2"
        Me.GetPanel2.Size = New System.Drawing.Size(612, 170)
        Me.GetPanel2.TabIndex = 3
        Me.GetPanel2.Tag = ""
        '
        'GetTextBox102_Label
        '
        Me.GetTextBox102_Label.Location = New System.Drawing.Point(6, 9)
        Me.GetTextBox102_Label.Name = "GetTextBox102_Label"
        Me.GetTextBox102_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox102_Label.TabIndex = 0
        Me.GetTextBox102_Label.Text = "GetTextBox102"
        '
        'GetTextBox102
        '
        Me.GetTextBox102.Location = New System.Drawing.Point(136, 6)
        Me.GetTextBox102.Name = "GetTextBox102"
        Me.GetTextBox102.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox102.TabIndex = 1
        AddHandler Me.GetTextBox102.TextChanged, AddressOf Me.OnEwValueChanged
        AddHandler Me.GetTextBox102.Leave, AddressOf Me.ApplyEwInput
        '
        'GetTextBox112_Label
        '
        Me.GetTextBox112_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetTextBox112_Label.Name = "GetTextBox112_Label"
        Me.GetTextBox112_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox112_Label.TabIndex = 2
        Me.GetTextBox112_Label.Text = "GetTextBox112"
        '
        'GetTextBox112
        '
        Me.GetTextBox112.Location = New System.Drawing.Point(136, 32)
        Me.GetTextBox112.Name = "GetTextBox112"
        Me.GetTextBox112.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox112.TabIndex = 3
        AddHandler Me.GetTextBox112.TextChanged, AddressOf Me.OnExValueChanged
        AddHandler Me.GetTextBox112.Leave, AddressOf Me.ApplyExInput
        '
        'InputBox01_Label
        '
        Me.InputBox01_Label.Location = New System.Drawing.Point(6, 61)
        Me.InputBox01_Label.Name = "InputBox01_Label"
        Me.InputBox01_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox01_Label.TabIndex = 4
        Me.InputBox01_Label.Text = "InputBox01"
        '
        'InputBox01
        '
        Me.InputBox01.Location = New System.Drawing.Point(136, 58)
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Size = New System.Drawing.Size(150, 20)
        Me.InputBox01.TabIndex = 5
        AddHandler Me.InputBox01.TextChanged, AddressOf Me.OnEyValueChanged
        AddHandler Me.InputBox01.Leave, AddressOf Me.ApplyEyInput
        '
        'InputBox022_Label
        '
        Me.InputBox022_Label.Location = New System.Drawing.Point(6, 87)
        Me.InputBox022_Label.Name = "InputBox022_Label"
        Me.InputBox022_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox022_Label.TabIndex = 6
        Me.InputBox022_Label.Text = "InputBox022"
        '
        'InputBox022
        '
        Me.InputBox022.Location = New System.Drawing.Point(136, 84)
        Me.InputBox022.Name = "InputBox022"
        Me.InputBox022.Size = New System.Drawing.Size(150, 20)
        Me.InputBox022.TabIndex = 7
        AddHandler Me.InputBox022.TextChanged, AddressOf Me.OnEzValueChanged
        AddHandler Me.InputBox022.Leave, AddressOf Me.ApplyEzInput
        '
        'GetLabel362
        '
        Me.GetLabel362.Location = New System.Drawing.Point(6, 110)
        Me.GetLabel362.Name = "GetLabel362"
        Me.GetLabel362.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel362.TabIndex = 8
        Me.GetLabel362.Text = "GetLabel362"
        '
        'GetLabel372
        '
        Me.GetLabel372.Location = New System.Drawing.Point(6, 136)
        Me.GetLabel372.Name = "GetLabel372"
        Me.GetLabel372.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel372.TabIndex = 9
        Me.GetLabel372.Text = "GetLabel372"
        '
        'GetLabel382
        '
        Me.GetLabel382.Location = New System.Drawing.Point(306, 6)
        Me.GetLabel382.Name = "GetLabel382"
        Me.GetLabel382.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel382.TabIndex = 10
        Me.GetLabel382.Text = "GetLabel382"
        '
        'GetLabel392
        '
        Me.GetLabel392.Location = New System.Drawing.Point(306, 32)
        Me.GetLabel392.Name = "GetLabel392"
        Me.GetLabel392.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel392.TabIndex = 11
        Me.GetLabel392.Text = "GetLabel392"
        '
        'InfoLabel012
        '
        Me.InfoLabel012.Location = New System.Drawing.Point(306, 58)
        Me.InfoLabel012.Name = "InfoLabel012"
        Me.InfoLabel012.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel012.TabIndex = 12
        Me.InfoLabel012.Text = "InfoLabel012"
        '
        'InfoLabel023
        '
        Me.InfoLabel023.Location = New System.Drawing.Point(306, 84)
        Me.InfoLabel023.Name = "InfoLabel023"
        Me.InfoLabel023.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel023.TabIndex = 13
        Me.InfoLabel023.Text = "InfoLabel023"
        '
        'InfoLabel033
        '
        Me.InfoLabel033.Location = New System.Drawing.Point(306, 110)
        Me.InfoLabel033.Name = "InfoLabel033"
        Me.InfoLabel033.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel033.TabIndex = 14
        Me.InfoLabel033.Text = "InfoLabel033"
        '
        'GetImageBox10
        '
        Me.GetImageBox10.Location = New System.Drawing.Point(646, 736)
        Me.GetImageBox10.Name = "GetImageBox10"
        Me.GetImageBox10.Size = New System.Drawing.Size(200, 150)
        Me.GetImageBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GetImageBox10.TabIndex = 80
        Me.GetImageBox10.TabStop = False
        '
        'kompenzacija_GroupBox
        '
        Me.kompenzacija_GroupBox.Controls.Add(Me.OptionCheckBox02)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetCheckBox1)
        Me.kompenzacija_GroupBox.Controls.Add(Me.rkG_TextBox_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.rkG_TextBox)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InputTextBox02_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InputTextBox02)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox52_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox52)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox54_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox54)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox48_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox48)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InfoLabel01)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InfoLabel02)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel47)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel49)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel50)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel51)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel53)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel22)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel23)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetStatusLabel25)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InputTextBox11_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InputTextBox11)
        Me.kompenzacija_GroupBox.Controls.Add(Me.InfoLabel17)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox21_Label)
        Me.kompenzacija_GroupBox.Controls.Add(Me.GetInputBox21)
        Me.kompenzacija_GroupBox.Location = New System.Drawing.Point(6, 1180)
        Me.kompenzacija_GroupBox.Name = "kompenzacija_GroupBox"
        Me.kompenzacija_GroupBox.Size = New System.Drawing.Size(612, 288)
        Me.kompenzacija_GroupBox.TabIndex = 81
        Me.kompenzacija_GroupBox.Text = "kompenzacija"
        '
        'OptionCheckBox02
        '
        Me.OptionCheckBox02.Location = New System.Drawing.Point(6, 20)
        Me.OptionCheckBox02.Name = "OptionCheckBox02"
        Me.OptionCheckBox02.Size = New System.Drawing.Size(280, 20)
        Me.OptionCheckBox02.TabIndex = 0
        Me.OptionCheckBox02.Text = "OptionCheckBox02"
        Me.OptionCheckBox02.UseVisualStyleBackColor = True
        AddHandler Me.OptionCheckBox02.CheckedChanged, AddressOf Me.OnKompenzacijaCheckChanged
        '
        'GetCheckBox1
        '
        Me.GetCheckBox1.Location = New System.Drawing.Point(6, 46)
        Me.GetCheckBox1.Name = "GetCheckBox1"
        Me.GetCheckBox1.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox1.TabIndex = 1
        Me.GetCheckBox1.Text = "GetCheckBox1"
        Me.GetCheckBox1.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox1.CheckedChanged, AddressOf Me.OnCompensationCheckChanged
        '
        'rkG_TextBox_Label
        '
        Me.rkG_TextBox_Label.Location = New System.Drawing.Point(6, 75)
        Me.rkG_TextBox_Label.Name = "rkG_TextBox_Label"
        Me.rkG_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.rkG_TextBox_Label.TabIndex = 2
        Me.rkG_TextBox_Label.Text = "rkG"
        '
        'rkG_TextBox
        '
        Me.rkG_TextBox.Location = New System.Drawing.Point(136, 72)
        Me.rkG_TextBox.Name = "rkG_TextBox"
        Me.rkG_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.rkG_TextBox.TabIndex = 3
        '
        'InputTextBox02_Label
        '
        Me.InputTextBox02_Label.Location = New System.Drawing.Point(6, 101)
        Me.InputTextBox02_Label.Name = "InputTextBox02_Label"
        Me.InputTextBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox02_Label.TabIndex = 4
        Me.InputTextBox02_Label.Text = "InputTextBox02"
        '
        'InputTextBox02
        '
        Me.InputTextBox02.Location = New System.Drawing.Point(136, 98)
        Me.InputTextBox02.Name = "InputTextBox02"
        Me.InputTextBox02.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox02.TabIndex = 5
        AddHandler Me.InputTextBox02.TextChanged, AddressOf Me.ReadUIntOneToTwentyAlt
        AddHandler Me.InputTextBox02.Leave, AddressOf Me.ApplyFiInput
        '
        'GetInputBox52_Label
        '
        Me.GetInputBox52_Label.Location = New System.Drawing.Point(6, 127)
        Me.GetInputBox52_Label.Name = "GetInputBox52_Label"
        Me.GetInputBox52_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox52_Label.TabIndex = 6
        Me.GetInputBox52_Label.Text = "GetInputBox52"
        '
        'GetInputBox52
        '
        Me.GetInputBox52.Location = New System.Drawing.Point(136, 124)
        Me.GetInputBox52.Name = "GetInputBox52"
        Me.GetInputBox52.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox52.TabIndex = 7
        AddHandler Me.GetInputBox52.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoThousandAlt
        AddHandler Me.GetInputBox52.Leave, AddressOf Me.ApplyFjInput
        '
        'GetInputBox54_Label
        '
        Me.GetInputBox54_Label.Location = New System.Drawing.Point(6, 153)
        Me.GetInputBox54_Label.Name = "GetInputBox54_Label"
        Me.GetInputBox54_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox54_Label.TabIndex = 8
        Me.GetInputBox54_Label.Text = "GetInputBox54"
        '
        'GetInputBox54
        '
        Me.GetInputBox54.Location = New System.Drawing.Point(136, 150)
        Me.GetInputBox54.Name = "GetInputBox54"
        Me.GetInputBox54.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox54.TabIndex = 9
        AddHandler Me.GetInputBox54.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundred
        AddHandler Me.GetInputBox54.Leave, AddressOf Me.ApplyFkInput
        '
        'GetInputBox48_Label
        '
        Me.GetInputBox48_Label.Location = New System.Drawing.Point(6, 179)
        Me.GetInputBox48_Label.Name = "GetInputBox48_Label"
        Me.GetInputBox48_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox48_Label.TabIndex = 10
        Me.GetInputBox48_Label.Text = "GetInputBox48"
        '
        'GetInputBox48
        '
        Me.GetInputBox48.Location = New System.Drawing.Point(136, 176)
        Me.GetInputBox48.Name = "GetInputBox48"
        Me.GetInputBox48.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox48.TabIndex = 11
        AddHandler Me.GetInputBox48.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoHundred
        AddHandler Me.GetInputBox48.Leave, AddressOf Me.ApplyFlInput
        '
        'InfoLabel01
        '
        Me.InfoLabel01.Location = New System.Drawing.Point(6, 202)
        Me.InfoLabel01.Name = "InfoLabel01"
        Me.InfoLabel01.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel01.TabIndex = 12
        Me.InfoLabel01.Text = "InfoLabel01"
        '
        'InfoLabel02
        '
        Me.InfoLabel02.Location = New System.Drawing.Point(6, 228)
        Me.InfoLabel02.Name = "InfoLabel02"
        Me.InfoLabel02.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel02.TabIndex = 13
        Me.InfoLabel02.Text = "InfoLabel02"
        '
        'GetStatusLabel47
        '
        Me.GetStatusLabel47.Location = New System.Drawing.Point(6, 254)
        Me.GetStatusLabel47.Name = "GetStatusLabel47"
        Me.GetStatusLabel47.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel47.TabIndex = 14
        Me.GetStatusLabel47.Text = "GetStatusLabel47"
        '
        'GetStatusLabel49
        '
        Me.GetStatusLabel49.Location = New System.Drawing.Point(306, 20)
        Me.GetStatusLabel49.Name = "GetStatusLabel49"
        Me.GetStatusLabel49.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel49.TabIndex = 15
        Me.GetStatusLabel49.Text = "GetStatusLabel49"
        '
        'GetStatusLabel50
        '
        Me.GetStatusLabel50.Location = New System.Drawing.Point(306, 46)
        Me.GetStatusLabel50.Name = "GetStatusLabel50"
        Me.GetStatusLabel50.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel50.TabIndex = 16
        Me.GetStatusLabel50.Text = "GetStatusLabel50"
        '
        'GetStatusLabel51
        '
        Me.GetStatusLabel51.Location = New System.Drawing.Point(306, 72)
        Me.GetStatusLabel51.Name = "GetStatusLabel51"
        Me.GetStatusLabel51.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel51.TabIndex = 17
        Me.GetStatusLabel51.Text = "GetStatusLabel51"
        '
        'GetStatusLabel53
        '
        Me.GetStatusLabel53.Location = New System.Drawing.Point(306, 98)
        Me.GetStatusLabel53.Name = "GetStatusLabel53"
        Me.GetStatusLabel53.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel53.TabIndex = 18
        Me.GetStatusLabel53.Text = "GetStatusLabel53"
        '
        'GetStatusLabel22
        '
        Me.GetStatusLabel22.Location = New System.Drawing.Point(306, 124)
        Me.GetStatusLabel22.Name = "GetStatusLabel22"
        Me.GetStatusLabel22.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel22.TabIndex = 19
        Me.GetStatusLabel22.Text = "GetStatusLabel22"
        '
        'GetStatusLabel23
        '
        Me.GetStatusLabel23.Location = New System.Drawing.Point(306, 150)
        Me.GetStatusLabel23.Name = "GetStatusLabel23"
        Me.GetStatusLabel23.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel23.TabIndex = 20
        Me.GetStatusLabel23.Text = "GetStatusLabel23"
        '
        'GetStatusLabel25
        '
        Me.GetStatusLabel25.Location = New System.Drawing.Point(306, 176)
        Me.GetStatusLabel25.Name = "GetStatusLabel25"
        Me.GetStatusLabel25.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel25.TabIndex = 21
        Me.GetStatusLabel25.Text = "GetStatusLabel25"
        '
        'InputTextBox11_Label
        '
        Me.InputTextBox11_Label.Location = New System.Drawing.Point(306, 205)
        Me.InputTextBox11_Label.Name = "InputTextBox11_Label"
        Me.InputTextBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputTextBox11_Label.TabIndex = 22
        Me.InputTextBox11_Label.Text = "InputTextBox11"
        '
        'InputTextBox11
        '
        Me.InputTextBox11.Location = New System.Drawing.Point(436, 202)
        Me.InputTextBox11.Name = "InputTextBox11"
        Me.InputTextBox11.Size = New System.Drawing.Size(150, 20)
        Me.InputTextBox11.TabIndex = 23
        '
        'InfoLabel17
        '
        Me.InfoLabel17.Location = New System.Drawing.Point(306, 228)
        Me.InfoLabel17.Name = "InfoLabel17"
        Me.InfoLabel17.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel17.TabIndex = 24
        Me.InfoLabel17.Text = "InfoLabel17"
        '
        'GetInputBox21_Label
        '
        Me.GetInputBox21_Label.Location = New System.Drawing.Point(306, 257)
        Me.GetInputBox21_Label.Name = "GetInputBox21_Label"
        Me.GetInputBox21_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox21_Label.TabIndex = 25
        Me.GetInputBox21_Label.Text = "GetInputBox21"
        '
        'GetInputBox21
        '
        Me.GetInputBox21.Location = New System.Drawing.Point(436, 254)
        Me.GetInputBox21.Name = "GetInputBox21"
        Me.GetInputBox21.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox21.TabIndex = 26
        AddHandler Me.GetInputBox21.TextChanged, AddressOf Me.ReadDoubleHundredthToTwentyThousand
        AddHandler Me.GetInputBox21.Leave, AddressOf Me.ApplyLzValue
        '
        'FieldSeven_Label
        '
        Me.FieldSeven_Label.Location = New System.Drawing.Point(6, 9)
        Me.FieldSeven_Label.Name = "FieldSeven_Label"
        Me.FieldSeven_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldSeven_Label.TabIndex = 0
        Me.FieldSeven_Label.Text = "FieldSeven"
        '
        'FieldSeven
        '
        Me.FieldSeven.Location = New System.Drawing.Point(136, 6)
        Me.FieldSeven.Name = "FieldSeven"
        Me.FieldSeven.Size = New System.Drawing.Size(150, 20)
        Me.FieldSeven.TabIndex = 1
        AddHandler Me.FieldSeven.TextChanged, AddressOf Me.ReadDoubleHundredthToFive
        AddHandler Me.FieldSeven.Leave, AddressOf Me.ApplyGgValue
        '
        'GetInputBox28_Label
        '
        Me.GetInputBox28_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetInputBox28_Label.Name = "GetInputBox28_Label"
        Me.GetInputBox28_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox28_Label.TabIndex = 2
        Me.GetInputBox28_Label.Text = "GetInputBox28"
        '
        'GetInputBox28
        '
        Me.GetInputBox28.Location = New System.Drawing.Point(136, 32)
        Me.GetInputBox28.Name = "GetInputBox28"
        Me.GetInputBox28.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox28.TabIndex = 3
        AddHandler Me.GetInputBox28.TextChanged, AddressOf Me.ReadDoubleHundredthToFourThousand
        AddHandler Me.GetInputBox28.Leave, AddressOf Me.ApplyLtInput
        '
        'SetInputBox31_Label
        '
        Me.SetInputBox31_Label.Location = New System.Drawing.Point(6, 61)
        Me.SetInputBox31_Label.Name = "SetInputBox31_Label"
        Me.SetInputBox31_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetInputBox31_Label.TabIndex = 4
        Me.SetInputBox31_Label.Text = "SetInputBox31"
        '
        'SetInputBox31
        '
        Me.SetInputBox31.Location = New System.Drawing.Point(136, 58)
        Me.SetInputBox31.Name = "SetInputBox31"
        Me.SetInputBox31.Size = New System.Drawing.Size(150, 20)
        Me.SetInputBox31.TabIndex = 5
        '
        'GetInputBox33_Label
        '
        Me.GetInputBox33_Label.Location = New System.Drawing.Point(306, 9)
        Me.GetInputBox33_Label.Name = "GetInputBox33_Label"
        Me.GetInputBox33_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox33_Label.TabIndex = 6
        Me.GetInputBox33_Label.Text = "GetInputBox33"
        '
        'GetInputBox33
        '
        Me.GetInputBox33.Location = New System.Drawing.Point(436, 6)
        Me.GetInputBox33.Name = "GetInputBox33"
        Me.GetInputBox33.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox33.TabIndex = 7
        AddHandler Me.GetInputBox33.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoThousand
        AddHandler Me.GetInputBox33.Leave, AddressOf Me.ApplyLsInput
        '
        'GetInputBox38_Label
        '
        Me.GetInputBox38_Label.Location = New System.Drawing.Point(306, 35)
        Me.GetInputBox38_Label.Name = "GetInputBox38_Label"
        Me.GetInputBox38_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox38_Label.TabIndex = 8
        Me.GetInputBox38_Label.Text = "GetInputBox38"
        '
        'GetInputBox38
        '
        Me.GetInputBox38.Location = New System.Drawing.Point(436, 32)
        Me.GetInputBox38.Name = "GetInputBox38"
        Me.GetInputBox38.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox38.TabIndex = 9
        AddHandler Me.GetInputBox38.TextChanged, AddressOf Me.ReadDoubleHundredthToTenThousand
        AddHandler Me.GetInputBox38.Leave, AddressOf Me.ApplyLuValue
        '
        'GetInputBox43_Label
        '
        Me.GetInputBox43_Label.Location = New System.Drawing.Point(306, 61)
        Me.GetInputBox43_Label.Name = "GetInputBox43_Label"
        Me.GetInputBox43_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox43_Label.TabIndex = 10
        Me.GetInputBox43_Label.Text = "GetInputBox43"
        '
        'GetInputBox43
        '
        Me.GetInputBox43.Location = New System.Drawing.Point(436, 58)
        Me.GetInputBox43.Name = "GetInputBox43"
        Me.GetInputBox43.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox43.TabIndex = 11
        AddHandler Me.GetInputBox43.TextChanged, AddressOf Me.ReadDoubleHundredthToHundred
        AddHandler Me.GetInputBox43.Leave, AddressOf Me.ApplyLrValue
        '
        'GetComboBox41_Label
        '
        Me.GetComboBox41_Label.Location = New System.Drawing.Point(606, 9)
        Me.GetComboBox41_Label.Name = "GetComboBox41_Label"
        Me.GetComboBox41_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox41_Label.TabIndex = 12
        Me.GetComboBox41_Label.Text = "GetComboBox41"
        '
        'GetComboBox41
        '
        Me.GetComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox41.FormattingEnabled = True
        Me.GetComboBox41.Location = New System.Drawing.Point(736, 6)
        Me.GetComboBox41.Name = "GetComboBox41"
        Me.GetComboBox41.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox41.TabIndex = 13
        AddHandler Me.GetComboBox41.SelectedIndexChanged, AddressOf Me.ApplyCounterweightGripperType
        '
        'GetCheckBox39
        '
        Me.GetCheckBox39.Location = New System.Drawing.Point(606, 32)
        Me.GetCheckBox39.Name = "GetCheckBox39"
        Me.GetCheckBox39.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox39.TabIndex = 14
        Me.GetCheckBox39.Text = "GetCheckBox39"
        Me.GetCheckBox39.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox39.CheckedChanged, AddressOf Me.OnZahvatniCwtCheckChanged
        '
        'GetStatusLabel40
        '
        Me.GetStatusLabel40.Location = New System.Drawing.Point(606, 58)
        Me.GetStatusLabel40.Name = "GetStatusLabel40"
        Me.GetStatusLabel40.Size = New System.Drawing.Size(280, 20)
        Me.GetStatusLabel40.TabIndex = 15
        Me.GetStatusLabel40.Text = "GetStatusLabel40"
        '
        'ub_c_ispit_1_cyw_Ctrl_Label
        '
        Me.ub_c_ispit_1_cyw_Ctrl_Label.Location = New System.Drawing.Point(906, 9)
        Me.ub_c_ispit_1_cyw_Ctrl_Label.Name = "ub_c_ispit_1_cyw_Ctrl_Label"
        Me.ub_c_ispit_1_cyw_Ctrl_Label.Size = New System.Drawing.Size(128, 17)
        Me.ub_c_ispit_1_cyw_Ctrl_Label.TabIndex = 16
        Me.ub_c_ispit_1_cyw_Ctrl_Label.Text = "ub_c_ispit_1_cyw_Ctrl"
        '
        'ub_c_ispit_1_cyw_Ctrl
        '
        Me.ub_c_ispit_1_cyw_Ctrl.Location = New System.Drawing.Point(1036, 6)
        Me.ub_c_ispit_1_cyw_Ctrl.Name = "ub_c_ispit_1_cyw_Ctrl"
        Me.ub_c_ispit_1_cyw_Ctrl.Size = New System.Drawing.Size(150, 20)
        Me.ub_c_ispit_1_cyw_Ctrl.TabIndex = 17
        AddHandler Me.ub_c_ispit_1_cyw_Ctrl.TextChanged, AddressOf Me.OnNbCwValueChanged
        AddHandler Me.ub_c_ispit_1_cyw_Ctrl.Leave, AddressOf Me.ApplyGjInput
        '
        'GetComboBox01_Label
        '
        Me.GetComboBox01_Label.Location = New System.Drawing.Point(906, 35)
        Me.GetComboBox01_Label.Name = "GetComboBox01_Label"
        Me.GetComboBox01_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox01_Label.TabIndex = 18
        Me.GetComboBox01_Label.Text = "GetComboBox01"
        '
        'GetComboBox01
        '
        Me.GetComboBox01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox01.FormattingEnabled = True
        Me.GetComboBox01.Location = New System.Drawing.Point(1036, 32)
        Me.GetComboBox01.Name = "GetComboBox01"
        Me.GetComboBox01.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox01.TabIndex = 19
        '
        'EditBox15_Label
        '
        Me.EditBox15_Label.Location = New System.Drawing.Point(6, 9)
        Me.EditBox15_Label.Name = "EditBox15_Label"
        Me.EditBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox15_Label.TabIndex = 0
        Me.EditBox15_Label.Text = "EditBox15"
        '
        'EditBox15
        '
        Me.EditBox15.Location = New System.Drawing.Point(136, 6)
        Me.EditBox15.Name = "EditBox15"
        Me.EditBox15.Size = New System.Drawing.Size(150, 20)
        Me.EditBox15.TabIndex = 1
        AddHandler Me.EditBox15.TextChanged, AddressOf Me.ApplyRailCrValue01
        AddHandler Me.EditBox15.Leave, AddressOf Me.ApplyFyAge
        '
        'EditBox14_Label
        '
        Me.EditBox14_Label.Location = New System.Drawing.Point(6, 35)
        Me.EditBox14_Label.Name = "EditBox14_Label"
        Me.EditBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox14_Label.TabIndex = 2
        Me.EditBox14_Label.Text = "EditBox14"
        '
        'EditBox14
        '
        Me.EditBox14.Location = New System.Drawing.Point(136, 32)
        Me.EditBox14.Name = "EditBox14"
        Me.EditBox14.Size = New System.Drawing.Size(150, 20)
        Me.EditBox14.TabIndex = 3
        AddHandler Me.EditBox14.TextChanged, AddressOf Me.ApplyRailCrValue02
        AddHandler Me.EditBox14.Leave, AddressOf Me.ApplyFyAgf
        '
        'EditBox13_Label
        '
        Me.EditBox13_Label.Location = New System.Drawing.Point(6, 61)
        Me.EditBox13_Label.Name = "EditBox13_Label"
        Me.EditBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox13_Label.TabIndex = 4
        Me.EditBox13_Label.Text = "EditBox13"
        '
        'EditBox13
        '
        Me.EditBox13.Location = New System.Drawing.Point(136, 58)
        Me.EditBox13.Name = "EditBox13"
        Me.EditBox13.Size = New System.Drawing.Size(150, 20)
        Me.EditBox13.TabIndex = 5
        AddHandler Me.EditBox13.TextChanged, AddressOf Me.ApplyRailCrValue03
        AddHandler Me.EditBox13.Leave, AddressOf Me.ApplyFyAgg
        '
        'EditBox12_Label
        '
        Me.EditBox12_Label.Location = New System.Drawing.Point(6, 87)
        Me.EditBox12_Label.Name = "EditBox12_Label"
        Me.EditBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox12_Label.TabIndex = 6
        Me.EditBox12_Label.Text = "EditBox12"
        '
        'EditBox12
        '
        Me.EditBox12.Location = New System.Drawing.Point(136, 84)
        Me.EditBox12.Name = "EditBox12"
        Me.EditBox12.Size = New System.Drawing.Size(150, 20)
        Me.EditBox12.TabIndex = 7
        AddHandler Me.EditBox12.TextChanged, AddressOf Me.ApplyRailCrValue04
        AddHandler Me.EditBox12.Leave, AddressOf Me.ApplyFyAgh
        '
        'EditBox11_Label
        '
        Me.EditBox11_Label.Location = New System.Drawing.Point(6, 113)
        Me.EditBox11_Label.Name = "EditBox11_Label"
        Me.EditBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox11_Label.TabIndex = 8
        Me.EditBox11_Label.Text = "EditBox11"
        '
        'EditBox11
        '
        Me.EditBox11.Location = New System.Drawing.Point(136, 110)
        Me.EditBox11.Name = "EditBox11"
        Me.EditBox11.Size = New System.Drawing.Size(150, 20)
        Me.EditBox11.TabIndex = 9
        AddHandler Me.EditBox11.TextChanged, AddressOf Me.ApplyRailCrValue05
        AddHandler Me.EditBox11.Leave, AddressOf Me.ApplyFyAgi
        '
        'EditBox10_Label
        '
        Me.EditBox10_Label.Location = New System.Drawing.Point(6, 139)
        Me.EditBox10_Label.Name = "EditBox10_Label"
        Me.EditBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox10_Label.TabIndex = 10
        Me.EditBox10_Label.Text = "EditBox10"
        '
        'EditBox10
        '
        Me.EditBox10.Location = New System.Drawing.Point(136, 136)
        Me.EditBox10.Name = "EditBox10"
        Me.EditBox10.Size = New System.Drawing.Size(150, 20)
        Me.EditBox10.TabIndex = 11
        AddHandler Me.EditBox10.TextChanged, AddressOf Me.ApplyRailCrValue06
        AddHandler Me.EditBox10.Leave, AddressOf Me.ApplyFyAgj
        '
        'TextBox22_Label
        '
        Me.TextBox22_Label.Location = New System.Drawing.Point(6, 165)
        Me.TextBox22_Label.Name = "TextBox22_Label"
        Me.TextBox22_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox22_Label.TabIndex = 12
        Me.TextBox22_Label.Text = "TextBox22"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(136, 162)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(150, 20)
        Me.TextBox22.TabIndex = 13
        AddHandler Me.TextBox22.TextChanged, AddressOf Me.ApplyRailCrValue07
        AddHandler Me.TextBox22.Leave, AddressOf Me.ApplyFyAgk
        '
        'EditBox9_Label
        '
        Me.EditBox9_Label.Location = New System.Drawing.Point(6, 191)
        Me.EditBox9_Label.Name = "EditBox9_Label"
        Me.EditBox9_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox9_Label.TabIndex = 14
        Me.EditBox9_Label.Text = "EditBox9"
        '
        'EditBox9
        '
        Me.EditBox9.Location = New System.Drawing.Point(136, 188)
        Me.EditBox9.Name = "EditBox9"
        Me.EditBox9.Size = New System.Drawing.Size(150, 20)
        Me.EditBox9.TabIndex = 15
        AddHandler Me.EditBox9.TextChanged, AddressOf Me.ApplyRailCrValue08
        AddHandler Me.EditBox9.Leave, AddressOf Me.ApplyFyAgl
        '
        'EditBox8_Label
        '
        Me.EditBox8_Label.Location = New System.Drawing.Point(6, 217)
        Me.EditBox8_Label.Name = "EditBox8_Label"
        Me.EditBox8_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox8_Label.TabIndex = 16
        Me.EditBox8_Label.Text = "EditBox8"
        '
        'EditBox8
        '
        Me.EditBox8.Location = New System.Drawing.Point(136, 214)
        Me.EditBox8.Name = "EditBox8"
        Me.EditBox8.Size = New System.Drawing.Size(150, 20)
        Me.EditBox8.TabIndex = 17
        AddHandler Me.EditBox8.TextChanged, AddressOf Me.ApplyRailCrValue09
        AddHandler Me.EditBox8.Leave, AddressOf Me.ApplyFyAgm
        '
        'EditBox7_Label
        '
        Me.EditBox7_Label.Location = New System.Drawing.Point(6, 243)
        Me.EditBox7_Label.Name = "EditBox7_Label"
        Me.EditBox7_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox7_Label.TabIndex = 18
        Me.EditBox7_Label.Text = "EditBox7"
        '
        'EditBox7
        '
        Me.EditBox7.Location = New System.Drawing.Point(136, 240)
        Me.EditBox7.Name = "EditBox7"
        Me.EditBox7.Size = New System.Drawing.Size(150, 20)
        Me.EditBox7.TabIndex = 19
        AddHandler Me.EditBox7.TextChanged, AddressOf Me.ApplyRailCrValue10
        AddHandler Me.EditBox7.Leave, AddressOf Me.ApplyFyAgn
        '
        'EditBox6_Label
        '
        Me.EditBox6_Label.Location = New System.Drawing.Point(6, 269)
        Me.EditBox6_Label.Name = "EditBox6_Label"
        Me.EditBox6_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox6_Label.TabIndex = 20
        Me.EditBox6_Label.Text = "EditBox6"
        '
        'EditBox6
        '
        Me.EditBox6.Location = New System.Drawing.Point(136, 266)
        Me.EditBox6.Name = "EditBox6"
        Me.EditBox6.Size = New System.Drawing.Size(150, 20)
        Me.EditBox6.TabIndex = 21
        AddHandler Me.EditBox6.TextChanged, AddressOf Me.ApplyRailCrValue11
        AddHandler Me.EditBox6.Leave, AddressOf Me.ApplyFyAgo
        '
        'EditBox5_Label
        '
        Me.EditBox5_Label.Location = New System.Drawing.Point(6, 295)
        Me.EditBox5_Label.Name = "EditBox5_Label"
        Me.EditBox5_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox5_Label.TabIndex = 22
        Me.EditBox5_Label.Text = "EditBox5"
        '
        'EditBox5
        '
        Me.EditBox5.Location = New System.Drawing.Point(136, 292)
        Me.EditBox5.Name = "EditBox5"
        Me.EditBox5.Size = New System.Drawing.Size(150, 20)
        Me.EditBox5.TabIndex = 23
        AddHandler Me.EditBox5.TextChanged, AddressOf Me.ApplyRailCrValue12
        AddHandler Me.EditBox5.Leave, AddressOf Me.ApplyFyAgp
        '
        'EditBox4_Label
        '
        Me.EditBox4_Label.Location = New System.Drawing.Point(6, 321)
        Me.EditBox4_Label.Name = "EditBox4_Label"
        Me.EditBox4_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox4_Label.TabIndex = 24
        Me.EditBox4_Label.Text = "EditBox4"
        '
        'EditBox4
        '
        Me.EditBox4.Location = New System.Drawing.Point(136, 318)
        Me.EditBox4.Name = "EditBox4"
        Me.EditBox4.Size = New System.Drawing.Size(150, 20)
        Me.EditBox4.TabIndex = 25
        AddHandler Me.EditBox4.TextChanged, AddressOf Me.ApplyRailCrValue13
        AddHandler Me.EditBox4.Leave, AddressOf Me.ApplyFyAgq
        '
        'EditBox3_Label
        '
        Me.EditBox3_Label.Location = New System.Drawing.Point(6, 347)
        Me.EditBox3_Label.Name = "EditBox3_Label"
        Me.EditBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox3_Label.TabIndex = 26
        Me.EditBox3_Label.Text = "EditBox3"
        '
        'EditBox3
        '
        Me.EditBox3.Location = New System.Drawing.Point(136, 344)
        Me.EditBox3.Name = "EditBox3"
        Me.EditBox3.Size = New System.Drawing.Size(150, 20)
        Me.EditBox3.TabIndex = 27
        AddHandler Me.EditBox3.TextChanged, AddressOf Me.ApplyRailCrValue14
        AddHandler Me.EditBox3.Leave, AddressOf Me.ApplyFyAgr
        '
        'EditBox2_Label
        '
        Me.EditBox2_Label.Location = New System.Drawing.Point(6, 373)
        Me.EditBox2_Label.Name = "EditBox2_Label"
        Me.EditBox2_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox2_Label.TabIndex = 28
        Me.EditBox2_Label.Text = "EditBox2"
        '
        'EditBox2
        '
        Me.EditBox2.Location = New System.Drawing.Point(136, 370)
        Me.EditBox2.Name = "EditBox2"
        Me.EditBox2.Size = New System.Drawing.Size(150, 20)
        Me.EditBox2.TabIndex = 29
        AddHandler Me.EditBox2.TextChanged, AddressOf Me.ApplyRailCrValue15
        AddHandler Me.EditBox2.Leave, AddressOf Me.ApplyFyAgs
        '
        'EditBox1_Label
        '
        Me.EditBox1_Label.Location = New System.Drawing.Point(306, 9)
        Me.EditBox1_Label.Name = "EditBox1_Label"
        Me.EditBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.EditBox1_Label.TabIndex = 30
        Me.EditBox1_Label.Text = "EditBox1"
        '
        'EditBox1
        '
        Me.EditBox1.Location = New System.Drawing.Point(436, 6)
        Me.EditBox1.Name = "EditBox1"
        Me.EditBox1.Size = New System.Drawing.Size(150, 20)
        Me.EditBox1.TabIndex = 31
        AddHandler Me.EditBox1.TextChanged, AddressOf Me.ApplyRailCrValue16
        AddHandler Me.EditBox1.Leave, AddressOf Me.ApplyFyAgt
        '
        'TextBox20_Label
        '
        Me.TextBox20_Label.Location = New System.Drawing.Point(306, 35)
        Me.TextBox20_Label.Name = "TextBox20_Label"
        Me.TextBox20_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox20_Label.TabIndex = 32
        Me.TextBox20_Label.Text = "TextBox20"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(436, 32)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(150, 20)
        Me.TextBox20.TabIndex = 33
        AddHandler Me.TextBox20.TextChanged, AddressOf Me.ApplyRailCrValue17
        AddHandler Me.TextBox20.Leave, AddressOf Me.ApplyFyAgu
        '
        'TextBox19_Label
        '
        Me.TextBox19_Label.Location = New System.Drawing.Point(306, 61)
        Me.TextBox19_Label.Name = "TextBox19_Label"
        Me.TextBox19_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox19_Label.TabIndex = 34
        Me.TextBox19_Label.Text = "TextBox19"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(436, 58)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 20)
        Me.TextBox19.TabIndex = 35
        AddHandler Me.TextBox19.TextChanged, AddressOf Me.ApplyRailCrValue18
        AddHandler Me.TextBox19.Leave, AddressOf Me.ApplyFyAgv
        '
        'TextBox18_Label
        '
        Me.TextBox18_Label.Location = New System.Drawing.Point(306, 87)
        Me.TextBox18_Label.Name = "TextBox18_Label"
        Me.TextBox18_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox18_Label.TabIndex = 36
        Me.TextBox18_Label.Text = "TextBox18"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(436, 84)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(150, 20)
        Me.TextBox18.TabIndex = 37
        AddHandler Me.TextBox18.TextChanged, AddressOf Me.ApplyRailCrValue19
        AddHandler Me.TextBox18.Leave, AddressOf Me.ApplyFyAgw
        '
        'TextBox17_Label
        '
        Me.TextBox17_Label.Location = New System.Drawing.Point(306, 113)
        Me.TextBox17_Label.Name = "TextBox17_Label"
        Me.TextBox17_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox17_Label.TabIndex = 38
        Me.TextBox17_Label.Text = "TextBox17"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(436, 110)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 20)
        Me.TextBox17.TabIndex = 39
        AddHandler Me.TextBox17.TextChanged, AddressOf Me.ApplyRailCrValue20
        AddHandler Me.TextBox17.Leave, AddressOf Me.ApplyFyAgx
        '
        'TextBox16_Label
        '
        Me.TextBox16_Label.Location = New System.Drawing.Point(306, 139)
        Me.TextBox16_Label.Name = "TextBox16_Label"
        Me.TextBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox16_Label.TabIndex = 40
        Me.TextBox16_Label.Text = "TextBox16"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(436, 136)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 20)
        Me.TextBox16.TabIndex = 41
        AddHandler Me.TextBox16.TextChanged, AddressOf Me.ApplyRailCrValue21
        AddHandler Me.TextBox16.Leave, AddressOf Me.OnFyAgyChanged
        '
        'TextBox15_Label
        '
        Me.TextBox15_Label.Location = New System.Drawing.Point(306, 165)
        Me.TextBox15_Label.Name = "TextBox15_Label"
        Me.TextBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox15_Label.TabIndex = 42
        Me.TextBox15_Label.Text = "TextBox15"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(436, 162)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(150, 20)
        Me.TextBox15.TabIndex = 43
        AddHandler Me.TextBox15.TextChanged, AddressOf Me.ApplyAgzFyAndRefresh
        AddHandler Me.TextBox15.Leave, AddressOf Me.OnValueChangedAgzCr
        '
        'TextBox14_Label
        '
        Me.TextBox14_Label.Location = New System.Drawing.Point(306, 191)
        Me.TextBox14_Label.Name = "TextBox14_Label"
        Me.TextBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox14_Label.TabIndex = 44
        Me.TextBox14_Label.Text = "TextBox14"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(436, 188)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(150, 20)
        Me.TextBox14.TabIndex = 45
        AddHandler Me.TextBox14.TextChanged, AddressOf Me.ApplyRailCrValue22
        AddHandler Me.TextBox14.Leave, AddressOf Me.ApplyFyAha
        '
        'TextBox13_Label
        '
        Me.TextBox13_Label.Location = New System.Drawing.Point(306, 217)
        Me.TextBox13_Label.Name = "TextBox13_Label"
        Me.TextBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox13_Label.TabIndex = 46
        Me.TextBox13_Label.Text = "TextBox13"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(436, 214)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(150, 20)
        Me.TextBox13.TabIndex = 47
        AddHandler Me.TextBox13.TextChanged, AddressOf Me.ApplyRailCrValue23
        AddHandler Me.TextBox13.Leave, AddressOf Me.OnFyAhbChanged
        '
        'TextBox12_Label
        '
        Me.TextBox12_Label.Location = New System.Drawing.Point(306, 243)
        Me.TextBox12_Label.Name = "TextBox12_Label"
        Me.TextBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox12_Label.TabIndex = 48
        Me.TextBox12_Label.Text = "TextBox12"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(436, 240)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(150, 20)
        Me.TextBox12.TabIndex = 49
        AddHandler Me.TextBox12.TextChanged, AddressOf Me.ApplyAhcFyAndRefresh
        AddHandler Me.TextBox12.Leave, AddressOf Me.OnValueChangedVodilicaCr
        '
        'TextBox11_Label
        '
        Me.TextBox11_Label.Location = New System.Drawing.Point(306, 269)
        Me.TextBox11_Label.Name = "TextBox11_Label"
        Me.TextBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox11_Label.TabIndex = 50
        Me.TextBox11_Label.Text = "TextBox11"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(436, 266)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(150, 20)
        Me.TextBox11.TabIndex = 51
        AddHandler Me.TextBox11.TextChanged, AddressOf Me.ApplyAhdFyAndRefresh
        AddHandler Me.TextBox11.Leave, AddressOf Me.OnValueChangedIxxCr
        '
        'TextBox3_Label
        '
        Me.TextBox3_Label.Location = New System.Drawing.Point(306, 295)
        Me.TextBox3_Label.Name = "TextBox3_Label"
        Me.TextBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox3_Label.TabIndex = 52
        Me.TextBox3_Label.Text = "TextBox3"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(436, 292)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 53
        AddHandler Me.TextBox3.TextChanged, AddressOf Me.ApplyRailCrValue24
        AddHandler Me.TextBox3.Leave, AddressOf Me.OnFyAheChanged
        '
        'TextBox4_Label
        '
        Me.TextBox4_Label.Location = New System.Drawing.Point(306, 321)
        Me.TextBox4_Label.Name = "TextBox4_Label"
        Me.TextBox4_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox4_Label.TabIndex = 54
        Me.TextBox4_Label.Text = "TextBox4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(436, 318)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        Me.TextBox4.TabIndex = 55
        AddHandler Me.TextBox4.TextChanged, AddressOf Me.ApplyAhfFyAndRefresh
        AddHandler Me.TextBox4.Leave, AddressOf Me.OnValueChangedVodilicaCrF
        '
        'TextBox2_Label
        '
        Me.TextBox2_Label.Location = New System.Drawing.Point(306, 347)
        Me.TextBox2_Label.Name = "TextBox2_Label"
        Me.TextBox2_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox2_Label.TabIndex = 56
        Me.TextBox2_Label.Text = "TextBox2"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(436, 344)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 57
        AddHandler Me.TextBox2.TextChanged, AddressOf Me.ApplyAhgFyAndRefresh
        AddHandler Me.TextBox2.Leave, AddressOf Me.OnValueChangedIyyCr
        '
        'TextBox9_Label
        '
        Me.TextBox9_Label.Location = New System.Drawing.Point(306, 373)
        Me.TextBox9_Label.Name = "TextBox9_Label"
        Me.TextBox9_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox9_Label.TabIndex = 58
        Me.TextBox9_Label.Text = "TextBox9"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(436, 370)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(150, 20)
        Me.TextBox9.TabIndex = 59
        AddHandler Me.TextBox9.TextChanged, AddressOf Me.ApplyAhhFyAndRefresh
        AddHandler Me.TextBox9.Leave, AddressOf Me.OnValueChangedRmCr
        '
        'TextBox10_Label
        '
        Me.TextBox10_Label.Location = New System.Drawing.Point(606, 9)
        Me.TextBox10_Label.Name = "TextBox10_Label"
        Me.TextBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox10_Label.TabIndex = 60
        Me.TextBox10_Label.Text = "TextBox10"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(736, 6)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(150, 20)
        Me.TextBox10.TabIndex = 61
        AddHandler Me.TextBox10.TextChanged, AddressOf Me.ApplyAhiFyAndRefresh
        AddHandler Me.TextBox10.Leave, AddressOf Me.OnValueChangedA5Cr
        '
        'TextBox8_Label
        '
        Me.TextBox8_Label.Location = New System.Drawing.Point(606, 35)
        Me.TextBox8_Label.Name = "TextBox8_Label"
        Me.TextBox8_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox8_Label.TabIndex = 62
        Me.TextBox8_Label.Text = "TextBox8"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(736, 32)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(150, 20)
        Me.TextBox8.TabIndex = 63
        AddHandler Me.TextBox8.TextChanged, AddressOf Me.ApplyAhjFyAndRefresh
        AddHandler Me.TextBox8.Leave, AddressOf Me.OnValueChangedAjCr
        '
        'GetDataTextBox15_Label
        '
        Me.GetDataTextBox15_Label.Location = New System.Drawing.Point(606, 61)
        Me.GetDataTextBox15_Label.Name = "GetDataTextBox15_Label"
        Me.GetDataTextBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataTextBox15_Label.TabIndex = 64
        Me.GetDataTextBox15_Label.Text = "GetDataTextBox15"
        '
        'GetDataTextBox15
        '
        Me.GetDataTextBox15.Location = New System.Drawing.Point(736, 58)
        Me.GetDataTextBox15.Name = "GetDataTextBox15"
        Me.GetDataTextBox15.Size = New System.Drawing.Size(150, 20)
        Me.GetDataTextBox15.TabIndex = 65
        AddHandler Me.GetDataTextBox15.TextChanged, AddressOf Me.ReadNonNegativeDoubleWithText
        AddHandler Me.GetDataTextBox15.Leave, AddressOf Me.ApplyFrValue
        '
        'SetDataTextBox16_Label
        '
        Me.SetDataTextBox16_Label.Location = New System.Drawing.Point(606, 87)
        Me.SetDataTextBox16_Label.Name = "SetDataTextBox16_Label"
        Me.SetDataTextBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetDataTextBox16_Label.TabIndex = 66
        Me.SetDataTextBox16_Label.Text = "SetDataTextBox16"
        '
        'SetDataTextBox16
        '
        Me.SetDataTextBox16.Location = New System.Drawing.Point(736, 84)
        Me.SetDataTextBox16.Name = "SetDataTextBox16"
        Me.SetDataTextBox16.Size = New System.Drawing.Size(150, 20)
        Me.SetDataTextBox16.TabIndex = 67
        '
        'FieldTen_Label
        '
        Me.FieldTen_Label.Location = New System.Drawing.Point(606, 113)
        Me.FieldTen_Label.Name = "FieldTen_Label"
        Me.FieldTen_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldTen_Label.TabIndex = 68
        Me.FieldTen_Label.Text = "FieldTen"
        '
        'FieldTen
        '
        Me.FieldTen.Location = New System.Drawing.Point(736, 110)
        Me.FieldTen.Name = "FieldTen"
        Me.FieldTen.Size = New System.Drawing.Size(150, 20)
        Me.FieldTen.TabIndex = 69
        '
        'FieldEleven_Label
        '
        Me.FieldEleven_Label.Location = New System.Drawing.Point(606, 139)
        Me.FieldEleven_Label.Name = "FieldEleven_Label"
        Me.FieldEleven_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldEleven_Label.TabIndex = 70
        Me.FieldEleven_Label.Text = "FieldEleven"
        '
        'FieldEleven
        '
        Me.FieldEleven.Location = New System.Drawing.Point(736, 136)
        Me.FieldEleven.Name = "FieldEleven"
        Me.FieldEleven.Size = New System.Drawing.Size(150, 20)
        Me.FieldEleven.TabIndex = 71
        '
        'TextBox1_Label
        '
        Me.TextBox1_Label.Location = New System.Drawing.Point(606, 165)
        Me.TextBox1_Label.Name = "TextBox1_Label"
        Me.TextBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox1_Label.TabIndex = 72
        Me.TextBox1_Label.Text = "TextBox1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(736, 162)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.TabIndex = 73
        '
        'TextBox6_Label
        '
        Me.TextBox6_Label.Location = New System.Drawing.Point(606, 191)
        Me.TextBox6_Label.Name = "TextBox6_Label"
        Me.TextBox6_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox6_Label.TabIndex = 74
        Me.TextBox6_Label.Text = "TextBox6"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(736, 188)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 20)
        Me.TextBox6.TabIndex = 75
        '
        'TextBox7_Label
        '
        Me.TextBox7_Label.Location = New System.Drawing.Point(606, 217)
        Me.TextBox7_Label.Name = "TextBox7_Label"
        Me.TextBox7_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox7_Label.TabIndex = 76
        Me.TextBox7_Label.Text = "TextBox7"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(736, 214)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(150, 20)
        Me.TextBox7.TabIndex = 77
        AddHandler Me.TextBox7.TextChanged, AddressOf Me.ApplyMpFromControl
        AddHandler Me.TextBox7.Leave, AddressOf Me.OnSigmaPerm1Cr
        '
        'FieldFour_Label
        '
        Me.FieldFour_Label.Location = New System.Drawing.Point(606, 243)
        Me.FieldFour_Label.Name = "FieldFour_Label"
        Me.FieldFour_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldFour_Label.TabIndex = 78
        Me.FieldFour_Label.Text = "FieldFour"
        '
        'FieldFour
        '
        Me.FieldFour.Location = New System.Drawing.Point(736, 240)
        Me.FieldFour.Name = "FieldFour"
        Me.FieldFour.Size = New System.Drawing.Size(150, 20)
        Me.FieldFour.TabIndex = 79
        AddHandler Me.FieldFour.TextChanged, AddressOf Me.ApplyFtFromControl
        AddHandler Me.FieldFour.Leave, AddressOf Me.ApplyFtValue
        '
        'FieldOne_Label
        '
        Me.FieldOne_Label.Location = New System.Drawing.Point(606, 269)
        Me.FieldOne_Label.Name = "FieldOne_Label"
        Me.FieldOne_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldOne_Label.TabIndex = 80
        Me.FieldOne_Label.Text = "FieldOne"
        '
        'FieldOne
        '
        Me.FieldOne.Location = New System.Drawing.Point(736, 266)
        Me.FieldOne.Name = "FieldOne"
        Me.FieldOne.Size = New System.Drawing.Size(150, 20)
        Me.FieldOne.TabIndex = 81
        AddHandler Me.FieldOne.TextChanged, AddressOf Me.ReadPercentZeroToTwentyAlt
        AddHandler Me.FieldOne.Leave, AddressOf Me.ApplyUkPercentInput
        '
        'FieldTwo_Label
        '
        Me.FieldTwo_Label.Location = New System.Drawing.Point(606, 295)
        Me.FieldTwo_Label.Name = "FieldTwo_Label"
        Me.FieldTwo_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldTwo_Label.TabIndex = 82
        Me.FieldTwo_Label.Text = "FieldTwo"
        '
        'FieldTwo
        '
        Me.FieldTwo.Location = New System.Drawing.Point(736, 292)
        Me.FieldTwo.Name = "FieldTwo"
        Me.FieldTwo.Size = New System.Drawing.Size(150, 20)
        Me.FieldTwo.TabIndex = 83
        AddHandler Me.FieldTwo.TextChanged, AddressOf Me.ApplyFwFromControl
        AddHandler Me.FieldTwo.Leave, AddressOf Me.ApplyFwValue
        '
        'FieldThree_Label
        '
        Me.FieldThree_Label.Location = New System.Drawing.Point(606, 321)
        Me.FieldThree_Label.Name = "FieldThree_Label"
        Me.FieldThree_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldThree_Label.TabIndex = 84
        Me.FieldThree_Label.Text = "FieldThree"
        '
        'FieldThree
        '
        Me.FieldThree.Location = New System.Drawing.Point(736, 318)
        Me.FieldThree.Name = "FieldThree"
        Me.FieldThree.Size = New System.Drawing.Size(150, 20)
        Me.FieldThree.TabIndex = 85
        AddHandler Me.FieldThree.TextChanged, AddressOf Me.ReadUIntOneToMillionFirst
        AddHandler Me.FieldThree.Leave, AddressOf Me.ApplyFxValue
        '
        'SetTextBox17_Label
        '
        Me.SetTextBox17_Label.Location = New System.Drawing.Point(606, 347)
        Me.SetTextBox17_Label.Name = "SetTextBox17_Label"
        Me.SetTextBox17_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetTextBox17_Label.TabIndex = 86
        Me.SetTextBox17_Label.Text = "SetTextBox17"
        '
        'SetTextBox17
        '
        Me.SetTextBox17.Location = New System.Drawing.Point(736, 344)
        Me.SetTextBox17.Name = "SetTextBox17"
        Me.SetTextBox17.Size = New System.Drawing.Size(150, 20)
        Me.SetTextBox17.TabIndex = 87
        '
        'GetEditBox16_Label
        '
        Me.GetEditBox16_Label.Location = New System.Drawing.Point(606, 373)
        Me.GetEditBox16_Label.Name = "GetEditBox16_Label"
        Me.GetEditBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetEditBox16_Label.TabIndex = 88
        Me.GetEditBox16_Label.Text = "GetEditBox16"
        '
        'GetEditBox16
        '
        Me.GetEditBox16.Location = New System.Drawing.Point(736, 370)
        Me.GetEditBox16.Name = "GetEditBox16"
        Me.GetEditBox16.Size = New System.Drawing.Size(150, 20)
        Me.GetEditBox16.TabIndex = 89
        '
        'GetEditBox17_Label
        '
        Me.GetEditBox17_Label.Location = New System.Drawing.Point(906, 9)
        Me.GetEditBox17_Label.Name = "GetEditBox17_Label"
        Me.GetEditBox17_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetEditBox17_Label.TabIndex = 90
        Me.GetEditBox17_Label.Text = "GetEditBox17"
        '
        'GetEditBox17
        '
        Me.GetEditBox17.Location = New System.Drawing.Point(1036, 6)
        Me.GetEditBox17.Name = "GetEditBox17"
        Me.GetEditBox17.Size = New System.Drawing.Size(150, 20)
        Me.GetEditBox17.TabIndex = 91
        '
        'GetEditBox18_Label
        '
        Me.GetEditBox18_Label.Location = New System.Drawing.Point(906, 35)
        Me.GetEditBox18_Label.Name = "GetEditBox18_Label"
        Me.GetEditBox18_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetEditBox18_Label.TabIndex = 92
        Me.GetEditBox18_Label.Text = "GetEditBox18"
        '
        'GetEditBox18
        '
        Me.GetEditBox18.Location = New System.Drawing.Point(1036, 32)
        Me.GetEditBox18.Name = "GetEditBox18"
        Me.GetEditBox18.Size = New System.Drawing.Size(150, 20)
        Me.GetEditBox18.TabIndex = 93
        '
        'SelectorTwo_Label
        '
        Me.SelectorTwo_Label.Location = New System.Drawing.Point(906, 61)
        Me.SelectorTwo_Label.Name = "SelectorTwo_Label"
        Me.SelectorTwo_Label.Size = New System.Drawing.Size(128, 17)
        Me.SelectorTwo_Label.TabIndex = 94
        Me.SelectorTwo_Label.Text = "SelectorTwo"
        '
        'SelectorTwo
        '
        Me.SelectorTwo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectorTwo.FormattingEnabled = True
        Me.SelectorTwo.Location = New System.Drawing.Point(1036, 58)
        Me.SelectorTwo.Name = "SelectorTwo"
        Me.SelectorTwo.Size = New System.Drawing.Size(150, 21)
        Me.SelectorTwo.TabIndex = 95
        AddHandler Me.SelectorTwo.SelectedIndexChanged, AddressOf Me.ApplyRailTypeCr
        '
        'SelectorOne_Label
        '
        Me.SelectorOne_Label.Location = New System.Drawing.Point(906, 87)
        Me.SelectorOne_Label.Name = "SelectorOne_Label"
        Me.SelectorOne_Label.Size = New System.Drawing.Size(128, 17)
        Me.SelectorOne_Label.TabIndex = 96
        Me.SelectorOne_Label.Text = "SelectorOne"
        '
        'SelectorOne
        '
        Me.SelectorOne.FormattingEnabled = True
        Me.SelectorOne.Location = New System.Drawing.Point(1036, 84)
        Me.SelectorOne.Name = "SelectorOne"
        Me.SelectorOne.Size = New System.Drawing.Size(150, 21)
        Me.SelectorOne.TabIndex = 97
        AddHandler Me.SelectorOne.SelectedIndexChanged, AddressOf Me.ApplyGuideTypeCr
        AddHandler Me.SelectorOne.TextChanged, AddressOf Me.CopyTextToComboBoxA
        '
        'OptionTwo
        '
        Me.OptionTwo.Checked = True
        Me.OptionTwo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionTwo.Location = New System.Drawing.Point(906, 110)
        Me.OptionTwo.Name = "OptionTwo"
        Me.OptionTwo.Size = New System.Drawing.Size(280, 20)
        Me.OptionTwo.TabIndex = 98
        Me.OptionTwo.Text = "OptionTwo"
        Me.OptionTwo.UseVisualStyleBackColor = True
        AddHandler Me.OptionTwo.CheckedChanged, AddressOf Me.OnKordefCrCheckChanged
        '
        'EnableOption
        '
        Me.EnableOption.Location = New System.Drawing.Point(906, 136)
        Me.EnableOption.Name = "EnableOption"
        Me.EnableOption.Size = New System.Drawing.Size(280, 20)
        Me.EnableOption.TabIndex = 99
        Me.EnableOption.Text = "EnableOption"
        Me.EnableOption.UseVisualStyleBackColor = True
        AddHandler Me.EnableOption.CheckedChanged, AddressOf Me.OnFRcCheckChanged
        '
        'txt_sigmaPerm1e_Cr_Label
        '
        Me.txt_sigmaPerm1e_Cr_Label.Location = New System.Drawing.Point(906, 165)
        Me.txt_sigmaPerm1e_Cr_Label.Name = "txt_sigmaPerm1e_Cr_Label"
        Me.txt_sigmaPerm1e_Cr_Label.Size = New System.Drawing.Size(128, 17)
        Me.txt_sigmaPerm1e_Cr_Label.TabIndex = 100
        Me.txt_sigmaPerm1e_Cr_Label.Text = "txt_sigmaPerm1e_Cr"
        '
        'txt_sigmaPerm1e_Cr
        '
        Me.txt_sigmaPerm1e_Cr.Location = New System.Drawing.Point(1036, 162)
        Me.txt_sigmaPerm1e_Cr.Name = "txt_sigmaPerm1e_Cr"
        Me.txt_sigmaPerm1e_Cr.Size = New System.Drawing.Size(150, 20)
        Me.txt_sigmaPerm1e_Cr.TabIndex = 101
        AddHandler Me.txt_sigmaPerm1e_Cr.TextChanged, AddressOf Me.ApplyMqFromControl
        AddHandler Me.txt_sigmaPerm1e_Cr.Leave, AddressOf Me.OnSigmaPerm1eCr
        '
        '__n038459fddaedadd99403c798_Label
        '
        Me.__n038459fddaedadd99403c798_Label.Location = New System.Drawing.Point(906, 191)
        Me.__n038459fddaedadd99403c798_Label.Name = "__n038459fddaedadd99403c798_Label"
        Me.__n038459fddaedadd99403c798_Label.Size = New System.Drawing.Size(128, 17)
        Me.__n038459fddaedadd99403c798_Label.TabIndex = 102
        Me.__n038459fddaedadd99403c798_Label.Text = "__n038459fddaedadd99403c798"
        '
        '__n038459fddaedadd99403c798
        '
        Me.__n038459fddaedadd99403c798.Location = New System.Drawing.Point(1036, 188)
        Me.__n038459fddaedadd99403c798.Name = "__n038459fddaedadd99403c798"
        Me.__n038459fddaedadd99403c798.Size = New System.Drawing.Size(150, 20)
        Me.__n038459fddaedadd99403c798.TabIndex = 103
        '
        'GetDataComboBox01_Label
        '
        Me.GetDataComboBox01_Label.Location = New System.Drawing.Point(906, 217)
        Me.GetDataComboBox01_Label.Name = "GetDataComboBox01_Label"
        Me.GetDataComboBox01_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataComboBox01_Label.TabIndex = 104
        Me.GetDataComboBox01_Label.Text = "GetDataComboBox01"
        '
        'GetDataComboBox01
        '
        Me.GetDataComboBox01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetDataComboBox01.FormattingEnabled = True
        Me.GetDataComboBox01.Location = New System.Drawing.Point(1036, 214)
        Me.GetDataComboBox01.Name = "GetDataComboBox01"
        Me.GetDataComboBox01.Size = New System.Drawing.Size(150, 21)
        Me.GetDataComboBox01.TabIndex = 105
        '
        'imin_cr_Label
        '
        Me.imin_cr_Label.Location = New System.Drawing.Point(906, 243)
        Me.imin_cr_Label.Name = "imin_cr_Label"
        Me.imin_cr_Label.Size = New System.Drawing.Size(128, 17)
        Me.imin_cr_Label.TabIndex = 106
        Me.imin_cr_Label.Text = "imin_cr"
        '
        'imin_cr_TextBox
        '
        Me.imin_cr_TextBox.Location = New System.Drawing.Point(1036, 240)
        Me.imin_cr_TextBox.Name = "imin_cr_TextBox"
        Me.imin_cr_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.imin_cr_TextBox.TabIndex = 107
        AddHandler Me.imin_cr_TextBox.TextChanged, AddressOf Me.OnIminChanged
        '
        'lambda_cr_Label
        '
        Me.lambda_cr_Label.Location = New System.Drawing.Point(906, 269)
        Me.lambda_cr_Label.Name = "lambda_cr_Label"
        Me.lambda_cr_Label.Size = New System.Drawing.Size(128, 17)
        Me.lambda_cr_Label.TabIndex = 108
        Me.lambda_cr_Label.Text = "lambda_cr"
        '
        'lambda_cr_TextBox
        '
        Me.lambda_cr_TextBox.Location = New System.Drawing.Point(1036, 266)
        Me.lambda_cr_TextBox.Name = "lambda_cr_TextBox"
        Me.lambda_cr_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.lambda_cr_TextBox.TabIndex = 109
        AddHandler Me.lambda_cr_TextBox.TextChanged, AddressOf Me.OnLambdaChanged
        '
        'omegaR_cr_label
        '
        Me.omegaR_cr_label.Location = New System.Drawing.Point(906, 295)
        Me.omegaR_cr_label.Name = "omegaR_cr_label"
        Me.omegaR_cr_label.Size = New System.Drawing.Size(128, 17)
        Me.omegaR_cr_label.TabIndex = 110
        Me.omegaR_cr_label.Text = "omegaR_cr"
        '
        'omegaR_cr_TextBox
        '
        Me.omegaR_cr_TextBox.Location = New System.Drawing.Point(1036, 292)
        Me.omegaR_cr_TextBox.Name = "omegaR_cr_TextBox"
        Me.omegaR_cr_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.omegaR_cr_TextBox.TabIndex = 111
        AddHandler Me.omegaR_cr_TextBox.TextChanged, AddressOf Me.OnOmegaRChanged
        '
        'tocz_cr
        '
        Me.tocz_cr.Location = New System.Drawing.Point(6, 404)
        Me.tocz_cr.Name = "tocz_cr"
        Me.tocz_cr.Size = New System.Drawing.Size(200, 150)
        Me.tocz_cr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tocz_cr.TabIndex = 112
        Me.tocz_cr.TabStop = False
        '
        'PicturePrimary
        '
        Me.PicturePrimary.Location = New System.Drawing.Point(214, 404)
        Me.PicturePrimary.Name = "PicturePrimary"
        Me.PicturePrimary.Size = New System.Drawing.Size(200, 150)
        Me.PicturePrimary.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicturePrimary.TabIndex = 113
        Me.PicturePrimary.TabStop = False
        '
        'GetDataTextBox14_Label
        '
        Me.GetDataTextBox14_Label.Location = New System.Drawing.Point(6, 9)
        Me.GetDataTextBox14_Label.Name = "GetDataTextBox14_Label"
        Me.GetDataTextBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataTextBox14_Label.TabIndex = 0
        Me.GetDataTextBox14_Label.Text = "GetDataTextBox14"
        '
        'GetDataTextBox14
        '
        Me.GetDataTextBox14.Location = New System.Drawing.Point(136, 6)
        Me.GetDataTextBox14.Name = "GetDataTextBox14"
        Me.GetDataTextBox14.Size = New System.Drawing.Size(150, 20)
        Me.GetDataTextBox14.TabIndex = 1
        AddHandler Me.GetDataTextBox14.TextChanged, AddressOf Me.ApplyRailCwrValue01
        AddHandler Me.GetDataTextBox14.Leave, AddressOf Me.ApplyGhAge
        '
        'GetDataTextBox13_Label
        '
        Me.GetDataTextBox13_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetDataTextBox13_Label.Name = "GetDataTextBox13_Label"
        Me.GetDataTextBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataTextBox13_Label.TabIndex = 2
        Me.GetDataTextBox13_Label.Text = "GetDataTextBox13"
        '
        'GetDataTextBox13
        '
        Me.GetDataTextBox13.Location = New System.Drawing.Point(136, 32)
        Me.GetDataTextBox13.Name = "GetDataTextBox13"
        Me.GetDataTextBox13.Size = New System.Drawing.Size(150, 20)
        Me.GetDataTextBox13.TabIndex = 3
        AddHandler Me.GetDataTextBox13.TextChanged, AddressOf Me.ApplyRailCwrValue02
        AddHandler Me.GetDataTextBox13.Leave, AddressOf Me.ApplyGhAgf
        '
        'SetDataTextBox12_Label
        '
        Me.SetDataTextBox12_Label.Location = New System.Drawing.Point(6, 61)
        Me.SetDataTextBox12_Label.Name = "SetDataTextBox12_Label"
        Me.SetDataTextBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetDataTextBox12_Label.TabIndex = 4
        Me.SetDataTextBox12_Label.Text = "SetDataTextBox12"
        '
        'SetDataTextBox12
        '
        Me.SetDataTextBox12.Location = New System.Drawing.Point(136, 58)
        Me.SetDataTextBox12.Name = "SetDataTextBox12"
        Me.SetDataTextBox12.Size = New System.Drawing.Size(150, 20)
        Me.SetDataTextBox12.TabIndex = 5
        AddHandler Me.SetDataTextBox12.TextChanged, AddressOf Me.ApplyRailCwrValue03
        AddHandler Me.SetDataTextBox12.Leave, AddressOf Me.ApplyGhAgg
        '
        'GetDataTextBox11_Label
        '
        Me.GetDataTextBox11_Label.Location = New System.Drawing.Point(6, 87)
        Me.GetDataTextBox11_Label.Name = "GetDataTextBox11_Label"
        Me.GetDataTextBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataTextBox11_Label.TabIndex = 6
        Me.GetDataTextBox11_Label.Text = "GetDataTextBox11"
        '
        'GetDataTextBox11
        '
        Me.GetDataTextBox11.Location = New System.Drawing.Point(136, 84)
        Me.GetDataTextBox11.Name = "GetDataTextBox11"
        Me.GetDataTextBox11.Size = New System.Drawing.Size(150, 20)
        Me.GetDataTextBox11.TabIndex = 7
        AddHandler Me.GetDataTextBox11.TextChanged, AddressOf Me.ApplyRailCwrValue04
        AddHandler Me.GetDataTextBox11.Leave, AddressOf Me.ApplyGhAgh
        '
        'GetDataTextBox10_Label
        '
        Me.GetDataTextBox10_Label.Location = New System.Drawing.Point(6, 113)
        Me.GetDataTextBox10_Label.Name = "GetDataTextBox10_Label"
        Me.GetDataTextBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataTextBox10_Label.TabIndex = 8
        Me.GetDataTextBox10_Label.Text = "GetDataTextBox10"
        '
        'GetDataTextBox10
        '
        Me.GetDataTextBox10.Location = New System.Drawing.Point(136, 110)
        Me.GetDataTextBox10.Name = "GetDataTextBox10"
        Me.GetDataTextBox10.Size = New System.Drawing.Size(150, 20)
        Me.GetDataTextBox10.TabIndex = 9
        AddHandler Me.GetDataTextBox10.TextChanged, AddressOf Me.ApplyRailCwrValue05
        AddHandler Me.GetDataTextBox10.Leave, AddressOf Me.ApplyGhAgi
        '
        'DataTextBox09_Label
        '
        Me.DataTextBox09_Label.Location = New System.Drawing.Point(6, 139)
        Me.DataTextBox09_Label.Name = "DataTextBox09_Label"
        Me.DataTextBox09_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox09_Label.TabIndex = 10
        Me.DataTextBox09_Label.Text = "DataTextBox09"
        '
        'DataTextBox09
        '
        Me.DataTextBox09.Location = New System.Drawing.Point(136, 136)
        Me.DataTextBox09.Name = "DataTextBox09"
        Me.DataTextBox09.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox09.TabIndex = 11
        AddHandler Me.DataTextBox09.TextChanged, AddressOf Me.ApplyRailCwrValue06
        AddHandler Me.DataTextBox09.Leave, AddressOf Me.ApplyGhAgj
        '
        'TextBox32_Label
        '
        Me.TextBox32_Label.Location = New System.Drawing.Point(6, 165)
        Me.TextBox32_Label.Name = "TextBox32_Label"
        Me.TextBox32_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox32_Label.TabIndex = 12
        Me.TextBox32_Label.Text = "TextBox32"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(136, 162)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(150, 20)
        Me.TextBox32.TabIndex = 13
        AddHandler Me.TextBox32.TextChanged, AddressOf Me.ApplyRailCwrValue07
        AddHandler Me.TextBox32.Leave, AddressOf Me.ApplyGhAgk
        '
        'DataTextBox08_Label
        '
        Me.DataTextBox08_Label.Location = New System.Drawing.Point(6, 191)
        Me.DataTextBox08_Label.Name = "DataTextBox08_Label"
        Me.DataTextBox08_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox08_Label.TabIndex = 14
        Me.DataTextBox08_Label.Text = "DataTextBox08"
        '
        'DataTextBox08
        '
        Me.DataTextBox08.Location = New System.Drawing.Point(136, 188)
        Me.DataTextBox08.Name = "DataTextBox08"
        Me.DataTextBox08.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox08.TabIndex = 15
        AddHandler Me.DataTextBox08.TextChanged, AddressOf Me.ApplyRailCwrValue08
        AddHandler Me.DataTextBox08.Leave, AddressOf Me.ApplyGhAgl
        '
        'DataTextBox07_Label
        '
        Me.DataTextBox07_Label.Location = New System.Drawing.Point(6, 217)
        Me.DataTextBox07_Label.Name = "DataTextBox07_Label"
        Me.DataTextBox07_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox07_Label.TabIndex = 16
        Me.DataTextBox07_Label.Text = "DataTextBox07"
        '
        'DataTextBox07
        '
        Me.DataTextBox07.Location = New System.Drawing.Point(136, 214)
        Me.DataTextBox07.Name = "DataTextBox07"
        Me.DataTextBox07.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox07.TabIndex = 17
        AddHandler Me.DataTextBox07.TextChanged, AddressOf Me.ApplyRailCwrValue09
        AddHandler Me.DataTextBox07.Leave, AddressOf Me.ApplyGhAgm
        '
        'DataTextBox06_Label
        '
        Me.DataTextBox06_Label.Location = New System.Drawing.Point(6, 243)
        Me.DataTextBox06_Label.Name = "DataTextBox06_Label"
        Me.DataTextBox06_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox06_Label.TabIndex = 18
        Me.DataTextBox06_Label.Text = "DataTextBox06"
        '
        'DataTextBox06
        '
        Me.DataTextBox06.Location = New System.Drawing.Point(136, 240)
        Me.DataTextBox06.Name = "DataTextBox06"
        Me.DataTextBox06.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox06.TabIndex = 19
        AddHandler Me.DataTextBox06.TextChanged, AddressOf Me.ApplyRailCwrValue10
        AddHandler Me.DataTextBox06.Leave, AddressOf Me.ApplyGhAgn
        '
        'DataTextBox05_Label
        '
        Me.DataTextBox05_Label.Location = New System.Drawing.Point(6, 269)
        Me.DataTextBox05_Label.Name = "DataTextBox05_Label"
        Me.DataTextBox05_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox05_Label.TabIndex = 20
        Me.DataTextBox05_Label.Text = "DataTextBox05"
        '
        'DataTextBox05
        '
        Me.DataTextBox05.Location = New System.Drawing.Point(136, 266)
        Me.DataTextBox05.Name = "DataTextBox05"
        Me.DataTextBox05.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox05.TabIndex = 21
        AddHandler Me.DataTextBox05.TextChanged, AddressOf Me.ReadAgoInput
        AddHandler Me.DataTextBox05.Leave, AddressOf Me.ApplyGhAgo
        '
        'DataTextBox04_Label
        '
        Me.DataTextBox04_Label.Location = New System.Drawing.Point(6, 295)
        Me.DataTextBox04_Label.Name = "DataTextBox04_Label"
        Me.DataTextBox04_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox04_Label.TabIndex = 22
        Me.DataTextBox04_Label.Text = "DataTextBox04"
        '
        'DataTextBox04
        '
        Me.DataTextBox04.Location = New System.Drawing.Point(136, 292)
        Me.DataTextBox04.Name = "DataTextBox04"
        Me.DataTextBox04.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox04.TabIndex = 23
        AddHandler Me.DataTextBox04.TextChanged, AddressOf Me.ReadAgpInput
        AddHandler Me.DataTextBox04.Leave, AddressOf Me.ApplyGhAgp
        '
        'DataTextBox03_Label
        '
        Me.DataTextBox03_Label.Location = New System.Drawing.Point(306, 9)
        Me.DataTextBox03_Label.Name = "DataTextBox03_Label"
        Me.DataTextBox03_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox03_Label.TabIndex = 24
        Me.DataTextBox03_Label.Text = "DataTextBox03"
        '
        'DataTextBox03
        '
        Me.DataTextBox03.Location = New System.Drawing.Point(436, 6)
        Me.DataTextBox03.Name = "DataTextBox03"
        Me.DataTextBox03.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox03.TabIndex = 25
        AddHandler Me.DataTextBox03.TextChanged, AddressOf Me.ReadAgqInput
        AddHandler Me.DataTextBox03.Leave, AddressOf Me.ApplyGhAgq
        '
        'DataTextBox02_Label
        '
        Me.DataTextBox02_Label.Location = New System.Drawing.Point(306, 35)
        Me.DataTextBox02_Label.Name = "DataTextBox02_Label"
        Me.DataTextBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox02_Label.TabIndex = 26
        Me.DataTextBox02_Label.Text = "DataTextBox02"
        '
        'DataTextBox02
        '
        Me.DataTextBox02.Location = New System.Drawing.Point(436, 32)
        Me.DataTextBox02.Name = "DataTextBox02"
        Me.DataTextBox02.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox02.TabIndex = 27
        AddHandler Me.DataTextBox02.TextChanged, AddressOf Me.ReadAgrInput
        AddHandler Me.DataTextBox02.Leave, AddressOf Me.ApplyGhAgr
        '
        'DataTextBox01_Label
        '
        Me.DataTextBox01_Label.Location = New System.Drawing.Point(306, 61)
        Me.DataTextBox01_Label.Name = "DataTextBox01_Label"
        Me.DataTextBox01_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox01_Label.TabIndex = 28
        Me.DataTextBox01_Label.Text = "DataTextBox01"
        '
        'DataTextBox01
        '
        Me.DataTextBox01.Location = New System.Drawing.Point(436, 58)
        Me.DataTextBox01.Name = "DataTextBox01"
        Me.DataTextBox01.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox01.TabIndex = 29
        AddHandler Me.DataTextBox01.TextChanged, AddressOf Me.ReadAgsInput
        AddHandler Me.DataTextBox01.Leave, AddressOf Me.ApplyGhAgs
        '
        'DataBox20_Label
        '
        Me.DataBox20_Label.Location = New System.Drawing.Point(306, 87)
        Me.DataBox20_Label.Name = "DataBox20_Label"
        Me.DataBox20_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox20_Label.TabIndex = 30
        Me.DataBox20_Label.Text = "DataBox20"
        '
        'DataBox20
        '
        Me.DataBox20.Location = New System.Drawing.Point(436, 84)
        Me.DataBox20.Name = "DataBox20"
        Me.DataBox20.Size = New System.Drawing.Size(150, 20)
        Me.DataBox20.TabIndex = 31
        AddHandler Me.DataBox20.TextChanged, AddressOf Me.ReadAgtInput
        AddHandler Me.DataBox20.Leave, AddressOf Me.ApplyAgtValue
        '
        'DataBox19_Label
        '
        Me.DataBox19_Label.Location = New System.Drawing.Point(306, 113)
        Me.DataBox19_Label.Name = "DataBox19_Label"
        Me.DataBox19_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox19_Label.TabIndex = 32
        Me.DataBox19_Label.Text = "DataBox19"
        '
        'DataBox19
        '
        Me.DataBox19.Location = New System.Drawing.Point(436, 110)
        Me.DataBox19.Name = "DataBox19"
        Me.DataBox19.Size = New System.Drawing.Size(150, 20)
        Me.DataBox19.TabIndex = 33
        AddHandler Me.DataBox19.TextChanged, AddressOf Me.ReadAguInput
        AddHandler Me.DataBox19.Leave, AddressOf Me.ApplyAguValue
        '
        'DataBox18_Label
        '
        Me.DataBox18_Label.Location = New System.Drawing.Point(306, 139)
        Me.DataBox18_Label.Name = "DataBox18_Label"
        Me.DataBox18_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox18_Label.TabIndex = 34
        Me.DataBox18_Label.Text = "DataBox18"
        '
        'DataBox18
        '
        Me.DataBox18.Location = New System.Drawing.Point(436, 136)
        Me.DataBox18.Name = "DataBox18"
        Me.DataBox18.Size = New System.Drawing.Size(150, 20)
        Me.DataBox18.TabIndex = 35
        AddHandler Me.DataBox18.TextChanged, AddressOf Me.ReadAgvInput
        AddHandler Me.DataBox18.Leave, AddressOf Me.ApplyAgvValue
        '
        'DataBox17_Label
        '
        Me.DataBox17_Label.Location = New System.Drawing.Point(306, 165)
        Me.DataBox17_Label.Name = "DataBox17_Label"
        Me.DataBox17_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox17_Label.TabIndex = 36
        Me.DataBox17_Label.Text = "DataBox17"
        '
        'DataBox17
        '
        Me.DataBox17.Location = New System.Drawing.Point(436, 162)
        Me.DataBox17.Name = "DataBox17"
        Me.DataBox17.Size = New System.Drawing.Size(150, 20)
        Me.DataBox17.TabIndex = 37
        AddHandler Me.DataBox17.TextChanged, AddressOf Me.ReadAgwInput
        AddHandler Me.DataBox17.Leave, AddressOf Me.ApplyAgwValue
        '
        'DataBox16_Label
        '
        Me.DataBox16_Label.Location = New System.Drawing.Point(306, 191)
        Me.DataBox16_Label.Name = "DataBox16_Label"
        Me.DataBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox16_Label.TabIndex = 38
        Me.DataBox16_Label.Text = "DataBox16"
        '
        'DataBox16
        '
        Me.DataBox16.Location = New System.Drawing.Point(436, 188)
        Me.DataBox16.Name = "DataBox16"
        Me.DataBox16.Size = New System.Drawing.Size(150, 20)
        Me.DataBox16.TabIndex = 39
        AddHandler Me.DataBox16.TextChanged, AddressOf Me.ReadAgxInput
        AddHandler Me.DataBox16.Leave, AddressOf Me.ApplyAgxValue
        '
        'DataBox15_Label
        '
        Me.DataBox15_Label.Location = New System.Drawing.Point(306, 217)
        Me.DataBox15_Label.Name = "DataBox15_Label"
        Me.DataBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox15_Label.TabIndex = 40
        Me.DataBox15_Label.Text = "DataBox15"
        '
        'DataBox15
        '
        Me.DataBox15.Location = New System.Drawing.Point(436, 214)
        Me.DataBox15.Name = "DataBox15"
        Me.DataBox15.Size = New System.Drawing.Size(150, 20)
        Me.DataBox15.TabIndex = 41
        AddHandler Me.DataBox15.TextChanged, AddressOf Me.ApplyRailCwrValue11
        AddHandler Me.DataBox15.Leave, AddressOf Me.ApplyGhAgy
        '
        'DataBox14_Label
        '
        Me.DataBox14_Label.Location = New System.Drawing.Point(306, 243)
        Me.DataBox14_Label.Name = "DataBox14_Label"
        Me.DataBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox14_Label.TabIndex = 42
        Me.DataBox14_Label.Text = "DataBox14"
        '
        'DataBox14
        '
        Me.DataBox14.Location = New System.Drawing.Point(436, 240)
        Me.DataBox14.Name = "DataBox14"
        Me.DataBox14.Size = New System.Drawing.Size(150, 20)
        Me.DataBox14.TabIndex = 43
        AddHandler Me.DataBox14.TextChanged, AddressOf Me.ReadAgzInput
        AddHandler Me.DataBox14.Leave, AddressOf Me.ApplyAgzValue
        '
        'DataBox13_Label
        '
        Me.DataBox13_Label.Location = New System.Drawing.Point(306, 269)
        Me.DataBox13_Label.Name = "DataBox13_Label"
        Me.DataBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox13_Label.TabIndex = 44
        Me.DataBox13_Label.Text = "DataBox13"
        '
        'DataBox13
        '
        Me.DataBox13.Location = New System.Drawing.Point(436, 266)
        Me.DataBox13.Name = "DataBox13"
        Me.DataBox13.Size = New System.Drawing.Size(150, 20)
        Me.DataBox13.TabIndex = 45
        AddHandler Me.DataBox13.TextChanged, AddressOf Me.ApplyRailCwrValue12
        AddHandler Me.DataBox13.Leave, AddressOf Me.ApplyGhAha
        '
        'DataBox12_Label
        '
        Me.DataBox12_Label.Location = New System.Drawing.Point(306, 295)
        Me.DataBox12_Label.Name = "DataBox12_Label"
        Me.DataBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox12_Label.TabIndex = 46
        Me.DataBox12_Label.Text = "DataBox12"
        '
        'DataBox12
        '
        Me.DataBox12.Location = New System.Drawing.Point(436, 292)
        Me.DataBox12.Name = "DataBox12"
        Me.DataBox12.Size = New System.Drawing.Size(150, 20)
        Me.DataBox12.TabIndex = 47
        AddHandler Me.DataBox12.TextChanged, AddressOf Me.ApplyRailCwrValue13
        AddHandler Me.DataBox12.Leave, AddressOf Me.ApplyGhAhb
        '
        'DataBox11_Label
        '
        Me.DataBox11_Label.Location = New System.Drawing.Point(606, 9)
        Me.DataBox11_Label.Name = "DataBox11_Label"
        Me.DataBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox11_Label.TabIndex = 48
        Me.DataBox11_Label.Text = "DataBox11"
        '
        'DataBox11
        '
        Me.DataBox11.Location = New System.Drawing.Point(736, 6)
        Me.DataBox11.Name = "DataBox11"
        Me.DataBox11.Size = New System.Drawing.Size(150, 20)
        Me.DataBox11.TabIndex = 49
        AddHandler Me.DataBox11.TextChanged, AddressOf Me.ReadAhcInput
        AddHandler Me.DataBox11.Leave, AddressOf Me.ApplyAhcValue
        '
        'DataBox10_Label
        '
        Me.DataBox10_Label.Location = New System.Drawing.Point(606, 35)
        Me.DataBox10_Label.Name = "DataBox10_Label"
        Me.DataBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox10_Label.TabIndex = 50
        Me.DataBox10_Label.Text = "DataBox10"
        '
        'DataBox10
        '
        Me.DataBox10.Location = New System.Drawing.Point(736, 32)
        Me.DataBox10.Name = "DataBox10"
        Me.DataBox10.Size = New System.Drawing.Size(150, 20)
        Me.DataBox10.TabIndex = 51
        AddHandler Me.DataBox10.TextChanged, AddressOf Me.ApplyAhdAndRefresh
        AddHandler Me.DataBox10.Leave, AddressOf Me.OnValueChangedIxxCwr
        '
        'DataBox2_Label
        '
        Me.DataBox2_Label.Location = New System.Drawing.Point(606, 61)
        Me.DataBox2_Label.Name = "DataBox2_Label"
        Me.DataBox2_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox2_Label.TabIndex = 52
        Me.DataBox2_Label.Text = "DataBox2"
        '
        'DataBox2
        '
        Me.DataBox2.Location = New System.Drawing.Point(736, 58)
        Me.DataBox2.Name = "DataBox2"
        Me.DataBox2.Size = New System.Drawing.Size(150, 20)
        Me.DataBox2.TabIndex = 53
        AddHandler Me.DataBox2.TextChanged, AddressOf Me.ApplyRailCwrValue14
        AddHandler Me.DataBox2.Leave, AddressOf Me.ApplyGhAhe
        '
        'DataBox3_Label
        '
        Me.DataBox3_Label.Location = New System.Drawing.Point(606, 87)
        Me.DataBox3_Label.Name = "DataBox3_Label"
        Me.DataBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox3_Label.TabIndex = 54
        Me.DataBox3_Label.Text = "DataBox3"
        '
        'DataBox3
        '
        Me.DataBox3.Location = New System.Drawing.Point(736, 84)
        Me.DataBox3.Name = "DataBox3"
        Me.DataBox3.Size = New System.Drawing.Size(150, 20)
        Me.DataBox3.TabIndex = 55
        AddHandler Me.DataBox3.TextChanged, AddressOf Me.ReadAhfInput
        AddHandler Me.DataBox3.Leave, AddressOf Me.ApplyAhfValue
        '
        'DataBox1_Label
        '
        Me.DataBox1_Label.Location = New System.Drawing.Point(606, 113)
        Me.DataBox1_Label.Name = "DataBox1_Label"
        Me.DataBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox1_Label.TabIndex = 56
        Me.DataBox1_Label.Text = "DataBox1"
        '
        'DataBox1
        '
        Me.DataBox1.Location = New System.Drawing.Point(736, 110)
        Me.DataBox1.Name = "DataBox1"
        Me.DataBox1.Size = New System.Drawing.Size(150, 20)
        Me.DataBox1.TabIndex = 57
        AddHandler Me.DataBox1.TextChanged, AddressOf Me.ApplyAhgAndRefresh
        AddHandler Me.DataBox1.Leave, AddressOf Me.OnValueChangedIyyCwr
        '
        'DataBox8_Label
        '
        Me.DataBox8_Label.Location = New System.Drawing.Point(606, 139)
        Me.DataBox8_Label.Name = "DataBox8_Label"
        Me.DataBox8_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox8_Label.TabIndex = 58
        Me.DataBox8_Label.Text = "DataBox8"
        '
        'DataBox8
        '
        Me.DataBox8.Location = New System.Drawing.Point(736, 136)
        Me.DataBox8.Name = "DataBox8"
        Me.DataBox8.Size = New System.Drawing.Size(150, 20)
        Me.DataBox8.TabIndex = 59
        AddHandler Me.DataBox8.TextChanged, AddressOf Me.ApplyAhhAndRefresh
        AddHandler Me.DataBox8.Leave, AddressOf Me.OnValueChangedRmCwr
        '
        'DataBox9_Label
        '
        Me.DataBox9_Label.Location = New System.Drawing.Point(606, 165)
        Me.DataBox9_Label.Name = "DataBox9_Label"
        Me.DataBox9_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox9_Label.TabIndex = 60
        Me.DataBox9_Label.Text = "DataBox9"
        '
        'DataBox9
        '
        Me.DataBox9.Location = New System.Drawing.Point(736, 162)
        Me.DataBox9.Name = "DataBox9"
        Me.DataBox9.Size = New System.Drawing.Size(150, 20)
        Me.DataBox9.TabIndex = 61
        AddHandler Me.DataBox9.TextChanged, AddressOf Me.ApplyAhiAndRefresh
        AddHandler Me.DataBox9.Leave, AddressOf Me.OnValueChangedA5Cwr
        '
        'DataBox7_Label
        '
        Me.DataBox7_Label.Location = New System.Drawing.Point(606, 191)
        Me.DataBox7_Label.Name = "DataBox7_Label"
        Me.DataBox7_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox7_Label.TabIndex = 62
        Me.DataBox7_Label.Text = "DataBox7"
        '
        'DataBox7
        '
        Me.DataBox7.Location = New System.Drawing.Point(736, 188)
        Me.DataBox7.Name = "DataBox7"
        Me.DataBox7.Size = New System.Drawing.Size(150, 20)
        Me.DataBox7.TabIndex = 63
        AddHandler Me.DataBox7.TextChanged, AddressOf Me.ReadAhjInput
        AddHandler Me.DataBox7.Leave, AddressOf Me.ApplyAhjValue
        '
        'DataBox5_Label
        '
        Me.DataBox5_Label.Location = New System.Drawing.Point(606, 217)
        Me.DataBox5_Label.Name = "DataBox5_Label"
        Me.DataBox5_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox5_Label.TabIndex = 64
        Me.DataBox5_Label.Text = "DataBox5"
        '
        'DataBox5
        '
        Me.DataBox5.Location = New System.Drawing.Point(736, 214)
        Me.DataBox5.Name = "DataBox5"
        Me.DataBox5.Size = New System.Drawing.Size(150, 20)
        Me.DataBox5.TabIndex = 65
        AddHandler Me.DataBox5.TextChanged, AddressOf Me.ApplyMvFromControl
        AddHandler Me.DataBox5.Leave, AddressOf Me.ApplyMvValue
        '
        'DataBox6_Label
        '
        Me.DataBox6_Label.Location = New System.Drawing.Point(606, 243)
        Me.DataBox6_Label.Name = "DataBox6_Label"
        Me.DataBox6_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataBox6_Label.TabIndex = 66
        Me.DataBox6_Label.Text = "DataBox6"
        '
        'DataBox6
        '
        Me.DataBox6.Location = New System.Drawing.Point(736, 240)
        Me.DataBox6.Name = "DataBox6"
        Me.DataBox6.Size = New System.Drawing.Size(150, 20)
        Me.DataBox6.TabIndex = 67
        AddHandler Me.DataBox6.TextChanged, AddressOf Me.ApplyMuFromControl
        AddHandler Me.DataBox6.Leave, AddressOf Me.OnSigmaPerm1Cwr
        '
        'FieldFive_Label
        '
        Me.FieldFive_Label.Location = New System.Drawing.Point(606, 269)
        Me.FieldFive_Label.Name = "FieldFive_Label"
        Me.FieldFive_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldFive_Label.TabIndex = 68
        Me.FieldFive_Label.Text = "FieldFive"
        '
        'FieldFive
        '
        Me.FieldFive.Location = New System.Drawing.Point(736, 266)
        Me.FieldFive.Name = "FieldFive"
        Me.FieldFive.Size = New System.Drawing.Size(150, 20)
        Me.FieldFive.TabIndex = 69
        AddHandler Me.FieldFive.TextChanged, AddressOf Me.ReadDoubleBetweenConfiguredBounds
        AddHandler Me.FieldFive.Leave, AddressOf Me.ApplyGbValue
        '
        'FieldSix_Label
        '
        Me.FieldSix_Label.Location = New System.Drawing.Point(606, 295)
        Me.FieldSix_Label.Name = "FieldSix_Label"
        Me.FieldSix_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldSix_Label.TabIndex = 70
        Me.FieldSix_Label.Text = "FieldSix"
        '
        'FieldSix
        '
        Me.FieldSix.Location = New System.Drawing.Point(736, 292)
        Me.FieldSix.Name = "FieldSix"
        Me.FieldSix.Size = New System.Drawing.Size(150, 20)
        Me.FieldSix.TabIndex = 71
        AddHandler Me.FieldSix.TextChanged, AddressOf Me.ReadPercentZeroToTwenty
        AddHandler Me.FieldSix.Leave, AddressOf Me.ApplyUlPercentInput
        '
        'FieldEight_Label
        '
        Me.FieldEight_Label.Location = New System.Drawing.Point(906, 9)
        Me.FieldEight_Label.Name = "FieldEight_Label"
        Me.FieldEight_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldEight_Label.TabIndex = 72
        Me.FieldEight_Label.Text = "FieldEight"
        '
        'FieldEight
        '
        Me.FieldEight.Location = New System.Drawing.Point(1036, 6)
        Me.FieldEight.Name = "FieldEight"
        Me.FieldEight.Size = New System.Drawing.Size(150, 20)
        Me.FieldEight.TabIndex = 73
        AddHandler Me.FieldEight.TextChanged, AddressOf Me.ReadUIntTwoToTen
        AddHandler Me.FieldEight.Leave, AddressOf Me.ApplyGeValue
        '
        'FieldNine_Label
        '
        Me.FieldNine_Label.Location = New System.Drawing.Point(906, 35)
        Me.FieldNine_Label.Name = "FieldNine_Label"
        Me.FieldNine_Label.Size = New System.Drawing.Size(128, 17)
        Me.FieldNine_Label.TabIndex = 74
        Me.FieldNine_Label.Text = "FieldNine"
        '
        'FieldNine
        '
        Me.FieldNine.Location = New System.Drawing.Point(1036, 32)
        Me.FieldNine.Name = "FieldNine"
        Me.FieldNine.Size = New System.Drawing.Size(150, 20)
        Me.FieldNine.TabIndex = 75
        AddHandler Me.FieldNine.TextChanged, AddressOf Me.ReadUIntOneToMillionSecond
        AddHandler Me.FieldNine.Leave, AddressOf Me.ApplyGfValue
        '
        'SelectorThree_Label
        '
        Me.SelectorThree_Label.Location = New System.Drawing.Point(906, 61)
        Me.SelectorThree_Label.Name = "SelectorThree_Label"
        Me.SelectorThree_Label.Size = New System.Drawing.Size(128, 17)
        Me.SelectorThree_Label.TabIndex = 76
        Me.SelectorThree_Label.Text = "SelectorThree"
        '
        'SelectorThree
        '
        Me.SelectorThree.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectorThree.FormattingEnabled = True
        Me.SelectorThree.Location = New System.Drawing.Point(1036, 58)
        Me.SelectorThree.Name = "SelectorThree"
        Me.SelectorThree.Size = New System.Drawing.Size(150, 21)
        Me.SelectorThree.TabIndex = 77
        AddHandler Me.SelectorThree.SelectedIndexChanged, AddressOf Me.ApplyRailTypeCwr
        '
        'SelectorFour_Label
        '
        Me.SelectorFour_Label.Location = New System.Drawing.Point(906, 87)
        Me.SelectorFour_Label.Name = "SelectorFour_Label"
        Me.SelectorFour_Label.Size = New System.Drawing.Size(128, 17)
        Me.SelectorFour_Label.TabIndex = 78
        Me.SelectorFour_Label.Text = "SelectorFour"
        '
        'SelectorFour
        '
        Me.SelectorFour.FormattingEnabled = True
        Me.SelectorFour.Location = New System.Drawing.Point(1036, 84)
        Me.SelectorFour.Name = "SelectorFour"
        Me.SelectorFour.Size = New System.Drawing.Size(150, 21)
        Me.SelectorFour.TabIndex = 79
        AddHandler Me.SelectorFour.SelectedIndexChanged, AddressOf Me.ApplyGuideTypeCwr
        AddHandler Me.SelectorFour.TextChanged, AddressOf Me.CopyTextToComboBoxB
        '
        'OptionFour
        '
        Me.OptionFour.Checked = True
        Me.OptionFour.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionFour.Location = New System.Drawing.Point(906, 110)
        Me.OptionFour.Name = "OptionFour"
        Me.OptionFour.Size = New System.Drawing.Size(280, 20)
        Me.OptionFour.TabIndex = 80
        Me.OptionFour.Text = "OptionFour"
        Me.OptionFour.UseVisualStyleBackColor = True
        AddHandler Me.OptionFour.CheckedChanged, AddressOf Me.OnKordefCwrCheckChanged
        '
        'OptionThree
        '
        Me.OptionThree.Location = New System.Drawing.Point(906, 136)
        Me.OptionThree.Name = "OptionThree"
        Me.OptionThree.Size = New System.Drawing.Size(280, 20)
        Me.OptionThree.TabIndex = 81
        Me.OptionThree.Text = "OptionThree"
        Me.OptionThree.UseVisualStyleBackColor = True
        AddHandler Me.OptionThree.CheckedChanged, AddressOf Me.OnFRcwCheckChanged
        '
        'GetDataComboBox02_Label
        '
        Me.GetDataComboBox02_Label.Location = New System.Drawing.Point(906, 165)
        Me.GetDataComboBox02_Label.Name = "GetDataComboBox02_Label"
        Me.GetDataComboBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetDataComboBox02_Label.TabIndex = 82
        Me.GetDataComboBox02_Label.Text = "GetDataComboBox02"
        '
        'GetDataComboBox02
        '
        Me.GetDataComboBox02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetDataComboBox02.FormattingEnabled = True
        Me.GetDataComboBox02.Location = New System.Drawing.Point(1036, 162)
        Me.GetDataComboBox02.Name = "GetDataComboBox02"
        Me.GetDataComboBox02.Size = New System.Drawing.Size(150, 21)
        Me.GetDataComboBox02.TabIndex = 83
        '
        'imin_cwr_Label
        '
        Me.imin_cwr_Label.Location = New System.Drawing.Point(906, 191)
        Me.imin_cwr_Label.Name = "imin_cwr_Label"
        Me.imin_cwr_Label.Size = New System.Drawing.Size(128, 17)
        Me.imin_cwr_Label.TabIndex = 84
        Me.imin_cwr_Label.Text = "imin_cwr"
        '
        'imin_cwr_TextBox
        '
        Me.imin_cwr_TextBox.Location = New System.Drawing.Point(1036, 188)
        Me.imin_cwr_TextBox.Name = "imin_cwr_TextBox"
        Me.imin_cwr_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.imin_cwr_TextBox.TabIndex = 85
        AddHandler Me.imin_cwr_TextBox.TextChanged, AddressOf Me.OnIminWrChanged
        '
        'lambda_cwr_Label
        '
        Me.lambda_cwr_Label.Location = New System.Drawing.Point(906, 217)
        Me.lambda_cwr_Label.Name = "lambda_cwr_Label"
        Me.lambda_cwr_Label.Size = New System.Drawing.Size(128, 17)
        Me.lambda_cwr_Label.TabIndex = 86
        Me.lambda_cwr_Label.Text = "lambda_cwr"
        '
        'lambda_cwr_TextBox
        '
        Me.lambda_cwr_TextBox.Location = New System.Drawing.Point(1036, 214)
        Me.lambda_cwr_TextBox.Name = "lambda_cwr_TextBox"
        Me.lambda_cwr_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.lambda_cwr_TextBox.TabIndex = 87
        AddHandler Me.lambda_cwr_TextBox.TextChanged, AddressOf Me.OnLambdaWrChanged
        '
        'omegaR_cwr_Label
        '
        Me.omegaR_cwr_Label.Location = New System.Drawing.Point(906, 243)
        Me.omegaR_cwr_Label.Name = "omegaR_cwr_Label"
        Me.omegaR_cwr_Label.Size = New System.Drawing.Size(128, 17)
        Me.omegaR_cwr_Label.TabIndex = 88
        Me.omegaR_cwr_Label.Text = "omegaR_cwr"
        '
        'omegaR_cwr_TextBox
        '
        Me.omegaR_cwr_TextBox.Location = New System.Drawing.Point(1036, 240)
        Me.omegaR_cwr_TextBox.Name = "omegaR_cwr_TextBox"
        Me.omegaR_cwr_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.omegaR_cwr_TextBox.TabIndex = 89
        AddHandler Me.omegaR_cwr_TextBox.TextChanged, AddressOf Me.OnOmegaRWrChanged
        '
        'GetImageBox3
        '
        Me.GetImageBox3.Location = New System.Drawing.Point(6, 326)
        Me.GetImageBox3.Name = "GetImageBox3"
        Me.GetImageBox3.Size = New System.Drawing.Size(200, 150)
        Me.GetImageBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GetImageBox3.TabIndex = 90
        Me.GetImageBox3.TabStop = False
        '
        'GetImageBox1
        '
        Me.GetImageBox1.Location = New System.Drawing.Point(214, 326)
        Me.GetImageBox1.Name = "GetImageBox1"
        Me.GetImageBox1.Size = New System.Drawing.Size(200, 150)
        Me.GetImageBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GetImageBox1.TabIndex = 91
        Me.GetImageBox1.TabStop = False
        '
        'GetValueBox10_Label
        '
        Me.GetValueBox10_Label.Location = New System.Drawing.Point(6, 9)
        Me.GetValueBox10_Label.Name = "GetValueBox10_Label"
        Me.GetValueBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox10_Label.TabIndex = 0
        Me.GetValueBox10_Label.Text = "GetValueBox10"
        '
        'GetValueBox10
        '
        Me.GetValueBox10.Location = New System.Drawing.Point(136, 6)
        Me.GetValueBox10.Name = "GetValueBox10"
        Me.GetValueBox10.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox10.TabIndex = 1
        AddHandler Me.GetValueBox10.TextChanged, AddressOf Me.OnDqValueChanged2
        AddHandler Me.GetValueBox10.Leave, AddressOf Me.OnDqValueChanged
        '
        'GetValueBox11_Label
        '
        Me.GetValueBox11_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetValueBox11_Label.Name = "GetValueBox11_Label"
        Me.GetValueBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox11_Label.TabIndex = 2
        Me.GetValueBox11_Label.Text = "GetValueBox11"
        '
        'GetValueBox11
        '
        Me.GetValueBox11.Location = New System.Drawing.Point(136, 32)
        Me.GetValueBox11.Name = "GetValueBox11"
        Me.GetValueBox11.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox11.TabIndex = 3
        AddHandler Me.GetValueBox11.TextChanged, AddressOf Me.OnSettingNineChanged
        AddHandler Me.GetValueBox11.Leave, AddressOf Me.OnIoValueChanged
        '
        'SetTextBox40_Label
        '
        Me.SetTextBox40_Label.Location = New System.Drawing.Point(6, 61)
        Me.SetTextBox40_Label.Name = "SetTextBox40_Label"
        Me.SetTextBox40_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetTextBox40_Label.TabIndex = 4
        Me.SetTextBox40_Label.Text = "SetTextBox40"
        '
        'SetTextBox40
        '
        Me.SetTextBox40.Location = New System.Drawing.Point(136, 58)
        Me.SetTextBox40.Name = "SetTextBox40"
        Me.SetTextBox40.Size = New System.Drawing.Size(150, 20)
        Me.SetTextBox40.TabIndex = 5
        '
        'GetInputBox15_Label
        '
        Me.GetInputBox15_Label.Location = New System.Drawing.Point(6, 87)
        Me.GetInputBox15_Label.Name = "GetInputBox15_Label"
        Me.GetInputBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetInputBox15_Label.TabIndex = 6
        Me.GetInputBox15_Label.Text = "GetInputBox15"
        '
        'GetInputBox15
        '
        Me.GetInputBox15.Location = New System.Drawing.Point(136, 84)
        Me.GetInputBox15.Name = "GetInputBox15"
        Me.GetInputBox15.Size = New System.Drawing.Size(150, 20)
        Me.GetInputBox15.TabIndex = 7
        AddHandler Me.GetInputBox15.TextChanged, AddressOf Me.ReadDoubleTwentyTo520AndDerive
        AddHandler Me.GetInputBox15.Leave, AddressOf Me.ApplyIrInputAndDerive
        '
        'GetComboBox03_Label
        '
        Me.GetComboBox03_Label.Location = New System.Drawing.Point(6, 113)
        Me.GetComboBox03_Label.Name = "GetComboBox03_Label"
        Me.GetComboBox03_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox03_Label.TabIndex = 8
        Me.GetComboBox03_Label.Text = "GetComboBox03"
        '
        'GetComboBox03
        '
        Me.GetComboBox03.FormattingEnabled = True
        Me.GetComboBox03.Items.AddRange(New Object() {"75", "80", "85", "90", "95", "100", "105"})
        Me.GetComboBox03.Location = New System.Drawing.Point(136, 110)
        Me.GetComboBox03.Name = "GetComboBox03"
        Me.GetComboBox03.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox03.TabIndex = 9
        AddHandler Me.GetComboBox03.TextChanged, AddressOf Me.ReadBetaFromCombo
        AddHandler Me.GetComboBox03.Leave, AddressOf Me.ReadBetaDegrees
        '
        'GetComboBox02_Label
        '
        Me.GetComboBox02_Label.Location = New System.Drawing.Point(6, 139)
        Me.GetComboBox02_Label.Name = "GetComboBox02_Label"
        Me.GetComboBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox02_Label.TabIndex = 10
        Me.GetComboBox02_Label.Text = "GetComboBox02"
        '
        'GetComboBox02
        '
        Me.GetComboBox02.FormattingEnabled = True
        Me.GetComboBox02.Items.AddRange(New Object() {"35", "36", "38", "40", "42", "45"})
        Me.GetComboBox02.Location = New System.Drawing.Point(136, 136)
        Me.GetComboBox02.Name = "GetComboBox02"
        Me.GetComboBox02.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox02.TabIndex = 11
        AddHandler Me.GetComboBox02.TextChanged, AddressOf Me.ReadGamaFromCombo
        AddHandler Me.GetComboBox02.Leave, AddressOf Me.ReadGamaDegrees
        '
        'GetTextBox21_Label
        '
        Me.GetTextBox21_Label.Location = New System.Drawing.Point(6, 165)
        Me.GetTextBox21_Label.Name = "GetTextBox21_Label"
        Me.GetTextBox21_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox21_Label.TabIndex = 12
        Me.GetTextBox21_Label.Text = "GetTextBox21"
        '
        'GetTextBox21
        '
        Me.GetTextBox21.Location = New System.Drawing.Point(136, 162)
        Me.GetTextBox21.Name = "GetTextBox21"
        Me.GetTextBox21.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox21.TabIndex = 13
        AddHandler Me.GetTextBox21.TextChanged, AddressOf Me.ReadDoubleHundredthToTwoThousandE
        AddHandler Me.GetTextBox21.Leave, AddressOf Me.ApplyIpInput
        '
        'GetValueBox13_Label
        '
        Me.GetValueBox13_Label.Location = New System.Drawing.Point(306, 9)
        Me.GetValueBox13_Label.Name = "GetValueBox13_Label"
        Me.GetValueBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox13_Label.TabIndex = 14
        Me.GetValueBox13_Label.Text = "GetValueBox13"
        '
        'GetValueBox13
        '
        Me.GetValueBox13.Location = New System.Drawing.Point(436, 6)
        Me.GetValueBox13.Name = "GetValueBox13"
        Me.GetValueBox13.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox13.TabIndex = 15
        AddHandler Me.GetValueBox13.TextChanged, AddressOf Me.OnSettingFourChanged
        AddHandler Me.GetValueBox13.Leave, AddressOf Me.OnIiValueChanged
        '
        'GetValueBox14_Label
        '
        Me.GetValueBox14_Label.Location = New System.Drawing.Point(306, 35)
        Me.GetValueBox14_Label.Name = "GetValueBox14_Label"
        Me.GetValueBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox14_Label.TabIndex = 16
        Me.GetValueBox14_Label.Text = "GetValueBox14"
        '
        'GetValueBox14
        '
        Me.GetValueBox14.Location = New System.Drawing.Point(436, 32)
        Me.GetValueBox14.Name = "GetValueBox14"
        Me.GetValueBox14.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox14.TabIndex = 17
        AddHandler Me.GetValueBox14.TextChanged, AddressOf Me.OnSettingThreeChanged
        AddHandler Me.GetValueBox14.Leave, AddressOf Me.OnIhValueChanged
        '
        'GetTextBox31_Label
        '
        Me.GetTextBox31_Label.Location = New System.Drawing.Point(306, 61)
        Me.GetTextBox31_Label.Name = "GetTextBox31_Label"
        Me.GetTextBox31_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox31_Label.TabIndex = 18
        Me.GetTextBox31_Label.Text = "GetTextBox31"
        '
        'GetTextBox31
        '
        Me.GetTextBox31.Location = New System.Drawing.Point(436, 58)
        Me.GetTextBox31.Name = "GetTextBox31"
        Me.GetTextBox31.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox31.TabIndex = 19
        AddHandler Me.GetTextBox31.TextChanged, AddressOf Me.ReadDoubleHundredthToFiveThousand
        AddHandler Me.GetTextBox31.Leave, AddressOf Me.ApplyIkInput
        '
        'GetTextBox34_Label
        '
        Me.GetTextBox34_Label.Location = New System.Drawing.Point(306, 87)
        Me.GetTextBox34_Label.Name = "GetTextBox34_Label"
        Me.GetTextBox34_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox34_Label.TabIndex = 20
        Me.GetTextBox34_Label.Text = "GetTextBox34"
        '
        'GetTextBox34
        '
        Me.GetTextBox34.Location = New System.Drawing.Point(436, 84)
        Me.GetTextBox34.Name = "GetTextBox34"
        Me.GetTextBox34.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox34.TabIndex = 21
        AddHandler Me.GetTextBox34.TextChanged, AddressOf Me.OnSettingFiveChanged
        AddHandler Me.GetTextBox34.Leave, AddressOf Me.OnIjValueChanged
        '
        'GetValueBox12_Label
        '
        Me.GetValueBox12_Label.Location = New System.Drawing.Point(306, 113)
        Me.GetValueBox12_Label.Name = "GetValueBox12_Label"
        Me.GetValueBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetValueBox12_Label.TabIndex = 22
        Me.GetValueBox12_Label.Text = "GetValueBox12"
        '
        'GetValueBox12
        '
        Me.GetValueBox12.Location = New System.Drawing.Point(436, 110)
        Me.GetValueBox12.Name = "GetValueBox12"
        Me.GetValueBox12.Size = New System.Drawing.Size(150, 20)
        Me.GetValueBox12.TabIndex = 23
        AddHandler Me.GetValueBox12.TextChanged, AddressOf Me.OnSettingEightChanged
        AddHandler Me.GetValueBox12.Leave, AddressOf Me.OnImValueChanged
        '
        'GetCheckBox02
        '
        Me.GetCheckBox02.Location = New System.Drawing.Point(306, 136)
        Me.GetCheckBox02.Name = "GetCheckBox02"
        Me.GetCheckBox02.Size = New System.Drawing.Size(280, 20)
        Me.GetCheckBox02.TabIndex = 24
        Me.GetCheckBox02.Text = "GetCheckBox02"
        Me.GetCheckBox02.UseVisualStyleBackColor = True
        AddHandler Me.GetCheckBox02.CheckedChanged, AddressOf Me.OnDvostrukoOmotavanjeUtorCheckChanged
        '
        'txt_omjerMaterijala_Label
        '
        Me.txt_omjerMaterijala_Label.Location = New System.Drawing.Point(306, 165)
        Me.txt_omjerMaterijala_Label.Name = "txt_omjerMaterijala_Label"
        Me.txt_omjerMaterijala_Label.Size = New System.Drawing.Size(128, 17)
        Me.txt_omjerMaterijala_Label.TabIndex = 25
        Me.txt_omjerMaterijala_Label.Text = "txt_omjerMaterijala"
        '
        'txt_omjerMaterijala
        '
        Me.txt_omjerMaterijala.Location = New System.Drawing.Point(436, 162)
        Me.txt_omjerMaterijala.Name = "txt_omjerMaterijala"
        Me.txt_omjerMaterijala.Size = New System.Drawing.Size(150, 20)
        Me.txt_omjerMaterijala.TabIndex = 26
        '
        'stepen_iskoristenja_Ctrl_Label
        '
        Me.stepen_iskoristenja_Ctrl_Label.Location = New System.Drawing.Point(606, 35)
        Me.stepen_iskoristenja_Ctrl_Label.Name = "stepen_iskoristenja_Ctrl_Label"
        Me.stepen_iskoristenja_Ctrl_Label.Size = New System.Drawing.Size(128, 17)
        Me.stepen_iskoristenja_Ctrl_Label.TabIndex = 29
        Me.stepen_iskoristenja_Ctrl_Label.Text = "stepen_iskoristenja_Ctrl"
        '
        'stepen_iskoristenja_Ctrl
        '
        Me.stepen_iskoristenja_Ctrl.Location = New System.Drawing.Point(736, 32)
        Me.stepen_iskoristenja_Ctrl.Name = "stepen_iskoristenja_Ctrl"
        Me.stepen_iskoristenja_Ctrl.Size = New System.Drawing.Size(150, 20)
        Me.stepen_iskoristenja_Ctrl.TabIndex = 30
        AddHandler Me.stepen_iskoristenja_Ctrl.TextChanged, AddressOf Me.ReadDoubleZeroToOne
        AddHandler Me.stepen_iskoristenja_Ctrl.Leave, AddressOf Me.ApplyHzInput
        '
        'tbNp_Label
        '
        Me.tbNp_Label.Location = New System.Drawing.Point(606, 61)
        Me.tbNp_Label.Name = "tbNp_Label"
        Me.tbNp_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbNp_Label.TabIndex = 31
        Me.tbNp_Label.Text = "tbNp"
        '
        'tbNp
        '
        Me.tbNp.Location = New System.Drawing.Point(736, 58)
        Me.tbNp.Name = "tbNp"
        Me.tbNp.Size = New System.Drawing.Size(150, 20)
        Me.tbNp.TabIndex = 32
        AddHandler Me.tbNp.TextChanged, AddressOf Me.OnSettingSixChanged
        AddHandler Me.tbNp.Leave, AddressOf Me.OnVnValueChanged
        '
        'TextBox40_Label
        '
        Me.TextBox40_Label.Location = New System.Drawing.Point(606, 87)
        Me.TextBox40_Label.Name = "TextBox40_Label"
        Me.TextBox40_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox40_Label.TabIndex = 33
        Me.TextBox40_Label.Text = "TextBox40"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(736, 84)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(150, 20)
        Me.TextBox40.TabIndex = 34
        '
        'ValueBox12_Label
        '
        Me.ValueBox12_Label.Location = New System.Drawing.Point(606, 113)
        Me.ValueBox12_Label.Name = "ValueBox12_Label"
        Me.ValueBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.ValueBox12_Label.TabIndex = 35
        Me.ValueBox12_Label.Text = "ValueBox12"
        '
        'ValueBox12
        '
        Me.ValueBox12.Location = New System.Drawing.Point(736, 110)
        Me.ValueBox12.Name = "ValueBox12"
        Me.ValueBox12.Size = New System.Drawing.Size(150, 20)
        Me.ValueBox12.TabIndex = 36
        '
        'ValueBox11_Label
        '
        Me.ValueBox11_Label.Location = New System.Drawing.Point(606, 139)
        Me.ValueBox11_Label.Name = "ValueBox11_Label"
        Me.ValueBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.ValueBox11_Label.TabIndex = 37
        Me.ValueBox11_Label.Text = "ValueBox11"
        '
        'ValueBox11
        '
        Me.ValueBox11.Location = New System.Drawing.Point(736, 136)
        Me.ValueBox11.Name = "ValueBox11"
        Me.ValueBox11.Size = New System.Drawing.Size(150, 20)
        Me.ValueBox11.TabIndex = 38
        '
        'ValueBox14_Label
        '
        Me.ValueBox14_Label.Location = New System.Drawing.Point(606, 165)
        Me.ValueBox14_Label.Name = "ValueBox14_Label"
        Me.ValueBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.ValueBox14_Label.TabIndex = 39
        Me.ValueBox14_Label.Text = "ValueBox14"
        '
        'ValueBox14
        '
        Me.ValueBox14.Location = New System.Drawing.Point(736, 162)
        Me.ValueBox14.Name = "ValueBox14"
        Me.ValueBox14.Size = New System.Drawing.Size(150, 20)
        Me.ValueBox14.TabIndex = 40
        '
        'ValueBox13_Label
        '
        Me.ValueBox13_Label.Location = New System.Drawing.Point(906, 9)
        Me.ValueBox13_Label.Name = "ValueBox13_Label"
        Me.ValueBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.ValueBox13_Label.TabIndex = 41
        Me.ValueBox13_Label.Text = "ValueBox13"
        '
        'ValueBox13
        '
        Me.ValueBox13.Location = New System.Drawing.Point(1036, 6)
        Me.ValueBox13.Name = "ValueBox13"
        Me.ValueBox13.Size = New System.Drawing.Size(150, 20)
        Me.ValueBox13.TabIndex = 42
        '
        'TextBox34_Label
        '
        Me.TextBox34_Label.Location = New System.Drawing.Point(906, 35)
        Me.TextBox34_Label.Name = "TextBox34_Label"
        Me.TextBox34_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox34_Label.TabIndex = 43
        Me.TextBox34_Label.Text = "TextBox34"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(1036, 32)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(150, 20)
        Me.TextBox34.TabIndex = 44
        '
        'TextBox31_Label
        '
        Me.TextBox31_Label.Location = New System.Drawing.Point(906, 61)
        Me.TextBox31_Label.Name = "TextBox31_Label"
        Me.TextBox31_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox31_Label.TabIndex = 45
        Me.TextBox31_Label.Text = "TextBox31"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(1036, 58)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(150, 20)
        Me.TextBox31.TabIndex = 46
        '
        'TextBox21_Label
        '
        Me.TextBox21_Label.Location = New System.Drawing.Point(906, 87)
        Me.TextBox21_Label.Name = "TextBox21_Label"
        Me.TextBox21_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox21_Label.TabIndex = 47
        Me.TextBox21_Label.Text = "TextBox21"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(1036, 84)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(150, 20)
        Me.TextBox21.TabIndex = 48
        '
        'TextBox52_Label
        '
        Me.TextBox52_Label.Location = New System.Drawing.Point(906, 113)
        Me.TextBox52_Label.Name = "TextBox52_Label"
        Me.TextBox52_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox52_Label.TabIndex = 49
        Me.TextBox52_Label.Text = "TextBox52"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(1036, 110)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(150, 20)
        Me.TextBox52.TabIndex = 50
        '
        'GetGroupBox24
        '
        Me.GetGroupBox24.Controls.Add(Me.GetTextBox25_Label)
        Me.GetGroupBox24.Controls.Add(Me.GetTextBox25)
        Me.GetGroupBox24.Controls.Add(Me.tbReduktorL_Label)
        Me.GetGroupBox24.Controls.Add(Me.tbReduktorL)
        Me.GetGroupBox24.Controls.Add(Me.GetLabel28)
        Me.GetGroupBox24.Location = New System.Drawing.Point(6, 196)
        Me.GetGroupBox24.Name = "GetGroupBox24"
        Me.GetGroupBox24.Size = New System.Drawing.Size(612, 80)
        Me.GetGroupBox24.TabIndex = 51
        Me.GetGroupBox24.Text = "GetGroupBox24"
        '
        'GetTextBox25_Label
        '
        Me.GetTextBox25_Label.Location = New System.Drawing.Point(6, 49)
        Me.GetTextBox25_Label.Name = "GetTextBox25_Label"
        Me.GetTextBox25_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox25_Label.TabIndex = 2
        Me.GetTextBox25_Label.Text = "GetTextBox25"
        '
        'GetTextBox25
        '
        Me.GetTextBox25.Location = New System.Drawing.Point(136, 46)
        Me.GetTextBox25.Name = "GetTextBox25"
        Me.GetTextBox25.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox25.TabIndex = 3
        AddHandler Me.GetTextBox25.TextChanged, AddressOf Me.OnSettingSevenChanged
        AddHandler Me.GetTextBox25.Leave, AddressOf Me.OnVoValueChanged
        '
        'tbReduktorL_Label
        '
        Me.tbReduktorL_Label.Location = New System.Drawing.Point(306, 23)
        Me.tbReduktorL_Label.Name = "tbReduktorL_Label"
        Me.tbReduktorL_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbReduktorL_Label.TabIndex = 4
        Me.tbReduktorL_Label.Text = "tbReduktorL"
        '
        'tbReduktorL
        '
        Me.tbReduktorL.Location = New System.Drawing.Point(436, 20)
        Me.tbReduktorL.Name = "tbReduktorL"
        Me.tbReduktorL.Size = New System.Drawing.Size(150, 20)
        Me.tbReduktorL.TabIndex = 5
        '
        'GetLabel28
        '
        Me.GetLabel28.Location = New System.Drawing.Point(306, 46)
        Me.GetLabel28.Name = "GetLabel28"
        Me.GetLabel28.Size = New System.Drawing.Size(280, 20)
        Me.GetLabel28.TabIndex = 6
        Me.GetLabel28.Text = "GetLabel28"
        '
        'pb_utoriOkvira
        '
        Me.pb_utoriOkvira.Location = New System.Drawing.Point(626, 196)
        Me.pb_utoriOkvira.Name = "pb_utoriOkvira"
        Me.pb_utoriOkvira.Size = New System.Drawing.Size(200, 150)
        Me.pb_utoriOkvira.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_utoriOkvira.TabIndex = 52
        Me.pb_utoriOkvira.TabStop = False
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.GetRadioButton19)
        Me.panel2.Controls.Add(Me.GetRadioButton18)
        Me.panel2.Controls.Add(Me.GetOptionButton01)
        Me.panel2.Controls.Add(Me.GetOptionButton02)
        Me.panel2.Controls.Add(Me.GetOptionButton03)
        Me.panel2.Location = New System.Drawing.Point(6, 354)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(612, 92)
        Me.panel2.TabIndex = 53
        '
        'GetRadioButton19
        '
        Me.GetRadioButton19.Location = New System.Drawing.Point(6, 6)
        Me.GetRadioButton19.Name = "GetRadioButton19"
        Me.GetRadioButton19.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton19.TabIndex = 0
        Me.GetRadioButton19.Text = "GetRadioButton19"
        Me.GetRadioButton19.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton19.CheckedChanged, AddressOf Me.ApplyUtorRadio
        '
        'GetRadioButton18
        '
        Me.GetRadioButton18.Location = New System.Drawing.Point(6, 32)
        Me.GetRadioButton18.Name = "GetRadioButton18"
        Me.GetRadioButton18.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton18.TabIndex = 1
        Me.GetRadioButton18.Text = "GetRadioButton18"
        Me.GetRadioButton18.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton18.CheckedChanged, AddressOf Me.ApplyUtorRadioAlt
        '
        'GetOptionButton01
        '
        Me.GetOptionButton01.Location = New System.Drawing.Point(6, 58)
        Me.GetOptionButton01.Name = "GetOptionButton01"
        Me.GetOptionButton01.Size = New System.Drawing.Size(280, 20)
        Me.GetOptionButton01.TabIndex = 2
        Me.GetOptionButton01.Text = "GetOptionButton01"
        Me.GetOptionButton01.UseVisualStyleBackColor = True
        AddHandler Me.GetOptionButton01.CheckedChanged, AddressOf Me.ApplyUtorRadioFifth
        '
        'GetOptionButton02
        '
        Me.GetOptionButton02.Location = New System.Drawing.Point(306, 6)
        Me.GetOptionButton02.Name = "GetOptionButton02"
        Me.GetOptionButton02.Size = New System.Drawing.Size(280, 20)
        Me.GetOptionButton02.TabIndex = 3
        Me.GetOptionButton02.Text = "GetOptionButton02"
        Me.GetOptionButton02.UseVisualStyleBackColor = True
        AddHandler Me.GetOptionButton02.CheckedChanged, AddressOf Me.ApplyUtorRadioFourth
        '
        'GetOptionButton03
        '
        Me.GetOptionButton03.Location = New System.Drawing.Point(306, 32)
        Me.GetOptionButton03.Name = "GetOptionButton03"
        Me.GetOptionButton03.Size = New System.Drawing.Size(280, 20)
        Me.GetOptionButton03.TabIndex = 4
        Me.GetOptionButton03.Text = "GetOptionButton03"
        Me.GetOptionButton03.UseVisualStyleBackColor = True
        AddHandler Me.GetOptionButton03.CheckedChanged, AddressOf Me.ApplyUtorRadioThird
        '
        'InputBox19_Label
        '
        Me.InputBox19_Label.Location = New System.Drawing.Point(6, 9)
        Me.InputBox19_Label.Name = "InputBox19_Label"
        Me.InputBox19_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox19_Label.TabIndex = 0
        Me.InputBox19_Label.Text = "InputBox19"
        '
        'InputBox19
        '
        Me.InputBox19.Location = New System.Drawing.Point(136, 6)
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Size = New System.Drawing.Size(150, 20)
        Me.InputBox19.TabIndex = 1
        '
        'GetTextBox1_Label
        '
        Me.GetTextBox1_Label.Location = New System.Drawing.Point(6, 35)
        Me.GetTextBox1_Label.Name = "GetTextBox1_Label"
        Me.GetTextBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox1_Label.TabIndex = 2
        Me.GetTextBox1_Label.Text = "GetTextBox1"
        '
        'GetTextBox1
        '
        Me.GetTextBox1.Location = New System.Drawing.Point(136, 32)
        Me.GetTextBox1.Name = "GetTextBox1"
        Me.GetTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox1.TabIndex = 3
        AddHandler Me.GetTextBox1.TextChanged, AddressOf Me.OnJmValueChanged
        AddHandler Me.GetTextBox1.Leave, AddressOf Me.ApplyJmInput
        '
        'GetTextBox2_Label
        '
        Me.GetTextBox2_Label.Location = New System.Drawing.Point(6, 61)
        Me.GetTextBox2_Label.Name = "GetTextBox2_Label"
        Me.GetTextBox2_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox2_Label.TabIndex = 4
        Me.GetTextBox2_Label.Text = "GetTextBox2"
        '
        'GetTextBox2
        '
        Me.GetTextBox2.Location = New System.Drawing.Point(136, 58)
        Me.GetTextBox2.Name = "GetTextBox2"
        Me.GetTextBox2.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox2.TabIndex = 5
        AddHandler Me.GetTextBox2.TextChanged, AddressOf Me.OnJlValueChanged
        AddHandler Me.GetTextBox2.Leave, AddressOf Me.ApplyJlInput
        '
        'GetTextBox3_Label
        '
        Me.GetTextBox3_Label.Location = New System.Drawing.Point(6, 87)
        Me.GetTextBox3_Label.Name = "GetTextBox3_Label"
        Me.GetTextBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox3_Label.TabIndex = 6
        Me.GetTextBox3_Label.Text = "GetTextBox3"
        '
        'GetTextBox3
        '
        Me.GetTextBox3.Location = New System.Drawing.Point(136, 84)
        Me.GetTextBox3.Name = "GetTextBox3"
        Me.GetTextBox3.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox3.TabIndex = 7
        AddHandler Me.GetTextBox3.TextChanged, AddressOf Me.OnJkValueChanged
        AddHandler Me.GetTextBox3.Leave, AddressOf Me.ApplyJkInput
        '
        'DataTextBox6_Label
        '
        Me.DataTextBox6_Label.Location = New System.Drawing.Point(6, 113)
        Me.DataTextBox6_Label.Name = "DataTextBox6_Label"
        Me.DataTextBox6_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox6_Label.TabIndex = 8
        Me.DataTextBox6_Label.Text = "DataTextBox6"
        '
        'DataTextBox6
        '
        Me.DataTextBox6.Location = New System.Drawing.Point(136, 110)
        Me.DataTextBox6.Name = "DataTextBox6"
        Me.DataTextBox6.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox6.TabIndex = 9
        AddHandler Me.DataTextBox6.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeHundredE
        AddHandler Me.DataTextBox6.Leave, AddressOf Me.ApplyJfInput
        '
        'GetTextBox42_Label
        '
        Me.GetTextBox42_Label.Location = New System.Drawing.Point(6, 139)
        Me.GetTextBox42_Label.Name = "GetTextBox42_Label"
        Me.GetTextBox42_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox42_Label.TabIndex = 10
        Me.GetTextBox42_Label.Text = "GetTextBox42"
        '
        'GetTextBox42
        '
        Me.GetTextBox42.Location = New System.Drawing.Point(136, 136)
        Me.GetTextBox42.Name = "GetTextBox42"
        Me.GetTextBox42.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox42.TabIndex = 11
        AddHandler Me.GetTextBox42.TextChanged, AddressOf Me.OnKjValueChanged2
        AddHandler Me.GetTextBox42.Leave, AddressOf Me.OnKjValueChanged
        '
        'GetTextBox6_Label
        '
        Me.GetTextBox6_Label.Location = New System.Drawing.Point(6, 165)
        Me.GetTextBox6_Label.Name = "GetTextBox6_Label"
        Me.GetTextBox6_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox6_Label.TabIndex = 12
        Me.GetTextBox6_Label.Text = "GetTextBox6"
        '
        'GetTextBox6
        '
        Me.GetTextBox6.Location = New System.Drawing.Point(136, 162)
        Me.GetTextBox6.Name = "GetTextBox6"
        Me.GetTextBox6.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox6.TabIndex = 13
        AddHandler Me.GetTextBox6.TextChanged, AddressOf Me.OnJrValueChanged
        AddHandler Me.GetTextBox6.Leave, AddressOf Me.ApplyJrInputMirrored
        '
        'SetTextBox5_Label
        '
        Me.SetTextBox5_Label.Location = New System.Drawing.Point(6, 191)
        Me.SetTextBox5_Label.Name = "SetTextBox5_Label"
        Me.SetTextBox5_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetTextBox5_Label.TabIndex = 14
        Me.SetTextBox5_Label.Text = "SetTextBox5"
        '
        'SetTextBox5
        '
        Me.SetTextBox5.Location = New System.Drawing.Point(136, 188)
        Me.SetTextBox5.Name = "SetTextBox5"
        Me.SetTextBox5.Size = New System.Drawing.Size(150, 20)
        Me.SetTextBox5.TabIndex = 15
        '
        'SetTextBox72_Label
        '
        Me.SetTextBox72_Label.Location = New System.Drawing.Point(6, 217)
        Me.SetTextBox72_Label.Name = "SetTextBox72_Label"
        Me.SetTextBox72_Label.Size = New System.Drawing.Size(128, 17)
        Me.SetTextBox72_Label.TabIndex = 16
        Me.SetTextBox72_Label.Text = "SetTextBox72"
        '
        'SetTextBox72
        '
        Me.SetTextBox72.Location = New System.Drawing.Point(136, 214)
        Me.SetTextBox72.Name = "SetTextBox72"
        Me.SetTextBox72.Size = New System.Drawing.Size(150, 20)
        Me.SetTextBox72.TabIndex = 17
        '
        'GetTextBox8_Label
        '
        Me.GetTextBox8_Label.Location = New System.Drawing.Point(6, 243)
        Me.GetTextBox8_Label.Name = "GetTextBox8_Label"
        Me.GetTextBox8_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox8_Label.TabIndex = 18
        Me.GetTextBox8_Label.Text = "GetTextBox8"
        '
        'GetTextBox8
        '
        Me.GetTextBox8.Location = New System.Drawing.Point(136, 240)
        Me.GetTextBox8.Name = "GetTextBox8"
        Me.GetTextBox8.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox8.TabIndex = 19
        AddHandler Me.GetTextBox8.TextChanged, AddressOf Me.OnKhValueChanged2
        AddHandler Me.GetTextBox8.Leave, AddressOf Me.OnKhValueChanged
        '
        'GetTextBox122_Label
        '
        Me.GetTextBox122_Label.Location = New System.Drawing.Point(6, 269)
        Me.GetTextBox122_Label.Name = "GetTextBox122_Label"
        Me.GetTextBox122_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox122_Label.TabIndex = 20
        Me.GetTextBox122_Label.Text = "GetTextBox122"
        '
        'GetTextBox122
        '
        Me.GetTextBox122.Location = New System.Drawing.Point(136, 266)
        Me.GetTextBox122.Name = "GetTextBox122"
        Me.GetTextBox122.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox122.TabIndex = 21
        AddHandler Me.GetTextBox122.TextChanged, AddressOf Me.OnJqValueChanged
        AddHandler Me.GetTextBox122.Leave, AddressOf Me.ApplyJqInputMirrored
        '
        'GetTextBox13_Label
        '
        Me.GetTextBox13_Label.Location = New System.Drawing.Point(6, 295)
        Me.GetTextBox13_Label.Name = "GetTextBox13_Label"
        Me.GetTextBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox13_Label.TabIndex = 22
        Me.GetTextBox13_Label.Text = "GetTextBox13"
        '
        'GetTextBox13
        '
        Me.GetTextBox13.Location = New System.Drawing.Point(136, 292)
        Me.GetTextBox13.Name = "GetTextBox13"
        Me.GetTextBox13.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox13.TabIndex = 23
        AddHandler Me.GetTextBox13.TextChanged, AddressOf Me.OnJpValueChanged
        AddHandler Me.GetTextBox13.Leave, AddressOf Me.ApplyJpInputMirrored
        '
        'GetTextBox14_Label
        '
        Me.GetTextBox14_Label.Location = New System.Drawing.Point(6, 321)
        Me.GetTextBox14_Label.Name = "GetTextBox14_Label"
        Me.GetTextBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox14_Label.TabIndex = 24
        Me.GetTextBox14_Label.Text = "GetTextBox14"
        '
        'GetTextBox14
        '
        Me.GetTextBox14.Location = New System.Drawing.Point(136, 318)
        Me.GetTextBox14.Name = "GetTextBox14"
        Me.GetTextBox14.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox14.TabIndex = 25
        AddHandler Me.GetTextBox14.TextChanged, AddressOf Me.OnJoValueChanged
        AddHandler Me.GetTextBox14.Leave, AddressOf Me.ApplyJoInputMirrored
        '
        'GetTextBox9_Label
        '
        Me.GetTextBox9_Label.Location = New System.Drawing.Point(6, 347)
        Me.GetTextBox9_Label.Name = "GetTextBox9_Label"
        Me.GetTextBox9_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox9_Label.TabIndex = 26
        Me.GetTextBox9_Label.Text = "GetTextBox9"
        '
        'GetTextBox9
        '
        Me.GetTextBox9.Location = New System.Drawing.Point(136, 344)
        Me.GetTextBox9.Name = "GetTextBox9"
        Me.GetTextBox9.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox9.TabIndex = 27
        AddHandler Me.GetTextBox9.TextChanged, AddressOf Me.OnKaValueChanged2
        AddHandler Me.GetTextBox9.Leave, AddressOf Me.OnKaValueChanged
        '
        'GetTextBox10_Label
        '
        Me.GetTextBox10_Label.Location = New System.Drawing.Point(6, 373)
        Me.GetTextBox10_Label.Name = "GetTextBox10_Label"
        Me.GetTextBox10_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox10_Label.TabIndex = 28
        Me.GetTextBox10_Label.Text = "GetTextBox10"
        '
        'GetTextBox10
        '
        Me.GetTextBox10.Location = New System.Drawing.Point(136, 370)
        Me.GetTextBox10.Name = "GetTextBox10"
        Me.GetTextBox10.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox10.TabIndex = 29
        AddHandler Me.GetTextBox10.TextChanged, AddressOf Me.OnJzValueChanged
        AddHandler Me.GetTextBox10.Leave, AddressOf Me.ApplyJzInputMirrored
        '
        'GetTextBox15_Label
        '
        Me.GetTextBox15_Label.Location = New System.Drawing.Point(6, 399)
        Me.GetTextBox15_Label.Name = "GetTextBox15_Label"
        Me.GetTextBox15_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox15_Label.TabIndex = 30
        Me.GetTextBox15_Label.Text = "GetTextBox15"
        '
        'GetTextBox15
        '
        Me.GetTextBox15.Location = New System.Drawing.Point(136, 396)
        Me.GetTextBox15.Name = "GetTextBox15"
        Me.GetTextBox15.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox15.TabIndex = 31
        AddHandler Me.GetTextBox15.TextChanged, AddressOf Me.OnJnValueChanged
        AddHandler Me.GetTextBox15.Leave, AddressOf Me.ApplyJnInputMirrored
        '
        'GetTextBox11_Label
        '
        Me.GetTextBox11_Label.Location = New System.Drawing.Point(6, 425)
        Me.GetTextBox11_Label.Name = "GetTextBox11_Label"
        Me.GetTextBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox11_Label.TabIndex = 32
        Me.GetTextBox11_Label.Text = "GetTextBox11"
        '
        'GetTextBox11
        '
        Me.GetTextBox11.Location = New System.Drawing.Point(136, 422)
        Me.GetTextBox11.Name = "GetTextBox11"
        Me.GetTextBox11.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox11.TabIndex = 33
        AddHandler Me.GetTextBox11.TextChanged, AddressOf Me.OnJyValueChanged
        AddHandler Me.GetTextBox11.Leave, AddressOf Me.ApplyJyInputMirrored
        '
        'GetTextBox16_Label
        '
        Me.GetTextBox16_Label.Location = New System.Drawing.Point(6, 451)
        Me.GetTextBox16_Label.Name = "GetTextBox16_Label"
        Me.GetTextBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetTextBox16_Label.TabIndex = 34
        Me.GetTextBox16_Label.Text = "GetTextBox16"
        '
        'GetTextBox16
        '
        Me.GetTextBox16.Location = New System.Drawing.Point(136, 448)
        Me.GetTextBox16.Name = "GetTextBox16"
        Me.GetTextBox16.Size = New System.Drawing.Size(150, 20)
        Me.GetTextBox16.TabIndex = 35
        AddHandler Me.GetTextBox16.TextChanged, AddressOf Me.OnJaValueChanged
        AddHandler Me.GetTextBox16.Leave, AddressOf Me.ApplyJaInput
        '
        'InputBox012_Label
        '
        Me.InputBox012_Label.Location = New System.Drawing.Point(6, 477)
        Me.InputBox012_Label.Name = "InputBox012_Label"
        Me.InputBox012_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox012_Label.TabIndex = 36
        Me.InputBox012_Label.Text = "InputBox012"
        '
        'InputBox012
        '
        Me.InputBox012.Location = New System.Drawing.Point(136, 474)
        Me.InputBox012.Name = "InputBox012"
        Me.InputBox012.Size = New System.Drawing.Size(150, 20)
        Me.InputBox012.TabIndex = 37
        AddHandler Me.InputBox012.TextChanged, AddressOf Me.OnJbValueChanged
        AddHandler Me.InputBox012.Leave, AddressOf Me.ApplyJbInputMirrored
        '
        'InputBox02_Label
        '
        Me.InputBox02_Label.Location = New System.Drawing.Point(6, 503)
        Me.InputBox02_Label.Name = "InputBox02_Label"
        Me.InputBox02_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox02_Label.TabIndex = 38
        Me.InputBox02_Label.Text = "InputBox02"
        '
        'InputBox02
        '
        Me.InputBox02.Location = New System.Drawing.Point(136, 500)
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Size = New System.Drawing.Size(150, 20)
        Me.InputBox02.TabIndex = 39
        AddHandler Me.InputBox02.TextChanged, AddressOf Me.OnIzValueChanged
        AddHandler Me.InputBox02.Leave, AddressOf Me.ApplyIzInput
        '
        'AuxTextBox11_Label
        '
        Me.AuxTextBox11_Label.Location = New System.Drawing.Point(6, 555)
        Me.AuxTextBox11_Label.Name = "AuxTextBox11_Label"
        Me.AuxTextBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.AuxTextBox11_Label.TabIndex = 42
        Me.AuxTextBox11_Label.Text = "AuxTextBox11"
        '
        'AuxTextBox11
        '
        Me.AuxTextBox11.Location = New System.Drawing.Point(136, 552)
        Me.AuxTextBox11.Name = "AuxTextBox11"
        Me.AuxTextBox11.Size = New System.Drawing.Size(150, 20)
        Me.AuxTextBox11.TabIndex = 43
        '
        'tbDin3_Label
        '
        Me.tbDin3_Label.Location = New System.Drawing.Point(6, 581)
        Me.tbDin3_Label.Name = "tbDin3_Label"
        Me.tbDin3_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbDin3_Label.TabIndex = 44
        Me.tbDin3_Label.Text = "tbDin3"
        '
        'tbDin3
        '
        Me.tbDin3.Location = New System.Drawing.Point(136, 578)
        Me.tbDin3.Name = "tbDin3"
        Me.tbDin3.Size = New System.Drawing.Size(150, 20)
        Me.tbDin3.TabIndex = 45
        AddHandler Me.tbDin3.TextChanged, AddressOf Me.OnKsThirdChanged2
        AddHandler Me.tbDin3.Leave, AddressOf Me.OnKsThirdChanged
        '
        'InputBox062_Label
        '
        Me.InputBox062_Label.Location = New System.Drawing.Point(6, 607)
        Me.InputBox062_Label.Name = "InputBox062_Label"
        Me.InputBox062_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox062_Label.TabIndex = 46
        Me.InputBox062_Label.Text = "InputBox062"
        '
        'InputBox062
        '
        Me.InputBox062.Location = New System.Drawing.Point(136, 604)
        Me.InputBox062.Name = "InputBox062"
        Me.InputBox062.Size = New System.Drawing.Size(150, 20)
        Me.InputBox062.TabIndex = 47
        AddHandler Me.InputBox062.TextChanged, AddressOf Me.OnKsSecondChanged2
        AddHandler Me.InputBox062.Leave, AddressOf Me.OnKsSecondChanged
        '
        'tbDin1_Label
        '
        Me.tbDin1_Label.Location = New System.Drawing.Point(306, 9)
        Me.tbDin1_Label.Name = "tbDin1_Label"
        Me.tbDin1_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbDin1_Label.TabIndex = 48
        Me.tbDin1_Label.Text = "tbDin1"
        '
        'tbDin1
        '
        Me.tbDin1.Location = New System.Drawing.Point(436, 6)
        Me.tbDin1.Name = "tbDin1"
        Me.tbDin1.Size = New System.Drawing.Size(150, 20)
        Me.tbDin1.TabIndex = 49
        AddHandler Me.tbDin1.TextChanged, AddressOf Me.OnKsFirstChanged2
        AddHandler Me.tbDin1.Leave, AddressOf Me.OnKsFirstChanged
        '
        'InputBox082_Label
        '
        Me.InputBox082_Label.Location = New System.Drawing.Point(306, 35)
        Me.InputBox082_Label.Name = "InputBox082_Label"
        Me.InputBox082_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox082_Label.TabIndex = 50
        Me.InputBox082_Label.Text = "InputBox082"
        '
        'InputBox082
        '
        Me.InputBox082.Location = New System.Drawing.Point(436, 32)
        Me.InputBox082.Name = "InputBox082"
        Me.InputBox082.Size = New System.Drawing.Size(150, 20)
        Me.InputBox082.TabIndex = 51
        AddHandler Me.InputBox082.TextChanged, AddressOf Me.OnKtThirdChanged2
        AddHandler Me.InputBox082.Leave, AddressOf Me.OnKtThirdChanged
        '
        'InputBox092_Label
        '
        Me.InputBox092_Label.Location = New System.Drawing.Point(306, 61)
        Me.InputBox092_Label.Name = "InputBox092_Label"
        Me.InputBox092_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox092_Label.TabIndex = 52
        Me.InputBox092_Label.Text = "InputBox092"
        '
        'InputBox092
        '
        Me.InputBox092.Location = New System.Drawing.Point(436, 58)
        Me.InputBox092.Name = "InputBox092"
        Me.InputBox092.Size = New System.Drawing.Size(150, 20)
        Me.InputBox092.TabIndex = 53
        AddHandler Me.InputBox092.TextChanged, AddressOf Me.OnKtSecondChanged2
        AddHandler Me.InputBox092.Leave, AddressOf Me.OnKtSecondChanged
        '
        'InputBox102_Label
        '
        Me.InputBox102_Label.Location = New System.Drawing.Point(306, 87)
        Me.InputBox102_Label.Name = "InputBox102_Label"
        Me.InputBox102_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox102_Label.TabIndex = 54
        Me.InputBox102_Label.Text = "InputBox102"
        '
        'InputBox102
        '
        Me.InputBox102.Location = New System.Drawing.Point(436, 84)
        Me.InputBox102.Name = "InputBox102"
        Me.InputBox102.Size = New System.Drawing.Size(150, 20)
        Me.InputBox102.TabIndex = 55
        AddHandler Me.InputBox102.TextChanged, AddressOf Me.OnKtFirstChanged2
        AddHandler Me.InputBox102.Leave, AddressOf Me.OnKtFirstChanged
        '
        'InputBox11_Label
        '
        Me.InputBox11_Label.Location = New System.Drawing.Point(306, 113)
        Me.InputBox11_Label.Name = "InputBox11_Label"
        Me.InputBox11_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox11_Label.TabIndex = 56
        Me.InputBox11_Label.Text = "InputBox11"
        '
        'InputBox11
        '
        Me.InputBox11.Location = New System.Drawing.Point(436, 110)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Size = New System.Drawing.Size(150, 20)
        Me.InputBox11.TabIndex = 57
        AddHandler Me.InputBox11.TextChanged, AddressOf Me.OnKuThirdChanged2
        AddHandler Me.InputBox11.Leave, AddressOf Me.OnKuThirdChanged
        '
        'InputBox122_Label
        '
        Me.InputBox122_Label.Location = New System.Drawing.Point(306, 139)
        Me.InputBox122_Label.Name = "InputBox122_Label"
        Me.InputBox122_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox122_Label.TabIndex = 58
        Me.InputBox122_Label.Text = "InputBox122"
        '
        'InputBox122
        '
        Me.InputBox122.Location = New System.Drawing.Point(436, 136)
        Me.InputBox122.Name = "InputBox122"
        Me.InputBox122.Size = New System.Drawing.Size(150, 20)
        Me.InputBox122.TabIndex = 59
        AddHandler Me.InputBox122.TextChanged, AddressOf Me.OnKuSecondChanged2
        AddHandler Me.InputBox122.Leave, AddressOf Me.OnKuSecondChanged
        '
        'InputBox13_Label
        '
        Me.InputBox13_Label.Location = New System.Drawing.Point(306, 165)
        Me.InputBox13_Label.Name = "InputBox13_Label"
        Me.InputBox13_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox13_Label.TabIndex = 60
        Me.InputBox13_Label.Text = "InputBox13"
        '
        'InputBox13
        '
        Me.InputBox13.Location = New System.Drawing.Point(436, 162)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Size = New System.Drawing.Size(150, 20)
        Me.InputBox13.TabIndex = 61
        AddHandler Me.InputBox13.TextChanged, AddressOf Me.OnKuFirstChanged2
        AddHandler Me.InputBox13.Leave, AddressOf Me.OnKuFirstChanged
        '
        'InputBox142_Label
        '
        Me.InputBox142_Label.Location = New System.Drawing.Point(306, 191)
        Me.InputBox142_Label.Name = "InputBox142_Label"
        Me.InputBox142_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox142_Label.TabIndex = 62
        Me.InputBox142_Label.Text = "InputBox142"
        '
        'InputBox142
        '
        Me.InputBox142.Location = New System.Drawing.Point(436, 188)
        Me.InputBox142.Name = "InputBox142"
        Me.InputBox142.Size = New System.Drawing.Size(150, 20)
        Me.InputBox142.TabIndex = 63
        AddHandler Me.InputBox142.TextChanged, AddressOf Me.OnKwThirdChanged2
        AddHandler Me.InputBox142.Leave, AddressOf Me.OnKwThirdChanged
        '
        'tbl3_Label
        '
        Me.tbl3_Label.Location = New System.Drawing.Point(306, 217)
        Me.tbl3_Label.Name = "tbl3_Label"
        Me.tbl3_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbl3_Label.TabIndex = 64
        Me.tbl3_Label.Text = "tbl3"
        '
        'tbl3
        '
        Me.tbl3.Location = New System.Drawing.Point(436, 214)
        Me.tbl3.Name = "tbl3"
        Me.tbl3.Size = New System.Drawing.Size(150, 20)
        Me.tbl3.TabIndex = 65
        AddHandler Me.tbl3.TextChanged, AddressOf Me.OnKvThirdChanged2
        AddHandler Me.tbl3.Leave, AddressOf Me.OnKvThirdChanged
        '
        'InputBox16_Label
        '
        Me.InputBox16_Label.Location = New System.Drawing.Point(306, 243)
        Me.InputBox16_Label.Name = "InputBox16_Label"
        Me.InputBox16_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox16_Label.TabIndex = 66
        Me.InputBox16_Label.Text = "InputBox16"
        '
        'InputBox16
        '
        Me.InputBox16.Location = New System.Drawing.Point(436, 240)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Size = New System.Drawing.Size(150, 20)
        Me.InputBox16.TabIndex = 67
        AddHandler Me.InputBox16.TextChanged, AddressOf Me.OnKwSecondChanged2
        AddHandler Me.InputBox16.Leave, AddressOf Me.OnKwSecondChanged
        '
        'InputBox17_Label
        '
        Me.InputBox17_Label.Location = New System.Drawing.Point(306, 269)
        Me.InputBox17_Label.Name = "InputBox17_Label"
        Me.InputBox17_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox17_Label.TabIndex = 68
        Me.InputBox17_Label.Text = "InputBox17"
        '
        'InputBox17
        '
        Me.InputBox17.Location = New System.Drawing.Point(436, 266)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Size = New System.Drawing.Size(150, 20)
        Me.InputBox17.TabIndex = 69
        AddHandler Me.InputBox17.TextChanged, AddressOf Me.OnKvSecondChanged2
        AddHandler Me.InputBox17.Leave, AddressOf Me.OnKvSecondChanged
        '
        'InputBox18_Label
        '
        Me.InputBox18_Label.Location = New System.Drawing.Point(306, 295)
        Me.InputBox18_Label.Name = "InputBox18_Label"
        Me.InputBox18_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox18_Label.TabIndex = 70
        Me.InputBox18_Label.Text = "InputBox18"
        '
        'InputBox18
        '
        Me.InputBox18.Location = New System.Drawing.Point(436, 292)
        Me.InputBox18.Name = "InputBox18"
        Me.InputBox18.Size = New System.Drawing.Size(150, 20)
        Me.InputBox18.TabIndex = 71
        AddHandler Me.InputBox18.TextChanged, AddressOf Me.OnKwFirstChanged2
        AddHandler Me.InputBox18.Leave, AddressOf Me.OnKwFirstChanged
        '
        'tbl1_Label
        '
        Me.tbl1_Label.Location = New System.Drawing.Point(306, 321)
        Me.tbl1_Label.Name = "tbl1_Label"
        Me.tbl1_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbl1_Label.TabIndex = 72
        Me.tbl1_Label.Text = "tbl1"
        '
        'tbl1
        '
        Me.tbl1.Location = New System.Drawing.Point(436, 318)
        Me.tbl1.Name = "tbl1"
        Me.tbl1.Size = New System.Drawing.Size(150, 20)
        Me.tbl1.TabIndex = 73
        AddHandler Me.tbl1.TextChanged, AddressOf Me.OnKvFirstChanged2
        AddHandler Me.tbl1.Leave, AddressOf Me.OnKvFirstChanged
        '
        'InputBox20_Label
        '
        Me.InputBox20_Label.Location = New System.Drawing.Point(306, 347)
        Me.InputBox20_Label.Name = "InputBox20_Label"
        Me.InputBox20_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox20_Label.TabIndex = 74
        Me.InputBox20_Label.Text = "InputBox20"
        '
        'InputBox20
        '
        Me.InputBox20.Location = New System.Drawing.Point(436, 344)
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Size = New System.Drawing.Size(150, 20)
        Me.InputBox20.TabIndex = 75
        AddHandler Me.InputBox20.TextChanged, AddressOf Me.OnKzValueChanged2
        AddHandler Me.InputBox20.Leave, AddressOf Me.OnKzValueChanged
        '
        'InputBox21_Label
        '
        Me.InputBox21_Label.Location = New System.Drawing.Point(306, 373)
        Me.InputBox21_Label.Name = "InputBox21_Label"
        Me.InputBox21_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox21_Label.TabIndex = 76
        Me.InputBox21_Label.Text = "InputBox21"
        '
        'InputBox21
        '
        Me.InputBox21.Location = New System.Drawing.Point(436, 370)
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Size = New System.Drawing.Size(150, 20)
        Me.InputBox21.TabIndex = 77
        AddHandler Me.InputBox21.TextChanged, AddressOf Me.OnLaValueChanged2
        AddHandler Me.InputBox21.Leave, AddressOf Me.OnLaValueChanged
        '
        'DataTextBox1_Label
        '
        Me.DataTextBox1_Label.Location = New System.Drawing.Point(306, 399)
        Me.DataTextBox1_Label.Name = "DataTextBox1_Label"
        Me.DataTextBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox1_Label.TabIndex = 78
        Me.DataTextBox1_Label.Text = "DataTextBox1"
        '
        'DataTextBox1
        '
        Me.DataTextBox1.Location = New System.Drawing.Point(436, 396)
        Me.DataTextBox1.Name = "DataTextBox1"
        Me.DataTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox1.TabIndex = 79
        AddHandler Me.DataTextBox1.TextChanged, AddressOf Me.OnKrValueChanged2
        AddHandler Me.DataTextBox1.Leave, AddressOf Me.OnKrValueChanged
        '
        'DataTextBox2_Label
        '
        Me.DataTextBox2_Label.Location = New System.Drawing.Point(306, 425)
        Me.DataTextBox2_Label.Name = "DataTextBox2_Label"
        Me.DataTextBox2_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox2_Label.TabIndex = 80
        Me.DataTextBox2_Label.Text = "DataTextBox2"
        '
        'DataTextBox2
        '
        Me.DataTextBox2.Location = New System.Drawing.Point(436, 422)
        Me.DataTextBox2.Name = "DataTextBox2"
        Me.DataTextBox2.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox2.TabIndex = 81
        AddHandler Me.DataTextBox2.TextChanged, AddressOf Me.OnKqValueChanged2
        AddHandler Me.DataTextBox2.Leave, AddressOf Me.OnKqValueChanged
        '
        'DataTextBox3_Label
        '
        Me.DataTextBox3_Label.Location = New System.Drawing.Point(306, 451)
        Me.DataTextBox3_Label.Name = "DataTextBox3_Label"
        Me.DataTextBox3_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox3_Label.TabIndex = 82
        Me.DataTextBox3_Label.Text = "DataTextBox3"
        '
        'DataTextBox3
        '
        Me.DataTextBox3.Location = New System.Drawing.Point(436, 448)
        Me.DataTextBox3.Name = "DataTextBox3"
        Me.DataTextBox3.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox3.TabIndex = 83
        AddHandler Me.DataTextBox3.TextChanged, AddressOf Me.OnKpValueChanged2
        AddHandler Me.DataTextBox3.Leave, AddressOf Me.OnKpValueChanged
        '
        'DataTextBox4_Label
        '
        Me.DataTextBox4_Label.Location = New System.Drawing.Point(306, 477)
        Me.DataTextBox4_Label.Name = "DataTextBox4_Label"
        Me.DataTextBox4_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox4_Label.TabIndex = 84
        Me.DataTextBox4_Label.Text = "DataTextBox4"
        '
        'DataTextBox4
        '
        Me.DataTextBox4.Location = New System.Drawing.Point(436, 474)
        Me.DataTextBox4.Name = "DataTextBox4"
        Me.DataTextBox4.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox4.TabIndex = 85
        '
        'DataTextBox5_Label
        '
        Me.DataTextBox5_Label.Location = New System.Drawing.Point(306, 503)
        Me.DataTextBox5_Label.Name = "DataTextBox5_Label"
        Me.DataTextBox5_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox5_Label.TabIndex = 86
        Me.DataTextBox5_Label.Text = "DataTextBox5"
        '
        'DataTextBox5
        '
        Me.DataTextBox5.Location = New System.Drawing.Point(436, 500)
        Me.DataTextBox5.Name = "DataTextBox5"
        Me.DataTextBox5.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox5.TabIndex = 87
        '
        'DataTextBox7_Label
        '
        Me.DataTextBox7_Label.Location = New System.Drawing.Point(306, 529)
        Me.DataTextBox7_Label.Name = "DataTextBox7_Label"
        Me.DataTextBox7_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataTextBox7_Label.TabIndex = 88
        Me.DataTextBox7_Label.Text = "DataTextBox7"
        '
        'DataTextBox7
        '
        Me.DataTextBox7.Location = New System.Drawing.Point(436, 526)
        Me.DataTextBox7.Name = "DataTextBox7"
        Me.DataTextBox7.Size = New System.Drawing.Size(150, 20)
        Me.DataTextBox7.TabIndex = 89
        AddHandler Me.DataTextBox7.TextChanged, AddressOf Me.ReadDoubleHundredthToThreeThousand2
        AddHandler Me.DataTextBox7.Leave, AddressOf Me.ApplyIyInput
        '
        'DataLabel11
        '
        Me.DataLabel11.Location = New System.Drawing.Point(306, 552)
        Me.DataLabel11.Name = "DataLabel11"
        Me.DataLabel11.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel11.TabIndex = 90
        Me.DataLabel11.Text = "DataLabel11"
        '
        'DataLabel14
        '
        Me.DataLabel14.Location = New System.Drawing.Point(306, 578)
        Me.DataLabel14.Name = "DataLabel14"
        Me.DataLabel14.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel14.TabIndex = 91
        Me.DataLabel14.Text = "DataLabel14"
        '
        'DataComboBox1_Label
        '
        Me.DataComboBox1_Label.Location = New System.Drawing.Point(306, 607)
        Me.DataComboBox1_Label.Name = "DataComboBox1_Label"
        Me.DataComboBox1_Label.Size = New System.Drawing.Size(128, 17)
        Me.DataComboBox1_Label.TabIndex = 92
        Me.DataComboBox1_Label.Text = "DataComboBox1"
        '
        'DataComboBox1
        '
        Me.DataComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataComboBox1.FormattingEnabled = True
        Me.DataComboBox1.Location = New System.Drawing.Point(436, 604)
        Me.DataComboBox1.Name = "DataComboBox1"
        Me.DataComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.DataComboBox1.TabIndex = 93
        AddHandler Me.DataComboBox1.SelectedIndexChanged, AddressOf Me.ApplyClipPlacement
        '
        'DataLabel12
        '
        Me.DataLabel12.Location = New System.Drawing.Point(606, 6)
        Me.DataLabel12.Name = "DataLabel12"
        Me.DataLabel12.Size = New System.Drawing.Size(280, 20)
        Me.DataLabel12.TabIndex = 94
        Me.DataLabel12.Text = "DataLabel12"
        '
        'InputBox12_Label
        '
        Me.InputBox12_Label.Location = New System.Drawing.Point(606, 87)
        Me.InputBox12_Label.Name = "InputBox12_Label"
        Me.InputBox12_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox12_Label.TabIndex = 99
        Me.InputBox12_Label.Text = "InputBox12"
        '
        'InputBox12
        '
        Me.InputBox12.Location = New System.Drawing.Point(736, 84)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Size = New System.Drawing.Size(150, 20)
        Me.InputBox12.TabIndex = 100
        '
        'InfoLabel112
        '
        Me.InfoLabel112.Location = New System.Drawing.Point(606, 110)
        Me.InfoLabel112.Name = "InfoLabel112"
        Me.InfoLabel112.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel112.TabIndex = 101
        Me.InfoLabel112.Text = "InfoLabel112"
        '
        'InfoLabel102
        '
        Me.InfoLabel102.Location = New System.Drawing.Point(606, 136)
        Me.InfoLabel102.Name = "InfoLabel102"
        Me.InfoLabel102.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel102.TabIndex = 102
        Me.InfoLabel102.Text = "InfoLabel102"
        '
        'InputBox14_Label
        '
        Me.InputBox14_Label.Location = New System.Drawing.Point(606, 165)
        Me.InputBox14_Label.Name = "InputBox14_Label"
        Me.InputBox14_Label.Size = New System.Drawing.Size(128, 17)
        Me.InputBox14_Label.TabIndex = 103
        Me.InputBox14_Label.Text = "InputBox14"
        '
        'InputBox14
        '
        Me.InputBox14.Location = New System.Drawing.Point(736, 162)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Size = New System.Drawing.Size(150, 20)
        Me.InputBox14.TabIndex = 104
        '
        'ix_TextBox_Label
        '
        Me.ix_TextBox_Label.Location = New System.Drawing.Point(606, 191)
        Me.ix_TextBox_Label.Name = "ix_TextBox_Label"
        Me.ix_TextBox_Label.Size = New System.Drawing.Size(128, 17)
        Me.ix_TextBox_Label.TabIndex = 105
        Me.ix_TextBox_Label.Text = "ix"
        '
        'ix_TextBox
        '
        Me.ix_TextBox.Location = New System.Drawing.Point(736, 188)
        Me.ix_TextBox.Name = "ix_TextBox"
        Me.ix_TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ix_TextBox.TabIndex = 106
        '
        'OptionCheck01
        '
        Me.OptionCheck01.Location = New System.Drawing.Point(606, 214)
        Me.OptionCheck01.Name = "OptionCheck01"
        Me.OptionCheck01.Size = New System.Drawing.Size(280, 20)
        Me.OptionCheck01.TabIndex = 107
        Me.OptionCheck01.Text = "OptionCheck01"
        Me.OptionCheck01.UseVisualStyleBackColor = True
        AddHandler Me.OptionCheck01.CheckedChanged, AddressOf Me.OnVodenjeKlipaCheckChanged
        '
        'InfoLabel092
        '
        Me.InfoLabel092.Location = New System.Drawing.Point(606, 240)
        Me.InfoLabel092.Name = "InfoLabel092"
        Me.InfoLabel092.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel092.TabIndex = 108
        Me.InfoLabel092.Text = "InfoLabel092"
        '
        'InfoLabel082
        '
        Me.InfoLabel082.Location = New System.Drawing.Point(606, 266)
        Me.InfoLabel082.Name = "InfoLabel082"
        Me.InfoLabel082.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel082.TabIndex = 109
        Me.InfoLabel082.Text = "InfoLabel082"
        '
        'InfoLabel072
        '
        Me.InfoLabel072.Location = New System.Drawing.Point(606, 292)
        Me.InfoLabel072.Name = "InfoLabel072"
        Me.InfoLabel072.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel072.TabIndex = 110
        Me.InfoLabel072.Text = "InfoLabel072"
        '
        'InfoLabel062
        '
        Me.InfoLabel062.Location = New System.Drawing.Point(606, 318)
        Me.InfoLabel062.Name = "InfoLabel062"
        Me.InfoLabel062.Size = New System.Drawing.Size(280, 20)
        Me.InfoLabel062.TabIndex = 111
        Me.InfoLabel062.Text = "InfoLabel062"
        '
        'PotrA_ctrl_Label
        '
        Me.PotrA_ctrl_Label.Location = New System.Drawing.Point(606, 347)
        Me.PotrA_ctrl_Label.Name = "PotrA_ctrl_Label"
        Me.PotrA_ctrl_Label.Size = New System.Drawing.Size(128, 17)
        Me.PotrA_ctrl_Label.TabIndex = 112
        Me.PotrA_ctrl_Label.Text = "PotrA_ctrl"
        '
        'PotrA_ctrl
        '
        Me.PotrA_ctrl.Location = New System.Drawing.Point(736, 344)
        Me.PotrA_ctrl.Name = "PotrA_ctrl"
        Me.PotrA_ctrl.Size = New System.Drawing.Size(150, 20)
        Me.PotrA_ctrl.TabIndex = 113
        AddHandler Me.PotrA_ctrl.TextChanged, AddressOf Me.ReadDoubleZeroToFiveThousand2
        AddHandler Me.PotrA_ctrl.Leave, AddressOf Me.ApplyJgInput
        '
        'tbMk2_Label
        '
        Me.tbMk2_Label.Location = New System.Drawing.Point(606, 373)
        Me.tbMk2_Label.Name = "tbMk2_Label"
        Me.tbMk2_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbMk2_Label.TabIndex = 114
        Me.tbMk2_Label.Text = "tbMk2"
        '
        'tbMk2
        '
        Me.tbMk2.Location = New System.Drawing.Point(736, 370)
        Me.tbMk2.Name = "tbMk2"
        Me.tbMk2.Size = New System.Drawing.Size(150, 20)
        Me.tbMk2.TabIndex = 115
        AddHandler Me.tbMk2.TextChanged, AddressOf Me.OnKbValueChanged2
        AddHandler Me.tbMk2.Leave, AddressOf Me.OnKbValueChanged
        '
        'tbMvr_Label
        '
        Me.tbMvr_Label.Location = New System.Drawing.Point(606, 399)
        Me.tbMvr_Label.Name = "tbMvr_Label"
        Me.tbMvr_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbMvr_Label.TabIndex = 116
        Me.tbMvr_Label.Text = "tbMvr"
        '
        'tbMvr
        '
        Me.tbMvr.Location = New System.Drawing.Point(736, 396)
        Me.tbMvr.Name = "tbMvr"
        Me.tbMvr.Size = New System.Drawing.Size(150, 20)
        Me.tbMvr.TabIndex = 117
        AddHandler Me.tbMvr.TextChanged, AddressOf Me.OnKiValueChanged2
        AddHandler Me.tbMvr.Leave, AddressOf Me.OnKiValueChanged
        '
        'tbL_Label
        '
        Me.tbL_Label.Location = New System.Drawing.Point(606, 425)
        Me.tbL_Label.Name = "tbL_Label"
        Me.tbL_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbL_Label.TabIndex = 118
        Me.tbL_Label.Text = "tbL"
        '
        'tbL
        '
        Me.tbL.Location = New System.Drawing.Point(736, 422)
        Me.tbL.Name = "tbL"
        Me.tbL.Size = New System.Drawing.Size(150, 20)
        Me.tbL.TabIndex = 119
        AddHandler Me.tbL.TextChanged, AddressOf Me.OnLbValueChanged2
        AddHandler Me.tbL.Leave, AddressOf Me.OnLbValueChanged
        '
        'tbDph_Label
        '
        Me.tbDph_Label.Location = New System.Drawing.Point(606, 451)
        Me.tbDph_Label.Name = "tbDph_Label"
        Me.tbDph_Label.Size = New System.Drawing.Size(128, 17)
        Me.tbDph_Label.TabIndex = 120
        Me.tbDph_Label.Text = "tbDph"
        '
        'tbDph
        '
        Me.tbDph.Location = New System.Drawing.Point(736, 448)
        Me.tbDph.Name = "tbDph"
        Me.tbDph.Size = New System.Drawing.Size(150, 20)
        Me.tbDph.TabIndex = 121
        AddHandler Me.tbDph.TextChanged, AddressOf Me.OnJiValueChanged2
        AddHandler Me.tbDph.Leave, AddressOf Me.OnJiValueChanged
        '
        'GetComboBox42_Label
        '
        Me.GetComboBox42_Label.Location = New System.Drawing.Point(606, 477)
        Me.GetComboBox42_Label.Name = "GetComboBox42_Label"
        Me.GetComboBox42_Label.Size = New System.Drawing.Size(128, 17)
        Me.GetComboBox42_Label.TabIndex = 122
        Me.GetComboBox42_Label.Text = "GetComboBox42"
        '
        'GetComboBox42
        '
        Me.GetComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox42.FormattingEnabled = True
        Me.GetComboBox42.Location = New System.Drawing.Point(736, 474)
        Me.GetComboBox42.Name = "GetComboBox42"
        Me.GetComboBox42.Size = New System.Drawing.Size(150, 21)
        Me.GetComboBox42.TabIndex = 123
        '
        'TextBox42_Label
        '
        Me.TextBox42_Label.Location = New System.Drawing.Point(606, 503)
        Me.TextBox42_Label.Name = "TextBox42_Label"
        Me.TextBox42_Label.Size = New System.Drawing.Size(128, 17)
        Me.TextBox42_Label.TabIndex = 124
        Me.TextBox42_Label.Text = "TextBox42"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(736, 500)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(150, 20)
        Me.TextBox42.TabIndex = 125
        '
        'Label302
        '
        Me.Label302.Location = New System.Drawing.Point(606, 604)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(280, 20)
        Me.Label302.TabIndex = 132
        Me.Label302.Text = "Label302"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(906, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(280, 20)
        Me.Label29.TabIndex = 133
        Me.Label29.Text = "Label29"
        '
        'label27
        '
        Me.label27.Location = New System.Drawing.Point(906, 32)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(280, 20)
        Me.label27.TabIndex = 134
        Me.label27.Text = "label27"
        '
        'label202
        '
        Me.label202.Location = New System.Drawing.Point(906, 58)
        Me.label202.Name = "label202"
        Me.label202.Size = New System.Drawing.Size(280, 20)
        Me.label202.TabIndex = 135
        Me.label202.Text = "label202"
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(906, 84)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(280, 20)
        Me.Label282.TabIndex = 136
        Me.Label282.Text = "Label282"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(906, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(280, 20)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "Label19"
        '
        'Label262
        '
        Me.Label262.Location = New System.Drawing.Point(906, 136)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(280, 20)
        Me.Label262.TabIndex = 138
        Me.Label262.Text = "Label262"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(906, 162)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(280, 20)
        Me.Label18.TabIndex = 139
        Me.Label18.Text = "Label18"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(906, 188)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(280, 20)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "Label12"
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(906, 214)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(280, 20)
        Me.Label112.TabIndex = 141
        Me.Label112.Text = "Label112"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(906, 240)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(280, 20)
        Me.Label24.TabIndex = 142
        Me.Label24.Text = "Label24"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(906, 266)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(280, 20)
        Me.Label17.TabIndex = 143
        Me.Label17.Text = "Label17"
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(906, 292)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(280, 20)
        Me.Label232.TabIndex = 144
        Me.Label232.Text = "Label232"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(906, 318)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(280, 20)
        Me.Label15.TabIndex = 145
        Me.Label15.Text = "Label15"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(906, 344)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(280, 20)
        Me.Label25.TabIndex = 146
        Me.Label25.Text = "Label25"
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(906, 370)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(280, 20)
        Me.Label162.TabIndex = 147
        Me.Label162.Text = "Label162"
        '
        'label102
        '
        Me.label102.Location = New System.Drawing.Point(906, 396)
        Me.label102.Name = "label102"
        Me.label102.Size = New System.Drawing.Size(280, 20)
        Me.label102.TabIndex = 148
        Me.label102.Text = "label102"
        '
        'label92
        '
        Me.label92.Location = New System.Drawing.Point(906, 422)
        Me.label92.Name = "label92"
        Me.label92.Size = New System.Drawing.Size(280, 20)
        Me.label92.TabIndex = 149
        Me.label92.Text = "label92"
        '
        'label222
        '
        Me.label222.Location = New System.Drawing.Point(906, 448)
        Me.label222.Name = "label222"
        Me.label222.Size = New System.Drawing.Size(280, 20)
        Me.label222.TabIndex = 150
        Me.label222.Text = "label222"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(906, 474)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(280, 20)
        Me.label14.TabIndex = 151
        Me.label14.Text = "label14"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(906, 500)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(280, 20)
        Me.Label21.TabIndex = 152
        Me.Label21.Text = "Label21"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(906, 526)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(280, 20)
        Me.Label13.TabIndex = 153
        Me.Label13.Text = "Label13"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(906, 552)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(280, 20)
        Me.Label82.TabIndex = 154
        Me.Label82.Text = "Label82"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(906, 578)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 20)
        Me.Label7.TabIndex = 155
        Me.Label7.Text = "Label7"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 638)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 156
        Me.PictureBox1.TabStop = False
        '
        'panel3
        '
        Me.panel3.Controls.Add(Me.GetRadioButton3)
        Me.panel3.Controls.Add(Me.GetRadioButton2)
        Me.panel3.Controls.Add(Me.GetRadioButton1)
        Me.panel3.Location = New System.Drawing.Point(214, 638)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(312, 92)
        Me.panel3.TabIndex = 157
        '
        'GetRadioButton3
        '
        Me.GetRadioButton3.Location = New System.Drawing.Point(6, 6)
        Me.GetRadioButton3.Name = "GetRadioButton3"
        Me.GetRadioButton3.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton3.TabIndex = 0
        Me.GetRadioButton3.Text = "GetRadioButton3"
        Me.GetRadioButton3.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton3.CheckedChanged, AddressOf Me.OnBazaCylRadio1Changed
        '
        'GetRadioButton2
        '
        Me.GetRadioButton2.Location = New System.Drawing.Point(6, 32)
        Me.GetRadioButton2.Name = "GetRadioButton2"
        Me.GetRadioButton2.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton2.TabIndex = 1
        Me.GetRadioButton2.Text = "GetRadioButton2"
        Me.GetRadioButton2.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton2.CheckedChanged, AddressOf Me.OnBazaCylRadio3Changed
        '
        'GetRadioButton1
        '
        Me.GetRadioButton1.Location = New System.Drawing.Point(6, 58)
        Me.GetRadioButton1.Name = "GetRadioButton1"
        Me.GetRadioButton1.Size = New System.Drawing.Size(280, 20)
        Me.GetRadioButton1.TabIndex = 2
        Me.GetRadioButton1.Text = "GetRadioButton1"
        Me.GetRadioButton1.UseVisualStyleBackColor = True
        AddHandler Me.GetRadioButton1.CheckedChanged, AddressOf Me.OnBazaCylRadio2Changed
        '
        'panel4
        '
        Me.panel4.Controls.Add(Me.GetOptionButton05)
        Me.panel4.Controls.Add(Me.GetOptionButton04)
        Me.panel4.Location = New System.Drawing.Point(534, 638)
        Me.panel4.Name = "panel4"
        Me.panel4.Size = New System.Drawing.Size(312, 66)
        Me.panel4.TabIndex = 158
        '
        'GetOptionButton05
        '
        Me.GetOptionButton05.Location = New System.Drawing.Point(6, 6)
        Me.GetOptionButton05.Name = "GetOptionButton05"
        Me.GetOptionButton05.Size = New System.Drawing.Size(280, 20)
        Me.GetOptionButton05.TabIndex = 0
        Me.GetOptionButton05.Text = "GetOptionButton05"
        Me.GetOptionButton05.UseVisualStyleBackColor = True
        AddHandler Me.GetOptionButton05.CheckedChanged, AddressOf Me.ApplyNCylRadio
        '
        'GetOptionButton04
        '
        Me.GetOptionButton04.Location = New System.Drawing.Point(6, 32)
        Me.GetOptionButton04.Name = "GetOptionButton04"
        Me.GetOptionButton04.Size = New System.Drawing.Size(280, 20)
        Me.GetOptionButton04.TabIndex = 1
        Me.GetOptionButton04.Text = "GetOptionButton04"
        Me.GetOptionButton04.UseVisualStyleBackColor = True
        AddHandler Me.GetOptionButton04.CheckedChanged, AddressOf Me.ApplyNCylRadioAlt
        '
        'panel5
        '
        Me.panel5.Controls.Add(Me.DataRadioButton1)
        Me.panel5.Controls.Add(Me.DataRadioButton2)
        Me.panel5.Controls.Add(Me.DataRadioButton3)
        Me.panel5.Location = New System.Drawing.Point(854, 638)
        Me.panel5.Name = "panel5"
        Me.panel5.Size = New System.Drawing.Size(312, 92)
        Me.panel5.TabIndex = 159
        '
        'DataRadioButton1
        '
        Me.DataRadioButton1.Location = New System.Drawing.Point(6, 6)
        Me.DataRadioButton1.Name = "DataRadioButton1"
        Me.DataRadioButton1.Size = New System.Drawing.Size(280, 20)
        Me.DataRadioButton1.TabIndex = 0
        Me.DataRadioButton1.Text = "DataRadioButton1"
        Me.DataRadioButton1.UseVisualStyleBackColor = True
        AddHandler Me.DataRadioButton1.CheckedChanged, AddressOf Me.ApplyClipDegreesRadioThird
        '
        'DataRadioButton2
        '
        Me.DataRadioButton2.Location = New System.Drawing.Point(6, 32)
        Me.DataRadioButton2.Name = "DataRadioButton2"
        Me.DataRadioButton2.Size = New System.Drawing.Size(280, 20)
        Me.DataRadioButton2.TabIndex = 1
        Me.DataRadioButton2.Text = "DataRadioButton2"
        Me.DataRadioButton2.UseVisualStyleBackColor = True
        AddHandler Me.DataRadioButton2.CheckedChanged, AddressOf Me.ApplyClipDegreesRadioAlt
        '
        'DataRadioButton3
        '
        Me.DataRadioButton3.Location = New System.Drawing.Point(6, 58)
        Me.DataRadioButton3.Name = "DataRadioButton3"
        Me.DataRadioButton3.Size = New System.Drawing.Size(280, 20)
        Me.DataRadioButton3.TabIndex = 2
        Me.DataRadioButton3.Text = "DataRadioButton3"
        Me.DataRadioButton3.UseVisualStyleBackColor = True
        AddHandler Me.DataRadioButton3.CheckedChanged, AddressOf Me.ApplyClipDegreesRadio
        '
        'izracunVodilice_Button
        '
        Me.izracunVodilice_Button.Location = New System.Drawing.Point(6, 6)
        Me.izracunVodilice_Button.Name = "izracunVodilice_Button"
        Me.izracunVodilice_Button.Size = New System.Drawing.Size(200, 23)
        Me.izracunVodilice_Button.TabIndex = 0
        Me.izracunVodilice_Button.Text = "izracunVodilice"
        Me.izracunVodilice_Button.UseVisualStyleBackColor = True
        AddHandler Me.izracunVodilice_Button.Click, AddressOf Me.OnGuideRailsClicked
        '
        'SecondButton
        '
        Me.SecondButton.Location = New System.Drawing.Point(216, 6)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(200, 23)
        Me.SecondButton.TabIndex = 1
        Me.SecondButton.Text = "SecondButton"
        Me.SecondButton.UseVisualStyleBackColor = True
        AddHandler Me.SecondButton.Click, AddressOf Me.OnTractionDriveClicked
        '
        'FirstButton
        '
        Me.FirstButton.Location = New System.Drawing.Point(426, 6)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(200, 23)
        Me.FirstButton.TabIndex = 2
        Me.FirstButton.Text = "FirstButton"
        Me.FirstButton.UseVisualStyleBackColor = True
        AddHandler Me.FirstButton.Click, AddressOf Me.OnHydraulicDriveClicked
        '
        'izracunOpterecenjaGradevina_Button
        '
        Me.izracunOpterecenjaGradevina_Button.Location = New System.Drawing.Point(636, 6)
        Me.izracunOpterecenjaGradevina_Button.Name = "izracunOpterecenjaGradevina_Button"
        Me.izracunOpterecenjaGradevina_Button.Size = New System.Drawing.Size(200, 23)
        Me.izracunOpterecenjaGradevina_Button.TabIndex = 3
        Me.izracunOpterecenjaGradevina_Button.Text = "izracunOpterecenjaGradevina"
        Me.izracunOpterecenjaGradevina_Button.UseVisualStyleBackColor = True
        AddHandler Me.izracunOpterecenjaGradevina_Button.Click, AddressOf Me.OnBuildingLoadsClicked
        '
        'izracunEnergUcinkovitost_Button
        '
        Me.izracunEnergUcinkovitost_Button.Location = New System.Drawing.Point(846, 6)
        Me.izracunEnergUcinkovitost_Button.Name = "izracunEnergUcinkovitost_Button"
        Me.izracunEnergUcinkovitost_Button.Size = New System.Drawing.Size(200, 23)
        Me.izracunEnergUcinkovitost_Button.TabIndex = 4
        Me.izracunEnergUcinkovitost_Button.Text = "izracunEnergUcinkovitost"
        Me.izracunEnergUcinkovitost_Button.UseVisualStyleBackColor = True
        AddHandler Me.izracunEnergUcinkovitost_Button.Click, AddressOf Me.OnEnergyDemoClicked
        '
        'NotesGroupBox
        '
        Me.NotesGroupBox.Location = New System.Drawing.Point(6, 38)
        Me.NotesGroupBox.Name = "NotesGroupBox"
        Me.NotesGroupBox.Size = New System.Drawing.Size(960, 600)
        Me.NotesGroupBox.TabIndex = 5
        Me.NotesGroupBox.Text = "NotesGroupBox"
        '
        'DocumentToPrint
        '
        AddHandler Me.DocumentToPrint.BeginPrint, AddressOf Me.BeginPrint
        AddHandler Me.DocumentToPrint.PrintPage, AddressOf Me.OnPrintPageMeasure
        AddHandler Me.DocumentToPrint.EndPrint, AddressOf Me.OnPrintPage
        '
        'PrintPreviewControl
        '
        Me.PrintPreviewControl.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewControl.Enabled = True
        Me.PrintPreviewControl.Name = "PrintPreviewControl"
        Me.PrintPreviewControl.Visible = False
        '
        'podaciDizalo_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 800)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.menuStrip1)
        Me.MainMenuStrip = Me.menuStrip1
        Me.Name = "podaciDizalo_Form"
        Me.Text = "podaciDizalo_Form"
        Me.NotesGroupBox.ResumeLayout(False)
        Me.NotesGroupBox.PerformLayout()
        Me.panel5.ResumeLayout(False)
        Me.panel5.PerformLayout()
        Me.panel4.ResumeLayout(False)
        Me.panel4.PerformLayout()
        Me.panel3.ResumeLayout(False)
        Me.panel3.PerformLayout()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.GetGroupBox24.ResumeLayout(False)
        Me.GetGroupBox24.PerformLayout()
        Me.kompenzacija_GroupBox.ResumeLayout(False)
        Me.kompenzacija_GroupBox.PerformLayout()
        Me.GetPanel2.ResumeLayout(False)
        Me.GetPanel2.PerformLayout()
        Me.GetPanel1.ResumeLayout(False)
        Me.GetPanel1.PerformLayout()
        Me.ChoiceGroup.ResumeLayout(False)
        Me.ChoiceGroup.PerformLayout()
        Me.InfoGroupBox02.ResumeLayout(False)
        Me.InfoGroupBox02.PerformLayout()
        Me.InfoGroupBox01.ResumeLayout(False)
        Me.InfoGroupBox01.PerformLayout()
        Me.GetGroupBox45.ResumeLayout(False)
        Me.GetGroupBox45.PerformLayout()
        Me.pozicijaKabine_GroupBox.ResumeLayout(False)
        Me.pozicijaKabine_GroupBox.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.Section05.ResumeLayout(False)
        Me.Section05.PerformLayout()
        Me.pnlVi360.ResumeLayout(False)
        Me.pnlVi360.PerformLayout()
        Me.pnlVi180.ResumeLayout(False)
        Me.pnlVi180.PerformLayout()
        Me.DataGroupBox2.ResumeLayout(False)
        Me.DataGroupBox2.PerformLayout()
        Me.tpZavrsniIzracuni.ResumeLayout(False)
        Me.tpZavrsniIzracuni.PerformLayout()
        Me.GetDataTabPage.ResumeLayout(False)
        Me.GetDataTabPage.PerformLayout()
        Me.SecondTabPage.ResumeLayout(False)
        Me.SecondTabPage.PerformLayout()
        Me.GetTabPage20.ResumeLayout(False)
        Me.GetTabPage20.PerformLayout()
        Me.MainTabPage.ResumeLayout(False)
        Me.MainTabPage.PerformLayout()
        Me.DetailsTab.ResumeLayout(False)
        Me.DetailsTab.PerformLayout()
        Me.MainTab.ResumeLayout(False)
        Me.MainTab.PerformLayout()
        Me.GetTabPage43.ResumeLayout(False)
        Me.GetTabPage43.PerformLayout()
        Me.ThirdTabPage.ResumeLayout(False)
        Me.ThirdTabPage.PerformLayout()
        Me.DataTabPage1.ResumeLayout(False)
        Me.DataTabPage1.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.ReportPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetImageBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetImageBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tocz_cr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePrimary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetImageBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetImageBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_utoriOkvira, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents noviProjektToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents postavkeStraniceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pogledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents planToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents carMountingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cylinderHeadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents machineFrameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents postavkeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kontaktToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ThirdTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GetTabPage43 As System.Windows.Forms.TabPage
    Friend WithEvents MainTab As System.Windows.Forms.TabPage
    Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
    Friend WithEvents MainTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GetTabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents SecondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GetDataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents tpZavrsniIzracuni As System.Windows.Forms.TabPage
    Friend WithEvents DataTextBox12_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox11_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox13_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox14_Label As System.Windows.Forms.Label
    Friend WithEvents ExtraTextBox1_Label As System.Windows.Forms.Label
    Friend WithEvents ExtraTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox2_Label As System.Windows.Forms.Label
    Friend WithEvents ExtraTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox3_Label As System.Windows.Forms.Label
    Friend WithEvents ExtraTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents QuaternaryLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraTextBox4_Label As System.Windows.Forms.Label
    Friend WithEvents ExtraTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TertiaryLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryInput_Label As System.Windows.Forms.Label
    Friend WithEvents SecondaryInput As System.Windows.Forms.TextBox
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents DataTextBox15_Label As System.Windows.Forms.Label
    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents DataTextBox8_Label As System.Windows.Forms.Label
    Friend WithEvents DemoHiddenControl As System.Windows.Forms.CheckBox
    Friend WithEvents GetDataLabel29 As System.Windows.Forms.Label
    Friend WithEvents GetDataLabel28 As System.Windows.Forms.Label
    Friend WithEvents DataTextBox10_Label As System.Windows.Forms.Label
    Friend WithEvents ReportPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SetOptionCombo32_Label As System.Windows.Forms.Label
    Friend WithEvents SetOptionCombo32 As System.Windows.Forms.ComboBox
    Friend WithEvents SetInputBox04_Label As System.Windows.Forms.Label
    Friend WithEvents SetInputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox24_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox24 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox34_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox34 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox37_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox37 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox482_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox482 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox49_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox49 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox51_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox51 As System.Windows.Forms.TextBox
    Friend WithEvents SetInputBox52_Label As System.Windows.Forms.Label
    Friend WithEvents SetInputBox52 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox55_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox55 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox02_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents GetOptionCombo27_Label As System.Windows.Forms.Label
    Friend WithEvents GetOptionCombo27 As System.Windows.Forms.ComboBox
    Friend WithEvents GetOptionCombo28_Label As System.Windows.Forms.Label
    Friend WithEvents GetOptionCombo28 As System.Windows.Forms.ComboBox
    Friend WithEvents GetCheckBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectionComboBox_Label As System.Windows.Forms.Label
    Friend WithEvents promjenaSmjeraUzeta_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents showD_Ctrl_Label As System.Windows.Forms.Label
    Friend WithEvents showD_Ctrl As System.Windows.Forms.TextBox
    Friend WithEvents tbSw_Label As System.Windows.Forms.Label
    Friend WithEvents tbSw As System.Windows.Forms.TextBox
    Friend WithEvents GetCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GetGuideCountCombo_Label As System.Windows.Forms.Label
    Friend WithEvents GetGuideCountCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetOptionCombo31_Label As System.Windows.Forms.Label
    Friend WithEvents GetOptionCombo31 As System.Windows.Forms.ComboBox
    Friend WithEvents GetPistonLoadComboBox_Label As System.Windows.Forms.Label
    Friend WithEvents GetPistonLoadComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GetOptionCombo20_Label As System.Windows.Forms.Label
    Friend WithEvents GetOptionCombo20 As System.Windows.Forms.ComboBox
    Friend WithEvents GetOptionCombo30_Label As System.Windows.Forms.Label
    Friend WithEvents GetOptionCombo30 As System.Windows.Forms.ComboBox
    Friend WithEvents GetImageBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents GetDataTextBox17_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataTextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox72_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox12_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox202_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox202 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox212_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox212 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox22_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox22 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox23_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox23 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox182_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox182 As System.Windows.Forms.TextBox
    Friend WithEvents EleventhTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents EleventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox12_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox13_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox14_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox15_Label As System.Windows.Forms.Label
    Friend WithEvents FourthTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents EighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TenthTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents TenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox4_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox5_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents SecondComboBox_Label As System.Windows.Forms.Label
    Friend WithEvents SecondComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GetLabel10 As System.Windows.Forms.Label
    Friend WithEvents GetLabel11 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel29 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel30 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel272 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel28 As System.Windows.Forms.Label
    Friend WithEvents h_zas_Ctrl_Label As System.Windows.Forms.Label
    Friend WithEvents h_zas_Ctrl As System.Windows.Forms.TextBox
    Friend WithEvents tbSys_Label As System.Windows.Forms.Label
    Friend WithEvents tbSys As System.Windows.Forms.TextBox
    Friend WithEvents FirstComboBox_Label As System.Windows.Forms.Label
    Friend WithEvents FirstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InputOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents InputOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents InputOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents InputOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents br2n As System.Windows.Forms.CheckBox
    Friend WithEvents m3n As System.Windows.Forms.CheckBox
    Friend WithEvents m4n As System.Windows.Forms.CheckBox
    Friend WithEvents m5n As System.Windows.Forms.CheckBox
    Friend WithEvents pnlVi180 As System.Windows.Forms.Panel
    Friend WithEvents bezVi180 As System.Windows.Forms.CheckBox
    Friend WithEvents NinthTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents NinthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dim180va_Label As System.Windows.Forms.Label
    Friend WithEvents dim180va As System.Windows.Forms.TextBox
    Friend WithEvents dim180ra_Label As System.Windows.Forms.Label
    Friend WithEvents dim180ra As System.Windows.Forms.TextBox
    Friend WithEvents pnlVi360 As System.Windows.Forms.Panel
    Friend WithEvents bezVi360 As System.Windows.Forms.CheckBox
    Friend WithEvents SeventhTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents SeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dim360va_Label As System.Windows.Forms.Label
    Friend WithEvents dim360va As System.Windows.Forms.TextBox
    Friend WithEvents dim360ra_Label As System.Windows.Forms.Label
    Friend WithEvents dim360ra As System.Windows.Forms.TextBox
    Friend WithEvents Section05 As System.Windows.Forms.Panel
    Friend WithEvents bezHr360 As System.Windows.Forms.CheckBox
    Friend WithEvents SixthTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents SixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dimhrva360_Label As System.Windows.Forms.Label
    Friend WithEvents dimhrva360 As System.Windows.Forms.TextBox
    Friend WithEvents dimhrra360_Label As System.Windows.Forms.Label
    Friend WithEvents dimhrra360 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents jedinicni_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents pogonE_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents pogonT1_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents pogonT3_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FifthTextBox_Label As System.Windows.Forms.Label
    Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dq_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents dq_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dx_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents nazivReport_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents nazivReport_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetRadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents GetValueBox05_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox05 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox06_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox16_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox01_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox01 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox02_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox02 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox03_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox03 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox04_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox04 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox08_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox08 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox07_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox07 As System.Windows.Forms.TextBox
    Friend WithEvents AuxTextBox09_Label As System.Windows.Forms.Label
    Friend WithEvents AuxTextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents AuxTextBox10_Label As System.Windows.Forms.Label
    Friend WithEvents AuxTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox14_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox12_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox82_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox62_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents ukupna_tezina_uzadi_powered_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents ukupna_tezina_uzadi_powered_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tezina_vodilice_giide_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents tezina_vodilice_giide_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents broj_rebrastih_zubi_kod_trake_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents broj_rebrastih_zubi_kod_trake_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents promjer_bubnja_troslojne_trake_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents promjer_bubnja_troslojne_trake_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetCheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents GetCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GetLabel252 As System.Windows.Forms.Label
    Friend WithEvents GetLabel263 As System.Windows.Forms.Label
    Friend WithEvents GetLabel283 As System.Windows.Forms.Label
    Friend WithEvents GetLabel272 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel12 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel13 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel10 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel11 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel01 As System.Windows.Forms.Label
    Friend WithEvents GetComboBox18_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents GetComboBox16_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents GetValueLabel16 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel17 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel14 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel15 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel08 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel09 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel06 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel07 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel04 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel05 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel02 As System.Windows.Forms.Label
    Friend WithEvents GetValueLabel03 As System.Windows.Forms.Label
    Friend WithEvents GetGroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents GetComboBox51_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents GetCheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents GetTextBox55_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox47_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents SetInputBox3_Label As System.Windows.Forms.Label
    Friend WithEvents SetInputBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox09_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox09 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox03_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox04_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox05_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox06_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox07_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox08_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox09_Label As System.Windows.Forms.Label
    Friend WithEvents InputTextBox10_Label As System.Windows.Forms.Label
    Friend WithEvents ChoiceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ChoiceBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents ChoiceBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents GetPanel1 As System.Windows.Forms.Panel
    Friend WithEvents InputBox04_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox05_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox06_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox07_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabel043 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel053 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel063 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel073 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel083 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel093 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel103 As System.Windows.Forms.Label
    Friend WithEvents GetPanel2 As System.Windows.Forms.Panel
    Friend WithEvents GetTextBox102_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox112_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox01_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox022_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox022 As System.Windows.Forms.TextBox
    Friend WithEvents GetLabel362 As System.Windows.Forms.Label
    Friend WithEvents GetLabel372 As System.Windows.Forms.Label
    Friend WithEvents GetLabel382 As System.Windows.Forms.Label
    Friend WithEvents GetLabel392 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel012 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel023 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel033 As System.Windows.Forms.Label
    Friend WithEvents GetImageBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents GetCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents rkG_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents rkG_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox02_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox52_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox52 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox54_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox54 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox48_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox48 As System.Windows.Forms.TextBox
    Friend WithEvents GetStatusLabel47 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel49 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel50 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel51 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel53 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel22 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel23 As System.Windows.Forms.Label
    Friend WithEvents GetStatusLabel25 As System.Windows.Forms.Label
    Friend WithEvents InputTextBox11_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox21_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox21 As System.Windows.Forms.TextBox
    Friend WithEvents FieldSeven_Label As System.Windows.Forms.Label
    Friend WithEvents FieldSeven As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox28_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox28 As System.Windows.Forms.TextBox
    Friend WithEvents SetInputBox31_Label As System.Windows.Forms.Label
    Friend WithEvents SetInputBox31 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox33_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox33 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox38_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox38 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox43_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox43 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox41_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents GetCheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents GetStatusLabel40 As System.Windows.Forms.Label
    Friend WithEvents ub_c_ispit_1_cyw_Ctrl_Label As System.Windows.Forms.Label
    Friend WithEvents ub_c_ispit_1_cyw_Ctrl As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox01_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents EditBox15_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox15 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox14_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox14 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox13_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox13 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox12_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox12 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox11_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox11 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox10_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox9_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox9 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox8_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox8 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox7_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox7 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox6_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox6 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox5_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox5 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox4_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox4 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox3_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox3 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox2_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox2 As System.Windows.Forms.TextBox
    Friend WithEvents EditBox1_Label As System.Windows.Forms.Label
    Friend WithEvents EditBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents GetDataTextBox15_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataTextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents SetDataTextBox16_Label As System.Windows.Forms.Label
    Friend WithEvents SetDataTextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents FieldTen_Label As System.Windows.Forms.Label
    Friend WithEvents FieldTen As System.Windows.Forms.TextBox
    Friend WithEvents FieldEleven_Label As System.Windows.Forms.Label
    Friend WithEvents FieldEleven As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents FieldFour_Label As System.Windows.Forms.Label
    Friend WithEvents FieldFour As System.Windows.Forms.TextBox
    Friend WithEvents FieldOne_Label As System.Windows.Forms.Label
    Friend WithEvents FieldOne As System.Windows.Forms.TextBox
    Friend WithEvents FieldTwo_Label As System.Windows.Forms.Label
    Friend WithEvents FieldTwo As System.Windows.Forms.TextBox
    Friend WithEvents FieldThree_Label As System.Windows.Forms.Label
    Friend WithEvents FieldThree As System.Windows.Forms.TextBox
    Friend WithEvents SetTextBox17_Label As System.Windows.Forms.Label
    Friend WithEvents SetTextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GetEditBox16_Label As System.Windows.Forms.Label
    Friend WithEvents GetEditBox16 As System.Windows.Forms.TextBox
    Friend WithEvents GetEditBox17_Label As System.Windows.Forms.Label
    Friend WithEvents GetEditBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GetEditBox18_Label As System.Windows.Forms.Label
    Friend WithEvents GetEditBox18 As System.Windows.Forms.TextBox
    Friend WithEvents SelectorTwo_Label As System.Windows.Forms.Label
    Friend WithEvents SelectorTwo As System.Windows.Forms.ComboBox
    Friend WithEvents SelectorOne_Label As System.Windows.Forms.Label
    Friend WithEvents SelectorOne As System.Windows.Forms.ComboBox
    Friend WithEvents OptionTwo As System.Windows.Forms.CheckBox
    Friend WithEvents EnableOption As System.Windows.Forms.CheckBox
    Friend WithEvents txt_sigmaPerm1e_Cr_Label As System.Windows.Forms.Label
    Friend WithEvents txt_sigmaPerm1e_Cr As System.Windows.Forms.TextBox
    Friend WithEvents __n038459fddaedadd99403c798_Label As System.Windows.Forms.Label
    Friend WithEvents __n038459fddaedadd99403c798 As System.Windows.Forms.TextBox
    Friend WithEvents GetDataComboBox01_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataComboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents tocz_cr As System.Windows.Forms.PictureBox
    Friend WithEvents PicturePrimary As System.Windows.Forms.PictureBox
    Friend WithEvents GetDataTextBox14_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataTextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GetDataTextBox13_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataTextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents SetDataTextBox12_Label As System.Windows.Forms.Label
    Friend WithEvents SetDataTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GetDataTextBox11_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GetDataTextBox10_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox09_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox08_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox07_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox06_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox05_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox04_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox03_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox02_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox01_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox20_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox20 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox19_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox19 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox18_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox18 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox17_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox17 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox16_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox16 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox15_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox15 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox14_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox14 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox13_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox13 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox12_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox12 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox11_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox11 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox10_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox10 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox2_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox3_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox1_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox8_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox8 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox9_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox9 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox7_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox7 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox5_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox6_Label As System.Windows.Forms.Label
    Friend WithEvents DataBox6 As System.Windows.Forms.TextBox
    Friend WithEvents FieldFive_Label As System.Windows.Forms.Label
    Friend WithEvents FieldFive As System.Windows.Forms.TextBox
    Friend WithEvents FieldSix_Label As System.Windows.Forms.Label
    Friend WithEvents FieldSix As System.Windows.Forms.TextBox
    Friend WithEvents FieldEight_Label As System.Windows.Forms.Label
    Friend WithEvents FieldEight As System.Windows.Forms.TextBox
    Friend WithEvents FieldNine_Label As System.Windows.Forms.Label
    Friend WithEvents FieldNine As System.Windows.Forms.TextBox
    Friend WithEvents SelectorThree_Label As System.Windows.Forms.Label
    Friend WithEvents SelectorThree As System.Windows.Forms.ComboBox
    Friend WithEvents SelectorFour_Label As System.Windows.Forms.Label
    Friend WithEvents SelectorFour As System.Windows.Forms.ComboBox
    Friend WithEvents OptionFour As System.Windows.Forms.CheckBox
    Friend WithEvents OptionThree As System.Windows.Forms.CheckBox
    Friend WithEvents GetDataComboBox02_Label As System.Windows.Forms.Label
    Friend WithEvents GetDataComboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents GetImageBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GetImageBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GetValueBox10_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox11_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox11 As System.Windows.Forms.TextBox
    Friend WithEvents SetTextBox40_Label As System.Windows.Forms.Label
    Friend WithEvents SetTextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox15_Label As System.Windows.Forms.Label
    Friend WithEvents GetInputBox15 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox03_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox03 As System.Windows.Forms.ComboBox
    Friend WithEvents GetComboBox02_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents GetTextBox21_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox13_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox13 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox14_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox31_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox34_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents GetValueBox12_Label As System.Windows.Forms.Label
    Friend WithEvents GetValueBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GetCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_omjerMaterijala_Label As System.Windows.Forms.Label
    Friend WithEvents txt_omjerMaterijala As System.Windows.Forms.TextBox
    Friend WithEvents stepen_iskoristenja_Ctrl_Label As System.Windows.Forms.Label
    Friend WithEvents stepen_iskoristenja_Ctrl As System.Windows.Forms.TextBox
    Friend WithEvents tbNp_Label As System.Windows.Forms.Label
    Friend WithEvents tbNp As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox12_Label As System.Windows.Forms.Label
    Friend WithEvents ValueBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox11_Label As System.Windows.Forms.Label
    Friend WithEvents ValueBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox14_Label As System.Windows.Forms.Label
    Friend WithEvents ValueBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox13_Label As System.Windows.Forms.Label
    Friend WithEvents ValueBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents GetGroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GetTextBox25_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents tbReduktorL_Label As System.Windows.Forms.Label
    Friend WithEvents tbReduktorL As System.Windows.Forms.TextBox
    Friend WithEvents GetLabel28 As System.Windows.Forms.Label
    Friend WithEvents pb_utoriOkvira As System.Windows.Forms.PictureBox
    Friend WithEvents GetRadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents GetOptionButton01 As System.Windows.Forms.RadioButton
    Friend WithEvents GetOptionButton02 As System.Windows.Forms.RadioButton
    Friend WithEvents GetOptionButton03 As System.Windows.Forms.RadioButton
    Friend WithEvents InputBox19_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox19 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox1_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox2_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox3_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox6_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox42_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox6_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents SetTextBox5_Label As System.Windows.Forms.Label
    Friend WithEvents SetTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents SetTextBox72_Label As System.Windows.Forms.Label
    Friend WithEvents SetTextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox8_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox122_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox13_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox14_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox9_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox10_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox15_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox11_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox16_Label As System.Windows.Forms.Label
    Friend WithEvents GetTextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox012_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox012 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox02_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents AuxTextBox11_Label As System.Windows.Forms.Label
    Friend WithEvents AuxTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents tbDin3_Label As System.Windows.Forms.Label
    Friend WithEvents tbDin3 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox062_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox062 As System.Windows.Forms.TextBox
    Friend WithEvents tbDin1_Label As System.Windows.Forms.Label
    Friend WithEvents tbDin1 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox082_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox082 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox092_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox092 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox102_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox102 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox11_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox122_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox122 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox13_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox142_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox142 As System.Windows.Forms.TextBox
    Friend WithEvents tbl3_Label As System.Windows.Forms.Label
    Friend WithEvents tbl3 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox16_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox18_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox18 As System.Windows.Forms.TextBox
    Friend WithEvents tbl1_Label As System.Windows.Forms.Label
    Friend WithEvents tbl1 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox20_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox20 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox21_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox21 As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox1_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox2_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox3_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox4_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox5_Label As System.Windows.Forms.Label
    Friend WithEvents DataTextBox7_Label As System.Windows.Forms.Label
    Friend WithEvents DataComboBox1_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox12_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabel112 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel102 As System.Windows.Forms.Label
    Friend WithEvents InputBox14_Label As System.Windows.Forms.Label
    Friend WithEvents InputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ix_TextBox_Label As System.Windows.Forms.Label
    Friend WithEvents ix_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionCheck01 As System.Windows.Forms.CheckBox
    Friend WithEvents InfoLabel092 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel082 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel072 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel062 As System.Windows.Forms.Label
    Friend WithEvents PotrA_ctrl_Label As System.Windows.Forms.Label
    Friend WithEvents PotrA_ctrl As System.Windows.Forms.TextBox
    Friend WithEvents tbMk2_Label As System.Windows.Forms.Label
    Friend WithEvents tbMk2 As System.Windows.Forms.TextBox
    Friend WithEvents tbMvr_Label As System.Windows.Forms.Label
    Friend WithEvents tbMvr As System.Windows.Forms.TextBox
    Friend WithEvents tbL_Label As System.Windows.Forms.Label
    Friend WithEvents tbL As System.Windows.Forms.TextBox
    Friend WithEvents tbDph_Label As System.Windows.Forms.Label
    Friend WithEvents tbDph As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox42_Label As System.Windows.Forms.Label
    Friend WithEvents GetComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox42_Label As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GetRadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GetOptionButton05 As System.Windows.Forms.RadioButton
    Friend WithEvents GetOptionButton04 As System.Windows.Forms.RadioButton
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents NotesGroupBox As System.Windows.Forms.GroupBox
End Class
