Public Class TractionTests

    Private Shared Function Window() As izracunPogonUzadTrakcija_Form
        Return ProgramForms().izracunPogonUzadTrakcija_Form
    End Function

    ''' <summary>
    ''' Chooses a groove on the main window as a user does, lets its handlers settle, and then sets
    ''' the angles β and γ (degrees).
    ''' </summary>
    Private Shared Sub ChooseGroove(ByVal button As RadioButton, ByVal beta As Double, ByVal gamma As Double)
        button.Checked = True
        ModelData.Recalculate()
        ModelData.Beta = ModelData.vp(beta)
        ModelData.Gamma = ModelData.vp(gamma)
    End Sub

    ''' <summary>
    ''' A geared electric 1:1 lift (or the lift type and drive given) with a semicircular groove:
    ''' P 1000 kg, Q 630 kg, G 1315 kg, five ropes of 10 mm, 0.35 kg/m and 60 kN with 30 m on each
    ''' side, Dt 400 mm, α 180°, v 1 m/s, ae 0.5 and a 0.8 m/s², no compensation, travelling cable,
    ''' guide friction or pulleys; EN 81-1 tables.
    ''' </summary>
    Private Shared Sub SetUpLift(Optional ByVal liftType As Integer = 0, Optional ByVal drive As Integer = 0)
        ResetLift(liftType, drive)
        ModelData._isMetric = False
        ChooseGroove(MainWindow().GetOptionButton01, 0, 40)
        MainWindow().GetCheckBox02.Checked = False
        ModelData.P = 1000
        ModelData.Q = 630
        ModelData.G = 1315
        ModelData.RopingRatio = 1
        ModelData.nr = 5
        ModelData._sfMinEn81 = 12
        ModelData.qs = 0.35
        ModelData.dr = 10
        ModelData.Frbl = 60000
        ModelData.ip = 400
        ModelData.Z1 = 30
        ModelData.Z2 = 30
        ModelData.Z3 = 0
        ModelData.Z4 = 0
        ModelData.Z6 = 10
        ModelData.ir = 180
        ModelData.iq = ModelData.vp(180)
        ModelData.vb = 1
        ModelData.dq = 0.5
        ModelData.dp = 0.8
        ModelData.uk = 0
        ModelData.ul = 0
        ModelData.MaValue = 0
        ModelData.LzValue = 0
        ModelData.hy = 0
        ModelData.es = 0
        ModelData.Count04 = 0
        ModelData.fa = 0
        ModelData.fe = 0
        ModelData.fi = 0
        ModelData.EgValue = 0
        ModelData.EiValue = 0
        ModelData.vn = 40
        ModelData.vo = 1
        ModelData.ik = 1450
        ModelData.hz = 0.7
        ModelData.vi = 80000
        ModelData.ji = 400
    End Sub

    ''' <summary>
    ''' Queues the routines as the main window's handlers do and runs them as the idle pass does,
    ''' the rope masses and pulley groups first.
    ''' </summary>
    Private Shared Sub Run(ByVal ParamArray routines() As ModelData.CalculationCallback)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        For Each routine As ModelData.CalculationCallback In routines
            ModelData.Recalculate(routine)
        Next
        ModelData.Recalculate()
    End Sub

    Private Shared Sub AssertShows(ByVal expected As Double, ByVal box As TextBox)
        Assert.Equal(expected, Double.Parse(box.Text, Globalization.CultureInfo.CurrentCulture), 3)
    End Sub

    <Fact>
    Public Sub TypedCarMassReachesTheTractionWindow()
        SetUpLift()
        Run(AddressOf ModelData.CalculateTraction)
        ModelData._isMetric = True
        TypeInto(MainWindow().FourthTextBox, (1100).ToString())
        ModelData._isMetric = False
        ModelData.Recalculate()
        ' (1100 + 1.25 · 630 + 5 · 0.35 · 30) · 9.81
        AssertShows(19031.4, Window().t1Section1TextBox)
    End Sub

    <Fact>
    Public Sub EachLoadCaseComparesT1T2WithItsLimit()
        SetUpLift()
        Run(AddressOf ModelData.CalculateTraction)
        With Window()
            ' Loading: (1000 + 787.5 + 52.5) · 9.81 against 1315 · 9.81, f = 0.4/π, e^(fπ) = e^0.4.
            AssertShows(18050.4, .t1Section1TextBox)
            AssertShows(12900.15, .t2Section1TextBox)
            AssertShows(1.39924, .t1T2Section1TextBox)
            AssertShows(1.49182, .extraT1T2Section1TextBox)
            AssertShows(0.1, .vsMiSection1TextBox)
            Assert.Equal(InputValidator.ValidBackColor, .t1T2Section1TextBox.BackColor)
            ' Braking the loaded car: 1682.5 · 10.31 against 1315 · 9.31, μ = 0.1/1.1.
            AssertShows(17346.575, .t1Section2TextBox)
            AssertShows(12242.65, .t2Section2TextBox)
            AssertShows(0.09091, .vsMiSection2TextBox)
            AssertShows(0.11575, .vsFSection2TextBox)
            AssertShows(1.43855, .extraT1T2Section2TextBox)
            Assert.Equal(InputValidator.ValidBackColor, .t1T2Section2TextBox.BackColor)
            ' Braking the empty car at the top: 1367.5 · 10.31 against 1000 · 9.31, too much.
            AssertShows(14098.925, .t1Section3TextBox)
            AssertShows(9310, .t2Section3TextBox)
            Assert.Equal(InputValidator.InvalidBackColor, .t1T2Section3TextBox.BackColor)
            ' Starting with a: the empty car going down (1367.5 · 10.61 / 1000 · 9.01) is the worse.
            AssertShows(14509.175, .t1Section4TextBox)
            AssertShows(9010, .t2Section4TextBox)
            AssertShows(1.61034, .t1T2Section4TextBox)
            ' Stalled: 1000 · 9.81 against the 52.5 kg of rope, which must slip: e^0.8.
            AssertShows(9810, .t1Section5TextBox)
            AssertShows(515.025, .t2Section5TextBox)
            AssertShows(2.22554, .extraT1T2Section5TextBox)
            AssertShows(0.2, .vsMiSection5TextBox)
            Assert.Equal(InputValidator.ValidBackColor, .t1T2Section5TextBox.BackColor)
        End With
    End Sub

    <Fact>
    Public Sub GroovesGiveTheirFrictionFactorAndPressure()
        SetUpLift()
        With Window()
            ' Undercut semicircular, β 90°: f = μ · 4 (1 − sin 45°) / (π/2 − 1);
            ' p = 16505.325 / (5 · 10 · 400) · 8 cos 45° / (π/2 − 1).
            ChooseGroove(MainWindow().GetRadioButton19, 90, 40)
            Run(AddressOf ModelData.CalculateTraction, AddressOf ModelData.CalculateRopeSafety)
            AssertShows(0.205252, .vsFSection1TextBox)
            AssertShows(0.410505, .vsFSection5TextBox2)
            AssertShows(8.17877, .pgTextBox2)
            ' Hardened V-groove, γ 40°: f = μ / sin 20°; p uses 4.5 / sin 20°.
            ChooseGroove(MainWindow().GetRadioButton18, 0, 40)
            Run(AddressOf ModelData.CalculateTraction, AddressOf ModelData.CalculateRopeSafety)
            AssertShows(0.292380, .vsFSection1TextBox)
            AssertShows(10.85813, .pgTextBox2)
            Assert.Equal(InputValidator.InvalidBackColor, .pgTextBox2.BackColor)
            AssertShows(8.25, .pgdTextBox)
            ' V-groove with undercut, not hardened: β for loading, γ when stalled.
            ChooseGroove(MainWindow().GetOptionButton03, 90, 40)
            Run(AddressOf ModelData.CalculateTraction)
            AssertShows(0.205252, .vsFSection1TextBox)
            AssertShows(0.584761, .vsFSection5TextBox2)
            ' Semicircular without undercut: p uses 8/π.
            ChooseGroove(MainWindow().GetOptionButton01, 0, 40)
            Run(AddressOf ModelData.CalculateRopeSafety)
            AssertShows(2.10152, .pgTextBox2)
            Assert.Equal(InputValidator.ValidBackColor, .pgTextBox2.BackColor)
        End With
    End Sub

    <Fact>
    Public Sub SafetyFactorUsesNeqOfGrooveAndPulleys()
        SetUpLift()
        ChooseGroove(MainWindow().GetRadioButton19, 82.5, 40)
        ' One deflection pulley on each side, 320 and 400 mm, the car side's a reverse bend.
        ModelData.es = 1
        ModelData.et = 320
        ModelData.Count04 = 1
        ModelData.ex = 400
        ModelData.EgValue = 1
        Run(AddressOf ModelData.CalculateRopeLoad)
        With Window()
            ' Neq(t) between 80° (3.0) and 85° (3.8); Kp = (400/360)^4, Neq(p) = Kp (1 + 4 · 1).
            AssertShows(3.4, .neqTTextBox)
            AssertShows(2.44141, .kpCTextBox)
            AssertShows(1, .kpCwTextBox2)
            AssertShows(1.52416, .kpFsTextBox2)
            Assert.Equal("1", .nprFsTextBox.Text)
            Assert.Equal("1", .npsFsTextBox.Text)
            AssertShows(7.62079, .neqPTextBox)
            AssertShows(11.02079, .neqTextBox)
            ' Annex N with Dt/dr = 40; Sf = 5 · 60000 / ((1630 + 52.5) · 9.81) falls short of it.
            AssertShows(19.34949, .sfMinTextBox)
            AssertShows(18.17595, .sfTextBox)
            Assert.Equal(InputValidator.InvalidBackColor, .sfTextBox.BackColor)
            Assert.Equal("12", .sfMinEn81TextBox.Text)
            AssertShows(40, .dtsDrTextBox)
            Assert.Equal(InputValidator.ValidBackColor, .dtsDrTextBox.BackColor)
        End With
    End Sub

    <Fact>
    Public Sub RopeSafetyTablesAreFilledFromTheStart()
        For Each table As Double() In {ModelData._gammaTableInUse, ModelData._gammaNeqtTableInUse, ModelData._betaTableInUse, ModelData._betaNeqtTableInUse}
            Array.Clear(table, 0, table.Length)
        Next
        MainWindow(afresh:=True)
        SetUpLift()
        ChooseGroove(MainWindow().GetRadioButton18, 0, 40)
        Run(AddressOf ModelData.CalculateRopeLoad)
        With Window()
            ' Hardened V-groove, γ 40°, no pulleys: Neq(t) = Neq = 7.1; Annex N with Dt/dr = 40.
            AssertShows(7.1, .neqTTextBox)
            AssertShows(7.1, .neqTextBox)
            AssertShows(16.48981, .sfMinTextBox)
        End With
    End Sub

    <Fact>
    Public Sub DriveFiguresStretchAndHydraulicRopes()
        SetUpLift()
        Run(AddressOf ModelData.CalculateEfficiency, AddressOf ModelData.CalculateDeflection)
        With Window()
            ' 1450/min through 40:1 on 400 mm; out of balance 3605.175 N either way; η 0.7.
            AssertShows(0.759218, .v0TextBox2)
            AssertShows(25.75125, .melTextBox)
            AssertShows(3.91016, .pelTextBox)
            AssertShows(29405.475, .slTextBox2)
            ' 630 · 9.81 · 30 m over 5 ropes of π · 10²/4 mm² at 80000 N/mm².
            AssertShows(5.90175, .strTextBox2)
        End With
        ' Double wrap loads the shaft twice.
        MainWindow().GetCheckBox02.Checked = True
        Run(AddressOf ModelData.CalculateEfficiency)
        AssertShows(58810.95, Window().slTextBox2)
        ' The same ropes on an indirect hydraulic lift: 5 · 60000 / ((1000 + 630 + 17.5) · 9.81), dPh/dr = 40.
        SetUpLift(1, 1)
        Run(AddressOf ModelData.CalculatePressure)
        With CType(ProgramForms().izracunHidraulicniPogon_Form, izracunHidraulicniPogon_Form)
            AssertShows(18.56209, .SfHTextBox)
            AssertShows(40, .DPhDrTextBox)
        End With
    End Sub

    <Fact>
    Public Sub GearlessDriveTurnsTheSheaveAtTheMotorSpeed()
        SetUpLift(0, 1)
        ModelData.ip = 320
        ModelData.ik = 240
        ModelData.RopingRatio = 2
        Run(AddressOf ModelData.CalculateEfficiency)
        With Window()
            ' No gearbox, so vn:vo 40:1 does not count: π · 0.32 · 240/60 / 2; out of balance (315/2 + 52.5) · 9.81 N, η 0.7.
            AssertShows(2.010619, .v0TextBox2)
            AssertShows(470.88, .melTextBox)
            AssertShows(11.834505, .pelTextBox)
        End With
    End Sub

    <Fact>
    Public Sub WrapAngleOutOfRangeLeavesNoTraction()
        SetUpLift()
        ' 600° lies outside 20° to 520°: the box turns invalid and α becomes 0, so e^(fα) = 1.
        ModelData._isMetric = True
        TypeInto(MainWindow().GetInputBox15, (600).ToString())
        ModelData._isMetric = False
        Run()
        Assert.Equal(InputValidator.InvalidBackColor, MainWindow().GetInputBox15.BackColor)
        With Window()
            AssertShows(1, .extraT1T2Section1TextBox)
            Assert.Equal(InputValidator.InvalidBackColor, .t1T2Section1TextBox.BackColor)
            Assert.Equal(InputValidator.InvalidBackColor, .t1T2Section2TextBox.BackColor)
        End With
    End Sub

    <Fact>
    Public Sub ARopeChosenFromTheListGivesItsMassToTheRopeForces()
        SetUpLift()
        ModelData.UcitajTipoveUzadi()
        Dim rope As ModelData.RopeType = ProgramApplication().tipoviUzadi(3)
        ModelData.ZatvoriTipoveUzadi()
        ModelData._isMetric = True
        MainWindow().GetCheckBox46.Checked = False
        MainWindow().GetComboBox51.SelectedIndex = 3
        ModelData._isMetric = False
        ModelData.Recalculate()
        Assert.Equal(rope._massPerMetre, ModelData.qs)
        ' (1000 + 1.25 · 630 + 5 · qs · 30) · 9.81
        AssertShows((1787.5 + 150 * rope._massPerMetre) * 9.81, Window().t1Section1TextBox)
    End Sub

End Class
