Partial Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls that InitializeComponent creates under these names and that no other part
    ''' declares. The TextBoxSlot/LabelSlot controls are declared in izracunVodilice_Form.SlotControls.Designer.vb.
    ''' </summary>
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents FirstTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NormalWorkLabel As System.Windows.Forms.Label
    Friend WithEvents NormalLoadLabel As System.Windows.Forms.Label
    Friend WithEvents ModulusLabel As System.Windows.Forms.Label
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents HeightBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DepthBox As System.Windows.Forms.TextBox
    Friend WithEvents DepthLabel As System.Windows.Forms.Label
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents UnitCombo As System.Windows.Forms.ComboBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents WidthBox As System.Windows.Forms.TextBox
    Friend WithEvents SafetyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel37 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel38 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel39 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel40 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel41 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel42 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox23 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents InputBox20 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox21 As System.Windows.Forms.TextBox
    Friend WithEvents ResultGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel11 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel12 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel13 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel14 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel15 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel16 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel17 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel18 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel19 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel20 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel21 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel22 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel23 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel24 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel25 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel26 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel27 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel28 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel29 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel30 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel31 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel32 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel33 As System.Windows.Forms.Label
    Friend WithEvents InputBox19 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox15 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents InputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents InputBox09 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox08 As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel34 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel35 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel36 As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents InertiaLabel As System.Windows.Forms.Label
    Friend WithEvents InertiaUnitLabel As System.Windows.Forms.Label
    Friend WithEvents StressLabel As System.Windows.Forms.Label
    Friend WithEvents LimitLabel As System.Windows.Forms.Label
    Friend WithEvents LimitUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents InputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents FactorBox As System.Windows.Forms.TextBox
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents ToleranceBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents ResultBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents DeflectionBox As System.Windows.Forms.TextBox
    Friend WithEvents StressBox As System.Windows.Forms.TextBox
    Friend WithEvents FactorLabel As System.Windows.Forms.Label
    Friend WithEvents FactorUnitLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents NoteTextLabel As System.Windows.Forms.Label
    Friend WithEvents RatioLabel As System.Windows.Forms.Label
    Friend WithEvents RatioUnitLabel As System.Windows.Forms.Label
    Friend WithEvents CheckLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel43 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel01 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel07 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel02 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel03 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel04 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel05 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel06 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel08 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel09 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel10 As System.Windows.Forms.Label
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents SecondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents ModulusUnitLabel As System.Windows.Forms.Label
    Friend WithEvents LoadLabel As System.Windows.Forms.Label
    Friend WithEvents LoadBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadUnitLabel As System.Windows.Forms.Label
    Friend WithEvents SpanBox As System.Windows.Forms.TextBox
    Friend WithEvents SpanLabel As System.Windows.Forms.Label
    Friend WithEvents MaterialCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MaterialLabel As System.Windows.Forms.Label
    Friend WithEvents SectionLabel As System.Windows.Forms.Label
    Friend WithEvents SectionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SectionUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ThicknessBox As System.Windows.Forms.TextBox
    Friend WithEvents NormalWorkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NormalLoadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpanGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RightLabel As System.Windows.Forms.Label
    Friend WithEvents SafetyLabel As System.Windows.Forms.Label
    Friend WithEvents LoadLabel2 As System.Windows.Forms.Label
    Friend WithEvents NormalLabel As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents RightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents LeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents MaterialGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents FrontLabel As System.Windows.Forms.Label
    Friend WithEvents RearLabel As System.Windows.Forms.Label
    Friend WithEvents LeftLabel As System.Windows.Forms.Label
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents Label06 As System.Windows.Forms.Label
    Friend WithEvents Label07 As System.Windows.Forms.Label
    Friend WithEvents Label08 As System.Windows.Forms.Label
    Friend WithEvents Label09 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents RearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label352 As System.Windows.Forms.Label
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents FrontTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents SupportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessLabel As System.Windows.Forms.Label
    Friend WithEvents ThicknessUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ModulusBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Plain fields: declared WithEvents, their hidden backing fields would be spelled like the
    ''' _labelNN fields of izracunVodilice_Form.vb. No Handles clause names them.
    ''' </summary>
    Friend Label5 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend Label102 As System.Windows.Forms.Label
    Friend Label202 As System.Windows.Forms.Label
    Friend Label112 As System.Windows.Forms.Label
    Friend Label132 As System.Windows.Forms.Label
    Friend Label152 As System.Windows.Forms.Label
    Friend Label23 As System.Windows.Forms.Label
    Friend Label24 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend Label10 As System.Windows.Forms.Label
    Friend Label11 As System.Windows.Forms.Label
    Friend Label12 As System.Windows.Forms.Label
    Friend Label13 As System.Windows.Forms.Label
    Friend Label14 As System.Windows.Forms.Label
    Friend Label15 As System.Windows.Forms.Label
    Friend Label16 As System.Windows.Forms.Label
    Friend Label17 As System.Windows.Forms.Label
    Friend Label18 As System.Windows.Forms.Label
    Friend Label19 As System.Windows.Forms.Label
    Friend Label20 As System.Windows.Forms.Label
    Friend Label21 As System.Windows.Forms.Label
    Friend Label22 As System.Windows.Forms.Label
    Friend Label192 As System.Windows.Forms.Label

End Class
