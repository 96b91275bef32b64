Partial Public Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unit texts that Sub New gives the runtime load-case controls, as the Tag of a value box and
    ''' as the Text of its unit label: length, force, moment and stress.
    ''' </summary>
    Private Const jedinica_duljine As String = "mm"
    Private Const jedinica_sile As String = "N"
    Private Const jedinica_momenta As String = "Nmm"
    Private Const jedinica_naprezanja As String = "N/mm2"

    ''' <summary>
    ''' The Tag of every runtime control that carries no unit. The report reads a Tag as a
    ''' ';'-separated list of attributes, and this one holds none; the report markers are appended
    ''' to it.
    ''' </summary>
    Private Const ostalo As String = ""

    ''' <summary>
    ''' Car rail type (vrsta vodilice), mirrored to and from the main form.
    ''' </summary>
    Public Function GetUnitCombo() As System.Windows.Forms.ComboBox
        Return UnitCombo
    End Function

    ''' <summary>
    ''' Car guide type (tip vodilice), mirrored to and from the main form.
    ''' </summary>
    Public Function GetModeCombo() As System.Windows.Forms.ComboBox
        Return ModeCombo
    End Function

    ''' <summary>
    ''' Counterweight rail type, on the counterweight page.
    ''' </summary>
    Public Function GetSectionCombo() As System.Windows.Forms.ComboBox
        Return SectionCombo
    End Function

    ''' <summary>
    ''' Counterweight guide type, on the counterweight page.
    ''' </summary>
    Public Function GetMaterialCombo() As System.Windows.Forms.ComboBox
        Return MaterialCombo
    End Function

    Public Function CabinRailTypeCombo() As System.Windows.Forms.ComboBox
        Return UnitCombo
    End Function

    Public Function CounterweightRailTypeCombo() As System.Windows.Forms.ComboBox
        Return SectionCombo
    End Function

    Public Function CabinGuideTypeCombo() As System.Windows.Forms.ComboBox
        Return ModeCombo
    End Function

    Public Function CounterweightGuideTypeCombo() As System.Windows.Forms.ComboBox
        Return MaterialCombo
    End Function

    ''' <summary>
    ''' The car inputs lCr, lCrt and nCr.
    ''' </summary>
    Public Function GetWidthBox() As System.Windows.Forms.TextBox
        Return WidthBox
    End Function

    Public Function GetDepthBox() As System.Windows.Forms.TextBox
        Return DepthBox
    End Function

    Public Function GetHeightBox() As System.Windows.Forms.TextBox
        Return HeightBox
    End Function

    ''' <summary>
    ''' The counterweight inputs nCwr, lCwr and lCwrt. The counterweight page lists its controls in
    ''' the same order as the car page, so lCwr stands where lCr does and lCwrt where lCrt does.
    ''' </summary>
    Public Function GetLoadBox() As System.Windows.Forms.TextBox
        Return LoadBox
    End Function

    Public Function GetLoadDistanceBox() As System.Windows.Forms.TextBox
        Return ThicknessBox
    End Function

    Public Function GetLoadLengthBox() As System.Windows.Forms.TextBox
        Return SpanBox
    End Function

    ''' <summary>
    ''' The Fp input, on the form itself and shared by both pages.
    ''' </summary>
    Public Function GetModulusBox() As System.Windows.Forms.TextBox
        Return ModulusBox
    End Function

    Public Function GetMainTabs() As System.Windows.Forms.TabControl
        Return MainTabs
    End Function

    ''' <summary>
    ''' The counterweight page, absent for a hydraulic drive.
    ''' </summary>
    Public Function GetSecondTabPage() As System.Windows.Forms.TabPage
        Return SecondTabPage
    End Function

    ''' <summary>
    ''' The counterweight safety gear case and its fields, disabled and marked for the report by the
    ''' main form when the counterweight has no safety gear.
    ''' </summary>
    Public Function GetSectionGroup() As System.Windows.Forms.GroupBox
        Return SectionGroup
    End Function

    Public Function GetRightTextBox() As System.Windows.Forms.TextBox
        Return RightTextBox
    End Function

    Public Function GetLeftTextBox() As System.Windows.Forms.TextBox
        Return LeftTextBox
    End Function

    Public Function GetTextBox13() As System.Windows.Forms.TextBox
        Return TextBox13
    End Function

    Public Function GetTextBox14() As System.Windows.Forms.TextBox
        Return TextBox14
    End Function

    Public Function GetTextBox15() As System.Windows.Forms.TextBox
        Return TextBox15
    End Function

    Public Function GetTextBox16() As System.Windows.Forms.TextBox
        Return TextBox16
    End Function

    Public Function GetTextBox17() As System.Windows.Forms.TextBox
        Return TextBox17
    End Function

    Public Function GetTextBox18() As System.Windows.Forms.TextBox
        Return TextBox18
    End Function

    Public Function GetTextBox19() As System.Windows.Forms.TextBox
        Return TextBox19
    End Function

    Public Function GetTextBox20() As System.Windows.Forms.TextBox
        Return TextBox20
    End Function

    Public Function GetTextBox21() As System.Windows.Forms.TextBox
        Return TextBox21
    End Function

    Public Function GetTextBox22() As System.Windows.Forms.TextBox
        Return TextBox22
    End Function

    Public Function GetTextBox23() As System.Windows.Forms.TextBox
        Return TextBox23
    End Function

    Public Function GetTextBox122() As System.Windows.Forms.TextBox
        Return TextBox122
    End Function

    Public Function GetTextBox142() As System.Windows.Forms.TextBox
        Return TextBox142
    End Function

    ''' <summary>
    ''' The first value box of the safety gear case (TextBox1). It is the one box of that group the
    ''' main form would otherwise leave unmarked, while TextBox182 belongs to the bouncing case.
    ''' </summary>
    Public Function GetTextBox182() As System.Windows.Forms.TextBox
        Return TextBox1
    End Function

    Public Function GetLabel362() As System.Windows.Forms.Label
        Return Label362
    End Function

    Public Function GetLabel422() As System.Windows.Forms.Label
        Return Label422
    End Function

End Class
