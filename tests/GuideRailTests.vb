''' <summary>
''' The guide-rail check (EN 81-1 / EN 81-2 Annex G, EN 81-50 5.10) as the program runs it: the inputs
''' stored in ModelData as the main window's handlers store them, the routines run through the
''' calculation queue, the results read from the guide-rail window. The expected figures are worked
''' by hand in the comments (gn = 9.81 m/s²).
''' </summary>
Public Class GuideRailTests

    Private Shared Function Vodilice() As izracunVodilice_Form
        Return GuideRailWindow()
    End Function

    Private Shared Function Broj(ByVal polje As Control) As Double
        Return Double.Parse(polje.Text)
    End Function

    ''' <summary>
    ''' A geared electric lift at 1 m/s: a car of P = 800 kg for Q = 630 kg, Dx = 1100 mm, Dy = 1400 mm,
    ''' centrally guided and suspended on two T89/B rails typed in, not chosen from the catalogue
    ''' (A 1570 mm², q1 12.32 kg/m, c 10 mm, Ix 596000 mm⁴, Wx 14500 mm³,
    ''' Iy 525000 mm⁴, Wy 11800 mm³, imin 18.3 mm, Rm 370, A5 26 %, E 210000 N/mm²), guide shoes
    ''' h = 3000 mm apart, brackets l = 2000 mm apart, rail line 20 m, Fp = 500 N, k3 = 2, M = 100 N,
    ''' progressive safety gear; entrance 1 with FD = 2472 N at (700, 0), entrance 2 (absent) with
    ''' 3000 N at (0, 700). A counterweight of 1115 kg, 120 × 700 mm, shoes 2000 mm apart, on two
    ''' T70-1/B rails (A 950, q1 7.46, c 6, Ix 371100, Wx 8000, Iy 185900, Wy 5310, imin 14), brackets
    ''' 2000 mm apart, k3 = 1.5, without safety gear. The rails' λ, ω and σperm are computed first.
    ''' </summary>
    Private Shared Function Lift(Optional ByVal Rm As Double = 370) As podaciDizalo_Form
        Dim prozor As podaciDizalo_Form = ResetLift(0)
        prozor.OptionTwo.Checked = True
        prozor.OptionFour.Checked = True
        ' 1 m/s, at which the safety gear lists offer every type these tests choose.
        TypeInto(prozor.v_TextBox, Number(1))
        ModelData.Recalculate()
        ModelData.RailCr = New ModelData.RailProfile("T89/B", 89, 62, 0, 15.88, 33.4, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1570, 12.32, 0, 596000, 14500, 19.5, 525000, 11800, 18.3, Rm, 26, 210000)
        ModelData.RailCwr = New ModelData.RailProfile("T70-1/B", 70, 65, 0, 9, 34, 6, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 950, 7.46, 0, 371100, 8000, 19.8, 185900, 5310, 14, 370, 26, 210000)
        ModelData.P = 800
        ModelData.Q = 630
        ModelData.HaValue = 1100
        ModelData.HbValue = 1400
        ModelData.hm = 0
        ModelData.hn = 0
        ModelData.C_cL = 0
        ModelData.ho = 0
        ModelData.hp = 0
        ModelData.HeValue = 3000
        ModelData._nCr = 2
        ModelData._lCr = 2000
        ModelData._lCrt = 20000
        ModelData._fp = 500
        ModelData.ig = 2
        ModelData.IdValue = 100
        ModelData.HtValues = {2472, 3000, 0, 0}
        ModelData.HgValues = {700, 0, 0, 0}
        ModelData.HhValues = {0, 700, 0, 0}
        prozor.InputOption1.Checked = True
        prozor.InputOption2.Checked = False
        prozor.InputOption3.Checked = False
        prozor.InputOption4.Checked = False
        prozor.SecondComboBox.SelectedItem = prozor.sPostupnimDjelovanjem_msg
        ModelData.G = 1115
        ModelData.LuValue = 2000
        ModelData.ls = 120
        ModelData.lt = 700
        ModelData._nCwr = 2
        ModelData._lCwr = 2000
        ModelData._lCwrt = 20000
        ModelData.GgValue = 1.5
        prozor.GetCheckBox39.Checked = False
        For Each racun As ModelData.CalculationCallback In New ModelData.CalculationCallback() {AddressOf ModelData.CalculateCarRail1, AddressOf ModelData.CalculateCarRail2, AddressOf ModelData.CalculateCarRail3, AddressOf ModelData.CalculateCarRail4, AddressOf ModelData.CalculateCarRail5, AddressOf ModelData.CalculateCwtRail1, AddressOf ModelData.CalculateCwtRail2, AddressOf ModelData.CalculateCwtRail3, AddressOf ModelData.CalculateCwtRail4, AddressOf ModelData.CalculateCwtRail5}
            ModelData.Recalculate(racun)
        Next
        ModelData.Recalculate()
        Return prozor
    End Function

    <Fact>
    Public Sub BracketDistanceTypedInTheWindowChangesItsResults()
        Lift()
        Dim prozor As izracunVodilice_Form = Vodilice()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate()
        ' My = 3·Fx·l/16 = 3 · 283.26375 · 2000 / 16
        Assert.Equal(106223.906, Broj(prozor.TextBoxSlot07), 3)

        TypeInto(prozor.GetWidthBox(), "2500")
        ModelData.Recalculate()
        ' λ = 2500 / 18.3; My = 3 · 283.26375 · 2500 / 16
        Assert.Equal(2500, ModelData._lCr)
        Assert.Equal(136.612, Broj(prozor.SafetyTextBox), 3)
        Assert.Equal(132779.883, Broj(prozor.TextBoxSlot07), 3)
    End Sub

    <Fact>
    Public Sub RailSlendernessBucklingFactorAndPermissibleStresses()
        Dim glavniProzor As podaciDizalo_Form = Lift(440)
        ' λ = 2000 / 18.3 = 109.2896; ω370 = 0.00001711 · λ^2.35 + 1.04 = 2.0966 (85 < λ ≤ 115),
        ' ω520 = 0.0002533 · λ² = 3.0255 (λ > 89); Rm 440: ω = 2.0966 + (3.0255 − 2.0966) · 70 / 150
        Assert.Equal(109.2896, Broj(glavniProzor.lambda_cr_TextBox), 4)
        Assert.Equal(2.53007, Broj(Vodilice().LoadTextBox), 5)
        ' A5 = 26 % ≥ 12 %: σperm1 = 440 / 2.25, σperm1e = 440 / 1.8
        Assert.Equal(195.5556, Broj(glavniProzor.TextBox7), 4)
        Assert.Equal(244.4444, Broj(glavniProzor.txt_sigmaPerm1e_Cr), 4)
    End Sub

    <Fact>
    Public Sub SafetyGearOperationOfCentrallySuspendedCar()
        Lift()
        ModelData.Recalculate(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.Recalculate()
        Dim prozor As izracunVodilice_Form = Vodilice()
        ' Progressive safety gear k1 = 2. Q moved Dx/8 = 137.5 mm (front):
        ' Fx = 2 · 9.81 · 630 · 137.5 / (2 · 3000) = 283.264 N; moved Dy/8 = 175 mm (right):
        ' Fy = 2 · 9.81 · 630 · 175 / (2/2 · 3000) = 721.035 N
        Assert.Equal(283.264, Broj(prozor.TextBoxSlot08), 3)
        Assert.Equal(721.035, Broj(prozor.TextBoxSlot05), 3)
        ' Fv = Fk + gn·Mg + Fp = 2 · 9.81 · 1430 / 2 + 9.81 · 12.32 · 20 + 500 = 16945.484 N
        Assert.Equal(16945.484, Broj(prozor.TextBoxSlot02), 3)
        ' σk = (Fv + k3·M) · ω / A = 17145.484 · 2.0966 / 1570 = 22.896;
        ' σm = Mx/Wx = (3 · 721.035 · 2000 / 16) / 14500 = 18.647 (right position);
        ' σ = σm + 17145.484 / 1570 = 29.568; σc = σk + 0.9 · σm = 39.679
        Assert.Equal(22.896, Broj(prozor.TextBoxSlot01), 3)
        Assert.Equal(29.568, Broj(prozor.InputBox23), 3)
        Assert.Equal(39.679, Broj(prozor.TextBox6), 3)
        ' σF = 1.85 · 283.264 / 10² = 5.240; δx = 0.7 · 283.264 · 2000³ / (48 · 210000 · 525000) = 0.29975;
        ' δy = 0.7 · 721.035 · 2000³ / (48 · 210000 · 596000) = 0.67211
        Assert.Equal(5.240, Broj(prozor.InputBox22), 3)
        Assert.Equal(0.29975, Broj(prozor.InputBox21), 5)
        Assert.Equal(0.67211, Broj(prozor.InputBox20), 5)
        ' σperm1e = 370 / 1.8 = 205.556, δperm = 5 mm: all within
        Assert.Equal(205.556, Broj(prozor.TextBox48), 3)
        Assert.Equal(InputValidator.ValidBackColor, prozor.TextBox6.BackColor)
        Assert.Equal(ChrW(8804), prozor.Label392.Text)
    End Sub

    <Fact>
    Public Sub NormalRunningOfCentrallySuspendedCar()
        Lift()
        ModelData.Recalculate(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.Recalculate()
        Dim prozor As izracunVodilice_Form = Vodilice()
        ' k2 = 1.2: Fx = 1.2 · 9.81 · 630 · 137.5 / 6000 = 169.958, Fy = 1.2 · 9.81 · 630 · 175 / 3000 = 432.621
        Assert.Equal(169.958, Broj(prozor.InputBox19), 3)
        Assert.Equal(432.621, Broj(prozor.InputBox16), 3)
        ' No safety gear force and no buckling: Fv = 2417.184 + 500, σv = (2917.184 + 200) / 1570 = 1.98547;
        ' σ = Mx/Wx + σv = 162232.875 / 14500 + 1.98547 = 13.17394
        Assert.Equal(2917.184, Broj(prozor.InputBox13), 3)
        Assert.Equal(1.98547, Broj(prozor.InputBox12), 5)
        Assert.Equal(13.17394, Broj(prozor.InputBox11), 5)
        Assert.Equal(164.444, Broj(prozor.TextBox54), 3)
    End Sub

    <Fact>
    Public Sub LoadingAtTheEntrancesTheCarHas()
        Lift()
        ModelData.Recalculate(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.Recalculate()
        Dim prozor As izracunVodilice_Form = Vodilice()
        ' Entrance 1: P at the centre, FD1 = 2472 N at x = 700 mm: Fx = 2472 · 700 / (2 · 3000) = 288.4 N
        Assert.Equal(288.4, Broj(prozor.InputBox06), 3)
        ' Entrance 2 would give Fy = 3000 · 700 / 3000 = 700 N, but the car has no entrance 2
        Assert.Equal(700, Broj(prozor.Fy_cr_s3_TextBox(1)), 3)
        Assert.Equal(0, Broj(prozor.InputBox03), 3)
        ' σk = (2917.184 + 200) · 2.0966 / 1570 = 4.16273; σF = 1.85 · 288.4 / 100 = 5.3354
        Assert.Equal(4.16273, Broj(prozor.ToleranceBox), 5)
        Assert.Equal(5.3354, Broj(prozor.LimitBox), 4)
    End Sub

    <Fact>
    Public Sub CantileveredCarCarriesItsOwnMassOnTheRails()
        Lift()
        ModelData.C_cL = 600
        ModelData.Recalculate(AddressOf ModelData.dep_vireneSmice_MM_2)
        ModelData.Recalculate()
        Dim prozor As izracunVodilice_Form = Vodilice()
        ' C moved 600 mm from the rails: Fx = 1.2 · 9.81 · (800 · 600 + 630 · 737.5) / (2 · 3000) = 1853.354;
        ' σF = 1.85 · 1853.354 / 100 = 34.287; δx = 0.7 · 1853.354 · 2000³ / (48 · 210000 · 525000) = 1.96122
        Assert.Equal(1853.354, Broj(prozor.InputBox19), 3)
        Assert.Equal(34.287, Broj(prozor.InputBox10), 3)
        Assert.Equal(1.96122, Broj(prozor.InputBox09), 5)
    End Sub

    <Fact>
    Public Sub CounterweightRailsInNormalRunningSafetyGearOperationAndJump()
        Dim glavniProzor As podaciDizalo_Form = Lift()
        glavniProzor.GetCheckBox39.Checked = True
        glavniProzor.GetComboBox41.SelectedItem = glavniProzor.sTrenutnimDjelovanjem_msg
        ModelData.Recalculate(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
        ModelData.Recalculate()
        Dim prozor As izracunVodilice_Form = Vodilice()
        ' G acts 0.1 · 120 = 12 mm across and 0.05 · 700 = 35 mm along the rails. Running, k2 = 1.2:
        ' Fx = 1.2 · 9.81 · 1115 · 12 / (2 · 2000) = 39.377, Fy = 1.2 · 9.81 · 1115 · 35 / 2000 = 229.701
        Assert.Equal(39.377, Broj(prozor.TextBox12), 3)
        Assert.Equal(229.701, Broj(prozor.TextBox09), 3)
        ' Instantaneous safety gear, k1 = 5: Fx = 164.072, Fy = 957.088;
        ' Fv = 5 · 9.81 · 1115 / 2 + 9.81 · 7.46 · 20 + 500 = 29309.027;
        ' λ = 2000 / 14 = 142.857, ω = 0.00016887 · λ² = 3.44633; σk = (29309.027 + 150) · 3.44633 / 950 = 106.869
        Assert.Equal(164.072, Broj(prozor.TextBox1), 3)
        Assert.Equal(957.088, Broj(prozor.TextBox21), 3)
        Assert.Equal(29309.027, Broj(prozor.TextBox18), 3)
        Assert.Equal(106.869, Broj(prozor.TextBox17), 3)
        ' The jump when the car's progressive safety gear acts, k1 = 2: Fx = 2 · 9.81 · 1115 · 12 / 4000 = 65.629
        Assert.Equal(65.629, Broj(prozor.TextBoxSlot20), 3)
        ' δperm is 5 mm with safety gear on the counterweight
        Assert.Equal(5, Broj(prozor.RearTextBox))
    End Sub

    <Fact>
    Public Sub ElongationBelowEightPercentLeavesNoPermissibleStress()
        Dim glavniProzor As podaciDizalo_Form = Lift()
        ' The A5 box takes 8 % and more; 5 % is stored as 0, for which EN 81 gives no safety factor.
        glavniProzor.TextBox10.Text = "5"
        ModelData.Recalculate()
        Dim prozor As izracunVodilice_Form = Vodilice()
        Assert.Equal(0, ModelData.RailCr.Value31)
        Assert.Equal(0, Broj(prozor.TextBox48))
        Assert.Equal(InputValidator.InvalidBackColor, prozor.InputBox23.BackColor)
        Assert.Equal(">", prozor.Label392.Text)
        Assert.Equal(ChrW(8804), prozor.Label332.Text)
    End Sub

End Class
