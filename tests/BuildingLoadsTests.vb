''' <summary>
''' The buffer, jack, machine and suspension loads of opterecenjaGradevina_Form (its rail loads come
''' with the guide-rail calculations). The hand-worked cases use an electric 2:1 lift: P 800 kg,
''' Q 630 kg, G 1115 kg, two travelling cables of 20 m at 0.25 kg/m (5 kg of them on the car),
''' machine 400 + bedplate 100 + m_ae 20 kg, two car buffers, one counterweight buffer; gn = 9.81.
''' </summary>
Public Class BuildingLoadsTests

    Private Const Tolerance As Integer = 6

    Private Shared Function Loads() As opterecenjaGradevina_Form
        Return ProgramForms().opterecenjaGradevina_Form
    End Function

    Private Shared Function Force(ByVal box As TextBox) As Double
        Return Double.Parse(box.Text)
    End Function

    Private Shared Sub SetUpElectricLift()
        ResetLift(0)
        ModelData.P = 800 : ModelData.Q = 630 : ModelData.G = 1115
        ModelData.hv = 2 : ModelData.hw = 20 : ModelData.hx = 0.25
        ModelData.IaValue = 400 : ModelData.IbValue = 100 : ModelData.IcValue = 20
        ModelData.ga = 2 : ModelData.gj = 1
        ModelData.RopingRatio = 2 : ModelData.IndirectFlag = 1
    End Sub

    <Fact>
    Public Sub WindowFollowsTheLiftDataThroughTheQueue()
        SetUpElectricLift()
        Dim window As podaciDizalo_Form = MainWindow()
        ' P typed on the main window queues the loads that read it.
        TypeInto(window.FourthTextBox, (1000).ToString())
        ModelData.Recalculate()
        ' The main window's button.
        window.MainTabControl.SelectedTab = window.tpZavrsniIzracuni
        window.izracunOpterecenjaGradevina_Button.PerformClick()
        Try
            Assert.True(Loads().Visible)
            ' 4 · 9.81 · (1000 + 5 + 630) / 2, and 9.81 · (520 + (1635 + 1115) / 2)
            Assert.Equal(32078.7, Force(Loads().FbCTextBox), Tolerance)
            Assert.Equal(18589.95, Force(Loads().FmchTextBox), Tolerance)
        Finally
            Loads().Hide()
        End Try
    End Sub

    <Fact>
    Public Sub BuffersTakeFourTimesTheStaticLoad()
        SetUpElectricLift()
        ModelData.CalculateBuffers()
        ' 4 · 9.81 · (800 + 5 + 630) / 2 and 4 · 9.81 · 1115 / 1
        Assert.Equal(28154.7, Force(Loads().FbCTextBox), Tolerance)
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
        ModelData.CalculateTravellingCable()
        ' 9.81 · (400 + 100 + 20 + (1435 + 1115) / 2), and the other half at the rope hitches
        Assert.Equal(17608.95, Force(Loads().FmchTextBox), Tolerance)
        Assert.Equal(12507.75, Force(Loads().FsTextBox), Tolerance)
    End Sub

    <Fact>
    Public Sub HydraulicMachineCarriesNoRopesAndTheFixedRopeEndTakesTheCar()
        SetUpElectricLift()
        ' A hydraulic lift with indirect drive chosen on the main window, which sets the roping.
        MainWindow().GetOptionCombo28.SelectedIndex = 1
        MainWindow().GetOptionCombo27.SelectedIndex = 1
        Try
            ModelData.Recalculate()
            Assert.Equal(2.0, ModelData.RopingRatio)
            ' 9.81 · (400 + 100 + 20) and 9.81 · 1435
            Assert.Equal(5101.2, Force(Loads().FmchTextBox), Tolerance)
            Assert.Equal(14077.35, Force(Loads().FsTextBox), Tolerance)
        Finally
            MainWindow().GetOptionCombo28.SelectedIndex = 0
            ModelData.Recalculate()
        End Try
    End Sub

    <Fact>
    Public Sub BufferCountOutOfRangeIsMarkedAndGivesNoFiniteForce()
        SetUpElectricLift()
        Dim box As TextBox = MainWindow().GetDataTextBox17
        TypeInto(box, "25")
        ModelData.Recalculate()
        Assert.Equal(InputValidator.InvalidBackColor, box.BackColor)
        Assert.Equal(0UI, ModelData.ga)
        Assert.True(Double.IsPositiveInfinity(Force(Loads().FbCTextBox)))
    End Sub

End Class
