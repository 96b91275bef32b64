Imports System.Reflection

Public Class BuildingLoadsTests

    Private Const Tolerance As Integer = 6

    ''' <summary>
    ''' A window of the program as its My.Forms holds it (the test assembly's My.Forms is its own).
    ''' </summary>
    Friend Shared Function DefaultForm(ByVal name As String) As Form
        Dim myProject As Type = GetType(ModelData.LoadRecord).Assembly.GetType("Raldevan.My.MyProject")
        Dim forms As Object = myProject.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function

    Private Shared Function Main() As podaciDizalo_Form
        Return CType(DefaultForm("podaciDizalo_Form"), podaciDizalo_Form)
    End Function

    Private Shared Function Loads() As opterecenjaGradevina_Form
        Return CType(DefaultForm("opterecenjaGradevina_Form"), opterecenjaGradevina_Form)
    End Function

    Private Shared Function Force(ByVal box As TextBox) As Double
        Return Double.Parse(box.Text)
    End Function

    ''' <summary>
    ''' An electric 2:1 lift: P 800 kg, Q 630 kg, G 1115 kg, two travelling cables of 20 m at
    ''' 0.25 kg/m (5 kg on the car), machine 400 + bedplate 100 + m_ae 20 kg, two car buffers and one
    ''' counterweight buffer, two 30 m rails a side (10 and 5 kg/m), progressive car safety gear and
    ''' none on the counterweight; car centre 100 mm off the suspension point in y.
    ''' </summary>
    Private Shared Sub SetUpElectricLift()
        Dim window As podaciDizalo_Form = Main()
        window.GetOptionCombo28.SelectedIndex = 0
        ModelData.HuValue = 800 : ModelData.GuideCount = 630 : ModelData.LvValue = 1115
        ModelData.hv = 2 : ModelData.hw = 20 : ModelData.hx = 0.25
        ModelData.IaValue = 400 : ModelData.IbValue = 100 : ModelData.IcValue = 20
        ModelData.ga = 2 : ModelData.gj = 1
        ModelData.RopingRatio = 2 : ModelData.IndirectFlag = 1
        ModelData._nCr = 2 : ModelData._lCrt = 30000 : ModelData.SecondaryLoad.Value22 = 10
        ModelData._nCwr = 2 : ModelData._lCwrt = 30000 : ModelData.PrimaryLoad.Value22 = 5
        ModelData.HaValue = 1100 : ModelData.HbValue = 1400 : ModelData.HeValue = 3000
        ModelData.hm = 0 : ModelData.hn = 100 : ModelData.ho = 0 : ModelData.hp = 0
        ModelData.lt = 800 : ModelData.ls = 150 : ModelData.LuValue = 2000
        ModelData.vb = 0.5
        window.postaviZahvatniUredajKabineItems()
        window.SecondComboBox.SelectedIndex = 3
        window.GetCheckBox39.Checked = False
    End Sub

    <Fact>
    Public Sub BuildingLoadsButtonShowsTheForcesOfTheLiftData()
        SetUpElectricLift()
        Main().izracunOpterecenjaGradevina_Button.PerformClick()
        Try
            Assert.True(Loads().Visible)
            ' 4 · 9.81 · (800 + 5 + 630) / 2
            Assert.Equal(28154.7, Force(Loads().FbCTextBox), Tolerance)
        Finally
            Loads().Hide()
        End Try
    End Sub

    <Fact>
    Public Sub NewBufferCountIsQueuedAndShown()
        SetUpElectricLift()
        ModelData.ga = 4
        Main().NotifyNbC()
        ModelData.Recalculate()
        Assert.Equal(14077.35, Force(Loads().FbCTextBox), Tolerance)
    End Sub

    <Fact>
    Public Sub BuffersTakeFourTimesTheStaticLoad()
        SetUpElectricLift()
        ModelData.CalculateBuffers()
        Assert.Equal(28154.7, Force(Loads().FbCTextBox), Tolerance)
        ' 4 · 9.81 · 1115 / 1
        Assert.Equal(43752.6, Force(Loads().FbCwTextBox), Tolerance)
    End Sub

    <Fact>
    Public Sub JackOfAnIndirectHydraulicLiftCarriesTwiceTheCar()
        SetUpElectricLift()
        ModelData.RopingRatio = 2 : ModelData.jg = 50 : ModelData.iy = 300 : ModelData.jf = 100
        ModelData.CalculateBuffers()
        ' 9.81 · (2 · 1435 + 50 + 300 + 0.9 · 100)
        Assert.Equal(32471.1, Force(Loads().FcyrTextBox), Tolerance)
    End Sub

    <Fact>
    Public Sub MachineOfA2To1ElectricLiftTakesHalfTheSuspendedMasses()
        SetUpElectricLift()
        ModelData.CalculateMasses()
        ' 9.81 · (400 + 100 + 20 + (1435 + 1115) / 2), and the other half at the rope hitches
        Assert.Equal(17608.95, Force(Loads().FmchTextBox), Tolerance)
        Assert.Equal(12507.75, Force(Loads().FsTextBox), Tolerance)
    End Sub

    <Fact>
    Public Sub HydraulicMachineCarriesNoRopesAndTheFixedRopeEndTakesTheCar()
        SetUpElectricLift()
        Main().GetOptionCombo28.SelectedIndex = 1
        Try
            ModelData.RopingRatio = 2 : ModelData.IndirectFlag = 1
            ModelData.CalculateMasses()
            Assert.Equal(5101.2, Force(Loads().FmchTextBox), Tolerance)
            Assert.Equal(14077.35, Force(Loads().FsTextBox), Tolerance)
        Finally
            Main().GetOptionCombo28.SelectedIndex = 0
        End Try
    End Sub

    <Fact>
    Public Sub RailsTakeTheirWeightAndTheProgressiveSafetyGear()
        SetUpElectricLift()
        ModelData.CalculateTravellingCable()
        ' 9.81 · 10 · 30 + 2 · 9.81 · 1435 / 2
        Assert.Equal(17020.35, Force(Loads().FcrTextBox), Tolerance)
        ' 2 · 9.81 · 630 · 1100/8 / (2 · 3000)
        Assert.Equal(283.26375, Force(Loads().FxCrTextBox), Tolerance)
        ' 2 · 9.81 · (630 · (100 + 1400/8) + 805 · 100) / (1 · 3000)
        Assert.Equal(1659.525, Force(Loads().FyCrTextBox), Tolerance)
        ' no counterweight safety gear: its rails' weight, and 1.2 in normal use
        Assert.Equal(1471.5, Force(Loads().FcwrTextBox), Tolerance)
        Assert.Equal(131.2578, Force(Loads().FxCwrTextBox), Tolerance)
        Assert.Equal(98.44335, Force(Loads().FyCwrTextBox), Tolerance)
    End Sub

    <Fact>
    Public Sub InstantaneousSafetyGearOnCarAndCaptiveRollerOnCounterweight()
        SetUpElectricLift()
        Dim window As podaciDizalo_Form = Main()
        window.SecondComboBox.SelectedIndex = 0
        window.GetCheckBox39.Checked = True
        Try
            window.postaviZahvatniUredajProtuutegaItems()
            window.GetComboBox41.SelectedIndex = 1
            ModelData.CalculateBuildingLoads()
            ' 2943 + 5 · 9.81 · 1435 / 2 and 1471.5 + 3 · 9.81 · 1115 / 2
            Assert.Equal(38136.375, Force(Loads().FcrTextBox), Tolerance)
            Assert.Equal(17878.725, Force(Loads().FcwrTextBox), Tolerance)
        Finally
            window.GetCheckBox39.Checked = False
        End Try
    End Sub

    <Fact>
    Public Sub BufferCountOutOfRangeIsMarkedAndGivesNoFiniteForce()
        SetUpElectricLift()
        Dim window As podaciDizalo_Form = Main()
        Dim box As TextBox = window.GetDataTextBox17
        box.Text = "25"
        GetType(podaciDizalo_Form).GetMethod("ApplyGaInput", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(window, {box, EventArgs.Empty})
        ModelData.Recalculate()
        Assert.Equal(InputValidator.InvalidBackColor, box.BackColor)
        Assert.Equal(0UI, ModelData.ga)
        Assert.True(Double.IsPositiveInfinity(Force(Loads().FbCTextBox)))
    End Sub

End Class
