Imports System.Globalization

''' <summary>
''' The hydraulic window (EN 81-2 Annex K): pressures, cylinder wall, ram buckling. The hand-worked
''' cases use P 800 kg, Q 630 kg, direct acting (1:1), one cylinder d 140 / e 8 mm with Rp0.2 355,
''' rams of Rm 510, Rp0.2 355, E 210000 N/mm² (λn = π·√(210000 / 284) = 85.428), ram head 50 kg,
''' and gn = 9.81.
''' </summary>
Public Class HydraulicTests

    Private Shared Function Value(ByVal box As TextBox) As Double
        Return Double.Parse(box.Text, CultureInfo.CurrentCulture)
    End Function

    ''' <summary>
    ''' Chooses a direct hydraulic lift, the number of ram stages and the ram guiding on the main
    ''' window, then stores the lift data as the handlers do. Stages d 100 / 130 / 160 mm, walls
    ''' 10 / 8 / 8 mm, masses 120 / 150 / 180 kg, each of length l; l_rt 3500 mm.
    ''' </summary>
    Private Shared Function Lift(ByVal stages As Integer, ByVal guided As Boolean, ByVal l As Double) As izracunHidraulicniPogon_Form
        With ResetLift(1)
            Select Case stages
                Case 1 : .DataRadioButton3.Checked = True
                Case 2 : .DataRadioButton2.Checked = True
                Case Else : .DataRadioButton1.Checked = True
            End Select
            .OptionCheck01.Checked = guided
        End With
        ModelData.Recalculate()
        ModelData.P = 800
        ModelData.Q = 630
        ModelData.RopingRatio = 1
        ModelData.Ntp = 1
        ModelData.iz = 140
        ModelData.jb = 8
        ModelData.jl = 355
        ModelData.kp = 510
        ModelData.kq = 355
        ModelData.kr = 210000
        ModelData.jg = 50
        ModelData.lb = 3500
        ModelData.ks = {100, 130, 160}
        ModelData.kt = {10, 8, 8}
        ModelData.kw = {120, 150, 180}
        ModelData.kv = {l, l, l}
        Return ProgramForms().izracunHidraulicniPogon_Form
    End Function

    <Fact>
    Public Sub WindowFollowsTheLiftDataThroughTheQueue()
        Dim window = Lift(1, True, 3500)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
        ModelData.Recalculate()
        ' 9.81 · (800 + 630 + 120 + 50) / (π · 100² / 4)
        Assert.Equal(1.99848, Value(window.P100TextBox), 5)

        ' P typed on the main window: 9.81 · (1000 + 630 + 170) / 7853.98
        TypeInto(MainWindow().FourthTextBox, (1000).ToString())
        ModelData.Recalculate()
        Assert.Equal(2.24829, Value(window.P100TextBox), 5)
    End Sub

    <Fact>
    Public Sub PressuresAndCylinderWall()
        Dim window = Lift(1, True, 3500)
        ModelData.RunCalculation(AddressOf ModelData.CalculateHydraulics)
        ' Empty car: 9.81 · (800 + 170) / 7853.98; relief valve 1.4 · p100.
        Assert.Equal(1.21158, Value(window.P0TextBox), 5)
        Assert.Equal(2.79787, Value(window.PmaxTextBox), 5)
        Assert.Equal(1.15, Value(window.FaktorTrenjaHidraulikaTextBox))
        Assert.Equal(1.7, Value(window.FaktorSigurnostiHidraulikaTextBox))
        ' 2.3 · 1.7 · 1.99848 · 140 / (2 · 355) + 1
        Assert.Equal(2.5408, Value(window.EdnCylMinTextBox), 4)
        Assert.Equal(InputValidator.ValidBackColor, window.EdnCylTextBox.BackColor)
    End Sub

    <Fact>
    Public Sub SlenderSingleRamIsCheckedByEuler()
        Dim window = Lift(1, True, 3500)
        ModelData.RunCalculation(AddressOf ModelData.CalculatePiston1)
        ' Tube 100 / 80: A = π/4 · 3600, J = π/64 · (100⁴ - 80⁴), i = √((100² + 80²) / 16) = √1025.
        Assert.Equal(2827.433, Value(window.Ap1TextBox), 3)
        Assert.Equal(2898119.2, Value(window.J1TextBox), 1)
        Assert.Equal(32.0156, Value(window.I1TextBox), 4)
        ' λ = 3500 / 32.0156 = 109.32 ≥ λn: π² · 210000 · 2827.433 / (2 · 109.32²)
        Assert.Equal(109.3216, Value(window.Lambda1TextBox), 4)
        Assert.Equal(245171.06, Value(window.F5Gran1TextBox), 2)
        ' Fs = 1.4 · 9.81 · (1430 + 0.64 · 120 + 50)
        Assert.Equal(21381.09, Value(window.F51TextBox), 2)
        Assert.Equal(InputValidator.ValidBackColor, window.F51TextBox.BackColor)
        ' 2.3 · 1.7 · 1.99848 · 100 / (2 · 355) + 1
        Assert.Equal(2.10057, Value(window.EdnMin1TextBox), 5)
    End Sub

    <Fact>
    Public Sub ShortRamIsCheckedByTheParabola()
        Dim window = Lift(1, True, 1000)
        ModelData.RunCalculation(AddressOf ModelData.CalculatePiston1)
        ' λ = 1000 / 32.0156 = 31.235 < λn: 2827.433 / 2 · (510 - 300 · (31.235 / 85.428)²)
        Assert.Equal(664298.65, Value(window.F5Gran1TextBox), 2)
    End Sub

    <Fact>
    Public Sub GuidedTelescopicStageCarriesTheInnerStages()
        Dim window = Lift(3, True, 1200)
        ModelData.RunCalculation(AddressOf ModelData.CalculateHydraulics)
        ' p100 = 9.81 · (1430 + 450 + 50) / 7853.98 = 2.41066
        Assert.Equal(2.41066, Value(window.P100TextBox), 5)
        ' Stage 3, tube 160 / 144: i = √((160² + 144²) / 16), λ = 1200 / 53.8145 = 22.30 < λn.
        Assert.Equal(3820.177, Value(window.Ap3TextBox), 3)
        Assert.Equal(22.2988, Value(window.Lambda3TextBox), 4)
        Assert.Equal(935102.52, Value(window.F5Gran3TextBox), 2)
        ' Fs = 1.4 · 9.81 · (1430 + 0.64 · 180 + 120 + 150 + 50)
        Assert.Equal(25616.66, Value(window.F53TextBox), 2)
        ' 2.3 · 1.7 · 2.41066 · 160 / (2 · 355) + 1
        Assert.Equal(3.1241, Value(window.EdnMin3TextBox), 4)
        Assert.Equal(String.Empty, window.LambdaeTextBox.Text)
    End Sub

    <Fact>
    Public Sub UnguidedTwoStageRamBucklesAsTheEquivalentRam()
        Dim window = Lift(2, False, 1750)
        ModelData.RunCalculation(AddressOf ModelData.CalculateHydraulics)
        ' ν = √(J1 / J2) = √(2898119 / 5729184) = 0.71123, φ = 1.25 · ν - 0.2 = 0.68904,
        ' ie = √(φ · J2 / A2) = √(0.68904 · 5729184 / 3066.19), λe = 3500 / ie.
        Assert.Equal(35.8814, Value(window.IeTextBox), 4)
        Assert.Equal(97.5436, Value(window.LambdaeTextBox), 4)
        ' λe ≥ λn: π² · 210000 · 3066.19 / (2 · 97.5436²); no ram head without guiding:
        ' Fs = 1.4 · 9.81 · (1430 + 0.64 · 150 + 120)
        Assert.Equal(333957.15, Value(window.F5Gran2TextBox), 2)
        Assert.Equal(22606.16, Value(window.F52TextBox), 2)
        Assert.Equal(String.Empty, window.F53TextBox.Text)
    End Sub

    <Fact>
    Public Sub UnguidedThreeStageRamUsesItsOwnCoefficients()
        Dim window = Lift(3, False, 1200)
        ModelData.RunCalculation(AddressOf ModelData.CalculateHydraulics)
        ' ν = √(J1 / J3) = √(2898119 / 11063232) = 0.51182, φ = 1.5 · ν - 0.5 = 0.26773,
        ' ie = √(φ · J3 / A3), λe = 3500 / ie.
        Assert.Equal(27.8450, Value(window.IeTextBox), 4)
        Assert.Equal(125.6957, Value(window.LambdaeTextBox), 4)
    End Sub

    <Fact>
    Public Sub CylinderWallOutOfRangeIsStoredAsZeroAndFails()
        Dim window = Lift(1, True, 3500)
        ' The edn_cyl box takes 0.01 to 20 mm; 25 is stored as 0 and shown failing.
        TypeInto(MainWindow().InputBox012, (25).ToString())
        ModelData.Recalculate()
        Assert.Equal(0, ModelData.jb)
        Assert.Equal("0", window.EdnCylTextBox.Text)
        Assert.Equal(InputValidator.InvalidBackColor, window.EdnCylTextBox.BackColor)
    End Sub

End Class
