' Handles edits to the form's numeric inputs. Each handler casts the sender to a Control and
' passes it to InputValidator with a range for that field. It stores the returned number in a
' shared ModelData field, rewrites a display control from the stored value, and then calls one
' Notify or dep_ routine to recompute dependent results. Storing before notifying means each
' routine reads the updated ModelData value, never the previous one. Several fields feed the same
' routine (fa through fd all end in NotifyPC), so editing any of them reruns that one calculation.
' Eight handlers also copy their value to izracunHidraulicniPogon_Form before recalculating.
Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler here has the standard sender and EventArgs signature, so it can be attached to
    ''' a control event. The sender must be a Control, or CType throws InvalidCastException before
    ''' anything is stored.
    ''' </summary>
    Private Sub ApplyLsInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        ' ls receives the Double returned for the bounds 0.01 and 2000, not the control's text, so
        ' the model always holds a parsed number.
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.ls = b
        ' The box is refilled from ModelData.ls formatted with nfBroj. After the edit it therefore
        ' shows the stored value in the form's number format, not the user's own spelling of it.
        Me.GetInputBox33().Text = ModelData.ls.ToString(nfBroj)
        ' Runs after the store, so NotifyDCw works with the new ls.
        NotifyDCw()

    End Sub

    ''' <summary>
    ''' Same sequence as ls, but with an upper bound of 4000 passed for lt, ending in NotifyWCw.
    ''' </summary>
    Private Sub ApplyLtInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 4000.0, True, Double.MinValue)
        ModelData.lt = b
        Me.GetInputBox28().Text = ModelData.lt.ToString(nfBroj)
        NotifyWCw()

    End Sub

    ''' <summary>
    ''' hv is a whole count with bounds 1 to 20 passed to ValidateUIntControl.
    ''' </summary>
    Private Sub ApplyHvInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As UInt32
        b = InputValidator.ValidateUIntControl(a, 1UI, 20UI, True)
        ModelData.hv = b
        ' hv is a UInt32, so it is shown with plain ToString rather than nfBroj.
        Me.InputTextBox13().Text = ModelData.hv.ToString()
        NotifyNtc()

    End Sub

    ''' <summary>
    ''' hw takes bounds 0.01 to 1500, and the new value triggers NotifyLtc.
    ''' </summary>
    Private Sub ApplyHwInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1500.0, True, Double.MinValue)
        ModelData.hw = b
        Me.InputTextBox15().Text = ModelData.hw.ToString(nfBroj)
        NotifyLtc()

    End Sub

    ''' <summary>
    ''' hx has a narrow range of 0.01 to 20 before NotifyMtc reruns.
    ''' </summary>
    Private Sub ApplyHxInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 20.0, True, Double.MinValue)
        ModelData.hx = b
        Me.InputTextBox14().Text = ModelData.hx.ToString(nfBroj)
        NotifyMtc()

    End Sub

    ''' <summary>
    ''' du allows values up to 1000000 and is shown in showD_Ctrl. It leads to dep_bigH rather than
    ''' a Notify routine.
    ''' </summary>
    Private Sub ApplyDuInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1000000.0, True, Double.MinValue)
        ModelData.du = b
        Me.showD_Ctrl.Text = ModelData.du.ToString(nfBroj)
        dep_bigH()

    End Sub

    ''' <summary>
    ''' Besides storing ir (bounds 20 to 520), this handler derives a second model field from it
    ''' before recalculating.
    ''' </summary>
    Private Sub ApplyIrInputAndDerive(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 20.0, 520.0, True, Double.MinValue)
        ModelData.ir = b
        Me.GetInputBox15().Text = ModelData.ir.ToString(nfBroj)
        ' iq is set from the new ir through ModelData.vp directly after the store and before
        ' dep_alfa. If dep_alfa reads iq, it gets a value that matches the ir just entered. Moving
        ' this line below dep_alfa would leave iq one edit behind.
        ModelData.iq = ModelData.vp(ModelData.ir)
        dep_alfa()

    End Sub

    ''' <summary>
    ''' The entry is a percentage from 0 to 20. Zero is allowed, unlike most inputs here.
    ''' </summary>
    Private Sub ApplyUlPercentInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, 20.0, True, Double.MinValue)
        ' Dividing by 100 stores a fraction: typing 5 keeps 0.05 in ul, and the maximum of 20
        ' becomes 0.2. Code reading ul must treat it as a fraction.
        ModelData.ul = b / 100.0
        ' Multiplying back gives 0.05 * 100 = 5, so the box keeps showing percent while the model
        ' holds the fraction.
        Me.FieldSix().Text = (ModelData.ul * 100.0).ToString(nfBroj)
        dep_FRcw_CheckBox()

    End Sub

    ''' <summary>
    ''' Same percent handling as ul, applied to uk and shown in FieldOne. It finishes with
    ''' dep_FRc_CheckBox.
    ''' </summary>
    Private Sub ApplyUkPercentInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, 20.0, True, Double.MinValue)
        ' Entering 12.5 stores 0.125 in uk.
        ModelData.uk = b / 100.0
        Me.FieldOne().Text = (ModelData.uk * 100.0).ToString(nfBroj)
        dep_FRc_CheckBox()

    End Sub

    ''' <summary>
    ''' fi, fj, fk and fl all end in NotifyPtd. A change to any one of the four reruns that
    ''' calculation, with the other three taken as last stored. fi is a count from 1 to 20.
    ''' </summary>
    Private Sub ApplyFiInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As UInt32
        b = InputValidator.ValidateUIntControl(a, 1UI, 20UI, True)
        ModelData.fi = b
        Me.InputTextBox02().Text = ModelData.fi.ToString()
        NotifyPtd()

    End Sub

    ''' <summary>
    ''' fj takes bounds 0.01 to 2000 in the NotifyPtd group.
    ''' </summary>
    Private Sub ApplyFjInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.fj = b
        Me.GetInputBox52().Text = ModelData.fj.ToString(nfBroj)
        NotifyPtd()

    End Sub

    ''' <summary>
    ''' fk takes bounds 0.01 to 300 in the NotifyPtd group.
    ''' </summary>
    Private Sub ApplyFkInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 300.0, True, Double.MinValue)
        ModelData.fk = b
        Me.GetInputBox54().Text = ModelData.fk.ToString(nfBroj)
        NotifyPtd()

    End Sub

    ''' <summary>
    ''' fl takes bounds 0.01 to 200 in the NotifyPtd group.
    ''' </summary>
    Private Sub ApplyFlInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 200.0, True, Double.MinValue)
        ModelData.fl = b
        Me.GetInputBox48().Text = ModelData.fl.ToString(nfBroj)
        NotifyPtd()

    End Sub

    ''' <summary>
    ''' fe, ff, fg and fh form the NotifyPCw group. They use the same bound pattern as the NotifyPtd
    ''' group: a count from 1 to 20, then limits of 2000, 300 and 200.
    ''' </summary>
    Private Sub ApplyFeInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As UInt32
        b = InputValidator.ValidateUIntControl(a, 1UI, 20UI, True)
        ModelData.fe = b
        Me.InputTextBox07().Text = ModelData.fe.ToString()
        NotifyPCw()

    End Sub

    ''' <summary>
    ''' ff uses bounds 0.01 to 2000 and reruns NotifyPCw.
    ''' </summary>
    Private Sub ApplyFfInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.ff = b
        Me.InputTextBox09().Text = ModelData.ff.ToString(nfBroj)
        NotifyPCw()

    End Sub

    ''' <summary>
    ''' fg uses bounds 0.01 to 300 and reruns NotifyPCw.
    ''' </summary>
    Private Sub ApplyFgInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 300.0, True, Double.MinValue)
        ModelData.fg = b
        Me.InputTextBox10().Text = ModelData.fg.ToString(nfBroj)
        NotifyPCw()

    End Sub

    ''' <summary>
    ''' fh uses bounds 0.01 to 200 and reruns NotifyPCw.
    ''' </summary>
    Private Sub ApplyFhInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 200.0, True, Double.MinValue)
        ModelData.fh = b
        Me.InputTextBox08().Text = ModelData.fh.ToString(nfBroj)
        NotifyPCw()

    End Sub

    ''' <summary>
    ''' fa, fb, fc and fd form the NotifyPC group, with the same count-then-2000-300-200 bounds as
    ''' the other groups.
    ''' </summary>
    Private Sub ApplyFaInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As UInt32
        b = InputValidator.ValidateUIntControl(a, 1UI, 20UI, True)
        ModelData.fa = b
        Me.InputTextBox06().Text = ModelData.fa.ToString()
        NotifyPC()

    End Sub

    ''' <summary>
    ''' fb uses bounds 0.01 to 2000 for NotifyPC.
    ''' </summary>
    Private Sub ApplyFbInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.fb = b
        Me.InputTextBox04().Text = ModelData.fb.ToString(nfBroj)
        NotifyPC()

    End Sub

    ''' <summary>
    ''' fc uses bounds 0.01 to 300 for NotifyPC.
    ''' </summary>
    Private Sub ApplyFcInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 300.0, True, Double.MinValue)
        ModelData.fc = b
        Me.InputTextBox05().Text = ModelData.fc.ToString(nfBroj)
        NotifyPC()

    End Sub

    ''' <summary>
    ''' fd uses bounds 0.01 to 200 for NotifyPC.
    ''' </summary>
    Private Sub ApplyFdInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 200.0, True, Double.MinValue)
        ModelData.fd = b
        Me.InputTextBox03().Text = ModelData.fd.ToString(nfBroj)
        NotifyPC()

    End Sub

    ''' <summary>
    ''' es, et, eu and ev feed NotifyDpC. es is a count with bounds 0 to 5, so zero is accepted
    ''' here, unlike the 1 to 20 counts.
    ''' </summary>
    Private Sub ApplyEsInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As UInt32
        b = InputValidator.ValidateUIntControl(a, 0UI, 5UI, True)
        ModelData.es = b
        Me.InputBox04().Text = ModelData.es.ToString()
        NotifyDpC()

    End Sub

    ''' <summary>
    ''' et uses bounds 0.01 to 2000 in the NotifyDpC group.
    ''' </summary>
    Private Sub ApplyEtInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.et = b
        Me.InputBox05().Text = ModelData.et.ToString(nfBroj)
        NotifyDpC()

    End Sub

    ''' <summary>
    ''' eu uses bounds 0.01 to 300 in the NotifyDpC group.
    ''' </summary>
    Private Sub ApplyEuInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 300.0, True, Double.MinValue)
        ModelData.eu = b
        Me.InputBox06().Text = ModelData.eu.ToString(nfBroj)
        NotifyDpC()

    End Sub

    ''' <summary>
    ''' ev uses bounds 0.01 to 200 in the NotifyDpC group.
    ''' </summary>
    Private Sub ApplyEvInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 200.0, True, Double.MinValue)
        ModelData.ev = b
        Me.InputBox07().Text = ModelData.ev.ToString(nfBroj)
        NotifyDpC()

    End Sub

    ''' <summary>
    ''' The upper bound passed is Double.MaxValue, so the only limit that narrows hy is the lower
    ''' bound of 0.
    ''' </summary>
    Private Sub ApplyHyInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, Double.MaxValue, True, Double.MinValue)
        ModelData.hy = b
        Me.InputTextBox12().Text = ModelData.hy.ToString(nfBroj)
        NotifyGl()

    End Sub

    ''' <summary>
    ''' dp has bounds 0.01 to 4, and the new value then reruns NotifyA.
    ''' </summary>
    Private Sub ApplyDpInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 4.0, True, Double.MinValue)
        ModelData.dp = b
        Me.GetInputBox34().Text = ModelData.dp.ToString(nfBroj)
        NotifyA() '--- da se pokrene sve vezano za proracun          ------------------- 

    End Sub

    ''' <summary>
    ''' ip uses bounds 0.01 to 2000 and reruns NotifyDTs.
    ''' </summary>
    Private Sub ApplyIpInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.ip = b
        Me.GetTextBox21().Text = ModelData.ip.ToString(nfBroj)
        NotifyDTs()

    End Sub

    ''' <summary>
    ''' The returned value goes into ModelData.Frbl and GetTextBox47, with bounds up to 1000000,
    ''' before NotifyFrbl.
    ''' </summary>
    Private Sub ApplyGmInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1000000.0, True, Double.MinValue)
        ModelData.Frbl = b
        Me.GetTextBox47().Text = ModelData.Frbl.ToString(nfBroj)
        NotifyFrbl()

    End Sub

    ''' <summary>
    ''' hz has bounds 0 to 1 and is stored as entered. Unlike ul and uk, it is not divided by 100,
    ''' so 0.85 is typed as 0.85.
    ''' </summary>
    Private Sub ApplyHzInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, 1.0, True, Double.MinValue)
        ModelData.hz = b
        Me.stepen_iskoristenja_Ctrl.Text = ModelData.hz.ToString(nfBroj)
        NotifyEta()

    End Sub

    ''' <summary>
    ''' ik uses bounds 0.01 to 5000 and reruns NotifyN.
    ''' </summary>
    Private Sub ApplyIkInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 5000.0, True, Double.MinValue)
        ModelData.ik = b
        Me.GetTextBox31().Text = ModelData.ik.ToString(nfBroj)
        NotifyN()

    End Sub

    ''' <summary>
    ''' vi uses bounds 0.01 to 100000 and reruns NotifyEyg.
    ''' </summary>
    Private Sub ApplyViInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 100000.0, True, Double.MinValue)
        ModelData.vi = b
        Me.GetValueBox09().Text = ModelData.vi.ToString(nfBroj)
        NotifyEyg()

    End Sub

    ''' <summary>
    ''' ig has bounds 0 to 5, where zero is allowed, and is shown in h_zas_Ctrl before NotifyK3C.
    ''' </summary>
    Private Sub ApplyIgInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, 5.0, True, Double.MinValue)
        ModelData.ig = b
        Me.h_zas_Ctrl.Text = ModelData.ig.ToString(nfBroj)
        NotifyK3C()

    End Sub

    ''' <summary>
    ''' jf uses bounds 0.01 to 300 and leads to dep_Voil.
    ''' </summary>
    Private Sub ApplyJfInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 300.0, True, Double.MinValue)
        ModelData.jf = b
        Me.DataTextBox6().Text = ModelData.jf.ToString(nfBroj)
        dep_Voil()

    End Sub

    ''' <summary>
    ''' iy uses bounds 0.01 to 3000 and leads to dep_m_cyrt.
    ''' </summary>
    Private Sub ApplyIyInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 3000.0, True, Double.MinValue)
        ModelData.iy = b
        Me.DataTextBox7().Text = ModelData.iy.ToString(nfBroj)
        dep_m_cyrt()

    End Sub

    ''' <summary>
    ''' jg has bounds 0 to 5000, where zero is allowed, and is shown in PotrA_ctrl before NotifyPrh.
    ''' </summary>
    Private Sub ApplyJgInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, 5000.0, True, Double.MinValue)
        ModelData.jg = b
        Me.PotrA_ctrl.Text = ModelData.jg.ToString(nfBroj)
        NotifyPrh()

    End Sub

    ''' <summary>
    ''' ga is a count from 1 to 20.
    ''' </summary>
    Private Sub ApplyGaInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        ' The UInt32 from ValidateUIntControl widens to the Double b without loss, because every
        ' UInt32 fits exactly in a Double.
        b = InputValidator.ValidateUIntControl(a, 1UI, 20UI, True)
        ModelData.ga = b
        ' Plain ToString is used, without nfBroj, so a count such as 4 shows as 4.
        Me.GetDataTextBox17().Text = ModelData.ga.ToString()
        NotifyNbC()

    End Sub

    ''' <summary>
    ''' Same widening and plain display as ga, applied to gj and ending in NotifyNbCw.
    ''' </summary>
    Private Sub ApplyGjInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateUIntControl(a, 1UI, 20UI, True)
        ModelData.gj = b
        Me.ub_c_ispit_1_cyw_Ctrl.Text = ModelData.gj.ToString()
        NotifyNbCw()

    End Sub

    ''' <summary>
    ''' Count04 is a count with bounds 0 to 5, the same range as es, and is written back to
    ''' GetTextBox102.
    ''' </summary>
    Private Sub ApplyEwInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As UInt32
        b = InputValidator.ValidateUIntControl(a, 0UI, 5UI, True)
        ModelData.Count04 = b
        Me.GetTextBox102().Text = ModelData.Count04.ToString()

    End Sub

    ''' <summary>
    ''' ex, ey and ez feed NotifyDpCw. This group has no count, only limits of 2000, 300 and 200.
    ''' </summary>
    Private Sub ApplyExInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 2000.0, True, Double.MinValue)
        ModelData.ex = b
        Me.GetTextBox112().Text = ModelData.ex.ToString(nfBroj)
        NotifyDpCw()

    End Sub

    ''' <summary>
    ''' ey uses bounds 0.01 to 300 for NotifyDpCw.
    ''' </summary>
    Private Sub ApplyEyInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 300.0, True, Double.MinValue)
        ModelData.ey = b
        Me.InputBox01().Text = ModelData.ey.ToString(nfBroj)
        NotifyDpCw()

    End Sub

    ''' <summary>
    ''' ez uses bounds 0.01 to 200 for NotifyDpCw.
    ''' </summary>
    Private Sub ApplyEzInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 200.0, True, Double.MinValue)
        ModelData.ez = b
        Me.InputBox022().Text = ModelData.ez.ToString(nfBroj)
        NotifyDpCw()

    End Sub

    ''' <summary>
    ''' iz uses bounds 0.01 to 1000 and reruns NotifyDCyl.
    ''' </summary>
    Private Sub ApplyIzInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1000.0, True, Double.MinValue)
        ModelData.iz = b
        Me.InputBox02().Text = ModelData.iz.ToString(nfBroj)
        NotifyDCyl()

    End Sub

    ''' <summary>
    ''' jb has bounds 0.01 to 20. It is shown both here and on izracunHidraulicniPogon_Form, so both
    ''' forms hold the same jb.
    ''' </summary>
    Private Sub ApplyJbInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 20.0, True, Double.MinValue)
        ModelData.jb = b
        Me.InputBox012().Text = ModelData.jb.ToString(nfBroj)
        ' The value is copied to the matching field on izracunHidraulicniPogon_Form. My.Forms
        ' creates that form's default instance if none exists yet, so this works even when the
        ' second form was never opened. The copy happens before NotifyEdnCyl, so both forms
        ' already show the new value when recalculation starts.
        My.Forms.izracunHidraulicniPogon_Form.EdnCylTextBox.Text = ModelData.jb.ToString(nfBroj)
        NotifyEdnCyl()

    End Sub

    ''' <summary>
    ''' The upper bound is Double.MaxValue as for hy, so only the lower bound of 0 narrows ja before
    ''' NotifyDinCyl.
    ''' </summary>
    Private Sub ApplyJaInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.0, Double.MaxValue, True, Double.MinValue)
        ModelData.ja = b
        Me.GetTextBox16().Text = ModelData.ja.ToString(nfBroj)
        NotifyDinCyl()

    End Sub

    ''' <summary>
    ''' jk uses bounds 0.01 to 1000 and reruns NotifyRmCyl.
    ''' </summary>
    Private Sub ApplyJkInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1000.0, True, Double.MinValue)
        ModelData.jk = b
        Me.GetTextBox3().Text = ModelData.jk.ToString(nfBroj)
        NotifyRmCyl()

    End Sub

    ''' <summary>
    ''' jl uses the same bounds as jk and reruns NotifyRp02Cyl.
    ''' </summary>
    Private Sub ApplyJlInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1000.0, True, Double.MinValue)
        ModelData.jl = b
        Me.GetTextBox2().Text = ModelData.jl.ToString(nfBroj)
        NotifyRp02Cyl()

    End Sub

    ''' <summary>
    ''' jm allows values up to 1000000 and reruns NotifyECyl.
    ''' </summary>
    Private Sub ApplyJmInput(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 1000000.0, True, Double.MinValue)
        ModelData.jm = b
        Me.GetTextBox1().Text = ModelData.jm.ToString(nfBroj)
        NotifyECyl()

    End Sub

    ''' <summary>
    ''' jn, jo, jp, jq, jr, jy and jz all take bounds 0.01 to 50. Each is stored, shown here, copied
    ''' to a box on izracunHidraulicniPogon_Form, and then passed to its own Notify routine.
    ''' </summary>
    Private Sub ApplyJnInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jn = b
        Me.GetTextBox15().Text = ModelData.jn.ToString(nfBroj)
        ' Mirrored to U1TextBox on the second form before NotifyU1 runs, the same way as
        ' jb.
        My.Forms.izracunHidraulicniPogon_Form.U1TextBox.Text = ModelData.jn.ToString(nfBroj)
        NotifyU1() '--- da se pokrene sve vezano za proracun          ------------------- 

    End Sub

    ''' <summary>
    ''' jo is copied to R1TextBox and reruns NotifyR1.
    ''' </summary>
    Private Sub ApplyJoInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jo = b
        Me.GetTextBox14().Text = ModelData.jo.ToString(nfBroj)
        ' Mirrored to R1TextBox before NotifyR1 runs, the same way as jb.
        My.Forms.izracunHidraulicniPogon_Form.R1TextBox.Text = ModelData.jo.ToString(nfBroj)
        NotifyR1()

    End Sub

    ''' <summary>
    ''' jp is copied to H1TextBox and reruns NotifyH1.
    ''' </summary>
    Private Sub ApplyJpInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jp = b
        Me.GetTextBox13().Text = ModelData.jp.ToString(nfBroj)
        ' Mirrored to H1TextBox before NotifyH1 runs, the same way as jb.
        My.Forms.izracunHidraulicniPogon_Form.H1TextBox.Text = ModelData.jp.ToString(nfBroj)
        NotifyH1()

    End Sub

    ''' <summary>
    ''' jq is copied to S1TextBox and reruns NotifyS1.
    ''' </summary>
    Private Sub ApplyJqInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jq = b
        Me.GetTextBox122().Text = ModelData.jq.ToString(nfBroj)
        ' Mirrored to S1TextBox before NotifyS1 runs, the same way as jb.
        My.Forms.izracunHidraulicniPogon_Form.S1TextBox.Text = ModelData.jq.ToString(nfBroj)
        NotifyS1()

    End Sub

    ''' <summary>
    ''' jr is copied to E1TextBox and reruns NotifyE1.
    ''' </summary>
    Private Sub ApplyJrInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jr = b
        Me.GetTextBox6().Text = ModelData.jr.ToString(nfBroj)
        ' Mirrored to E1TextBox before NotifyE1 runs, the same way as jb.
        My.Forms.izracunHidraulicniPogon_Form.E1TextBox.Text = ModelData.jr.ToString(nfBroj)
        NotifyE1()

    End Sub

    ''' <summary>
    ''' jy is copied to R2TextBox, which pairs with R1TextBox for jo, and reruns NotifyR2.
    ''' </summary>
    Private Sub ApplyJyInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jy = b
        Me.GetTextBox11().Text = ModelData.jy.ToString(nfBroj)
        ' Mirrored to R2TextBox before NotifyR2 runs, the same way as jb.
        My.Forms.izracunHidraulicniPogon_Form.R2TextBox.Text = ModelData.jy.ToString(nfBroj)
        NotifyR2()

    End Sub

    ''' <summary>
    ''' jz is copied to H2TextBox, which pairs with H1TextBox for jp, and reruns NotifyH2.
    ''' </summary>
    Private Sub ApplyJzInputMirrored(ByVal s0 As Object, ByVal s As System.EventArgs)
        Dim a As System.Windows.Forms.Control
        a = CType(s0, System.Windows.Forms.Control)

        Dim b As Double
        b = InputValidator.ValidateNumericControl(a, 0.01, 50.0, True, Double.MinValue)
        ModelData.jz = b
        Me.GetTextBox10().Text = ModelData.jz.ToString(nfBroj)
        ' Mirrored to H2TextBox before NotifyH2 runs, the same way as jb.
        My.Forms.izracunHidraulicniPogon_Form.H2TextBox.Text = ModelData.jz.ToString(nfBroj)
        NotifyH2()

    End Sub

End Class
