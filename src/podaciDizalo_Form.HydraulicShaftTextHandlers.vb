' Handles value-changed events for the hydraulic lift inputs, one handler per field. Each handler
' casts the sender to a Control, passes it to InputValidator with that field's lower and upper
' bound, and stores the returned value in the matching ModelData field. When ModelData._isMetric
' is set, most handlers then call one dependent routine for that field, a Notify or dep_ method;
' otherwise only the stored value changes. Several handlers also write their new value into a
' label on the hydraulic calculation form before that test. Bounds are constants except for Nt_kor
' and dz, whose limits are read from ModelData at the moment of the edit.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Uses the unsigned-integer validator with bounds 1 and 20, so the stored result is a whole
    ''' number. It goes to ModelData.gj, and NotifyNbCw follows only in metric mode.
    ''' </summary>
    Private Sub OnNbCwValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        ' CType raises InvalidCastException if a handler is wired to a sender that is not a
        ' Control; every handler in this file starts with this same cast.
        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As UInteger = InputValidator.ValidateUIntControl(inputControl, 1UI, 20UI, True)
        Dim newValue = parsedValue
        ModelData.gj = newValue
        If ModelData._isMetric Then NotifyNbCw()

    End Sub


    ''' <summary>
    ''' Accepts a whole number from 0 to 5 into ModelData.Count04. No dependent routine is called
    ''' afterwards, in either unit mode.
    ''' </summary>
    Private Sub OnEwValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As UInteger = InputValidator.ValidateUIntControl(inputControl, 0UI, 5UI, True)
        Dim newValue = parsedValue
        ModelData.Count04 = newValue

    End Sub

    ''' <summary>
    ''' ex, ey and ez all lead to NotifyDpCw, so a change to any one of the three reruns the same
    ''' routine; their upper limits differ: 2000, 300 and 200.
    ''' </summary>
    Private Sub OnExValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 2000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ex = newValue

        If ModelData._isMetric Then NotifyDpCw()

    End Sub

    ''' <summary>
    ''' Same flow as the ex handler with an upper bound of 300. For example, 250 lies inside the
    ''' range passed to the validator and is stored before NotifyDpCw runs, while 350 lies outside
    ''' it.
    ''' </summary>
    Private Sub OnEyValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 300, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ey = newValue

        If ModelData._isMetric Then NotifyDpCw()

    End Sub

    ''' <summary>
    ''' Third input feeding NotifyDpCw, with bounds 0.01 and 200.
    ''' </summary>
    Private Sub OnEzValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 200, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ez = newValue

        If ModelData._isMetric Then NotifyDpCw()

    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 1000; the stored iz leads to NotifyDCyl in metric mode.
    ''' </summary>
    Private Sub OnIzValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.iz = newValue

        If ModelData._isMetric Then NotifyDCyl()

    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 20. The handlers for jb, jn through jr, jy, jz, ka, kb and kh through kj are
    ''' the ones here that also write a label on the hydraulic form.
    ''' </summary>
    Private Sub OnJbValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 20, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jb = newValue
        ' The drawing label is updated before the _isMetric test, so the drawing shows the new
        ' value even when no recalculation runs. The hydraulic form is the default instance,
        ' created on first access if it does not exist yet. The format string comes from
        ' StringLookup and is the same one used by every drawing label in this form.
        My.Forms.izracunHidraulicniPogon_Form.EdnCylLabel.Text = ModelData.jb.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyEdnCyl()

    End Sub

    ''' <summary>
    ''' Lower bound 0 with Double.MaxValue as the upper bound, so any non-negative value reaches
    ''' ModelData.ja; NotifyDinCyl follows in metric mode.
    ''' </summary>
    Private Sub OnJaValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ja = newValue

        If ModelData._isMetric Then NotifyDinCyl()

    End Sub

    ''' <summary>
    ''' jk and jl both take 0.01 to 1000 but feed different routines: NotifyRmCyl here and
    ''' NotifyRp02Cyl in the next handler.
    ''' </summary>
    Private Sub OnJkValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jk = newValue

        If ModelData._isMetric Then NotifyRmCyl()

    End Sub

    ''' <summary>
    ''' Mirrors the jk handler; only the target field jl and the routine NotifyRp02Cyl differ.
    ''' </summary>
    Private Sub OnJlValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jl = newValue

        If ModelData._isMetric Then NotifyRp02Cyl()

    End Sub

    ''' <summary>
    ''' Accepts 0.01 up to 1000000, the same range used for kr further down; NotifyECyl runs in
    ''' metric mode.
    ''' </summary>
    Private Sub OnJmValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jm = newValue

        If ModelData._isMetric Then NotifyECyl()

    End Sub

    ''' <summary>
    ''' jn through jr, jy, jz, ka, kb and kh through kj share the 0.01 to 50 range and the same
    ''' order: validate, store, write the label, then notify. Adding a field to this group means
    ''' repeating all of these steps with its own label and routine.
    ''' </summary>
    Private Sub OnJnValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jn = newValue
        ' The label is built from the stored ModelData.jn rather than from the box text, so it
        ' shows the value the validator returned.
        My.Forms.izracunHidraulicniPogon_Form.U1Label.Text = ModelData.jn.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyU1()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes R1Label, then calls NotifyR1 in metric mode.
    ''' </summary>
    Private Sub OnJoValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jo = newValue
        My.Forms.izracunHidraulicniPogon_Form.R1Label.Text = ModelData.jo.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyR1()

    End Sub

    ''' <summary>
    ''' Example: entering 12.5 stores 12.5 in jp, formats it into H1Label and, in metric mode, runs
    ''' NotifyH1.
    ''' </summary>
    Private Sub OnJpValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jp = newValue
        My.Forms.izracunHidraulicniPogon_Form.H1Label.Text = ModelData.jp.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyH1()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes S1Label, then calls NotifyS1 in metric mode.
    ''' </summary>
    Private Sub OnJqValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jq = newValue
        My.Forms.izracunHidraulicniPogon_Form.S1Label.Text = ModelData.jq.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyS1()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes E1Label, then calls NotifyE1 in metric mode.
    ''' </summary>
    Private Sub OnJrValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jr = newValue
        My.Forms.izracunHidraulicniPogon_Form.E1Label.Text = ModelData.jr.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyE1()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes R2Label, then calls NotifyR2 in metric mode.
    ''' </summary>
    Private Sub OnJyValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jy = newValue
        My.Forms.izracunHidraulicniPogon_Form.R2Label.Text = ModelData.jy.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyR2()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes H2Label, then calls NotifyH2 in metric mode.
    ''' </summary>
    Private Sub OnJzValueChanged(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.jz = newValue
        My.Forms.izracunHidraulicniPogon_Form.H2Label.Text = ModelData.jz.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyH2()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes BigR2Label, then calls NotifyBigR2 in metric mode.
    ''' </summary>
    Private Sub OnKaValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ka = newValue
        My.Forms.izracunHidraulicniPogon_Form.BigR2Label.Text = ModelData.ka.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyBigR2()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes E2Label, then calls NotifyE2 in metric mode.
    ''' </summary>
    Private Sub OnKbValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kb = newValue
        My.Forms.izracunHidraulicniPogon_Form.E2Label.Text = ModelData.kb.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyE2()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes U3Label, then calls NotifyU3 in metric mode.
    ''' </summary>
    Private Sub OnKhValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kh = newValue
        My.Forms.izracunHidraulicniPogon_Form.U3Label.Text = ModelData.kh.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyU3()

    End Sub

    ''' <summary>
    ''' Range 0.01 to 50; writes R3Label, then calls NotifyR3 in metric mode.
    ''' </summary>
    Private Sub OnKiValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ki = newValue
        My.Forms.izracunHidraulicniPogon_Form.R3Label.Text = ModelData.ki.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyR3()

    End Sub

    ''' <summary>
    ''' Last handler in the label group: range 0.01 to 50, writes E3Label, then calls NotifyE3.
    ''' </summary>
    Private Sub OnKjValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 50, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kj = newValue
        My.Forms.izracunHidraulicniPogon_Form.E3Label.Text = ModelData.kj.ToString(StringLookup.GetString(-457088206))
        If ModelData._isMetric Then NotifyE3()

    End Sub

    ''' <summary>
    ''' kp and kq take 0.01 to 1000, the same range as jk and jl, and feed NotifyRmR and
    ''' NotifyRp02R; neither writes a label.
    ''' </summary>
    Private Sub OnKpValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kp = newValue

        If ModelData._isMetric Then NotifyRmR()

    End Sub

    ''' <summary>
    ''' Mirrors the kp handler, storing kq and calling NotifyRp02R.
    ''' </summary>
    Private Sub OnKqValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kq = newValue

        If ModelData._isMetric Then NotifyRp02R()

    End Sub

    ''' <summary>
    ''' Same 0.01 to 1000000 range as jm; the result goes to kr, and NotifyER follows in metric
    ''' mode.
    ''' </summary>
    Private Sub OnKrValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kr = newValue

        If ModelData._isMetric Then NotifyER()

    End Sub

    ''' <summary>
    ''' ks, kt, ku, kv and kw are three-slot arrays, and each slot has its own handler and routine:
    ''' ks(0) pairs with dep_d1_klip, ks(1) with dep_d2_klip and ks(2) with dep_d3_klip. Each array
    ''' must already hold at least three elements, or writing index 2 raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Sub OnKsFirstChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 700, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ks(0) = newValue

        If ModelData._isMetric Then dep_d1_klip()

    End Sub

    ''' <summary>
    ''' Second ks slot, same 0.01 to 700 range, followed by dep_d2_klip.
    ''' </summary>
    Private Sub OnKsSecondChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 700, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ks(1) = newValue

        If ModelData._isMetric Then dep_d2_klip()

    End Sub

    ''' <summary>
    ''' Third ks slot, same range, followed by dep_d3_klip.
    ''' </summary>
    Private Sub OnKsThirdChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 700, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ks(2) = newValue

        If ModelData._isMetric Then dep_d3_klip()

    End Sub

    ''' <summary>
    ''' kt(0) allows up to 350, while kt(1) and kt(2) stop at 20, so the slots are not
    ''' interchangeable when copying a handler. For example, 100 is inside the range for slot 0
    ''' only.
    ''' </summary>
    Private Sub OnKtFirstChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 350, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kt(0) = newValue

        If ModelData._isMetric Then NotifyEdn1()

    End Sub

    ''' <summary>
    ''' Second kt slot, bounds 0.01 and 20, followed by NotifyEdn2.
    ''' </summary>
    Private Sub OnKtSecondChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 20, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kt(1) = newValue

        If ModelData._isMetric Then NotifyEdn2()

    End Sub

    ''' <summary>
    ''' Third kt slot, bounds 0.01 and 20, followed by NotifyEdn3.
    ''' </summary>
    Private Sub OnKtThirdChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 20, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kt(2) = newValue

        If ModelData._isMetric Then NotifyEdn3()

    End Sub

    ''' <summary>
    ''' The ku and kv slots accept 0 and have Double.MaxValue as the upper bound. Each handler
    ''' writes one slot and calls the dep_din or dep_l routine with the same slot number.
    ''' </summary>
    Private Sub OnKuFirstChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ku(0) = newValue

        If ModelData._isMetric Then dep_din1_klip()

    End Sub

    ''' <summary>
    ''' Writes ku(1), then dep_din2_klip.
    ''' </summary>
    Private Sub OnKuSecondChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ku(1) = newValue

        If ModelData._isMetric Then dep_din2_klip()

    End Sub

    ''' <summary>
    ''' Writes ku(2), then dep_din3_klip.
    ''' </summary>
    Private Sub OnKuThirdChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ku(2) = newValue

        If ModelData._isMetric Then dep_din3_klip()

    End Sub

    ''' <summary>
    ''' Writes kv(0), then dep_l1_klip; any non-negative value is within the bounds passed.
    ''' </summary>
    Private Sub OnKvFirstChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kv(0) = newValue

        If ModelData._isMetric Then dep_l1_klip()

    End Sub

    ''' <summary>
    ''' Writes kv(1), then dep_l2_klip.
    ''' </summary>
    Private Sub OnKvSecondChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kv(1) = newValue

        If ModelData._isMetric Then dep_l2_klip()

    End Sub

    ''' <summary>
    ''' Writes kv(2), then dep_l3_klip.
    ''' </summary>
    Private Sub OnKvThirdChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kv(2) = newValue

        If ModelData._isMetric Then dep_l3_klip()

    End Sub

    ''' <summary>
    ''' kw upper limits rise by slot: 300, 500 and 700. A value of 450 is inside the range for kw(1)
    ''' but outside the range for kw(0).
    ''' </summary>
    Private Sub OnKwFirstChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 300, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kw(0) = newValue

        If ModelData._isMetric Then dep_mc1_klip()

    End Sub

    ''' <summary>
    ''' Second kw slot, upper bound 500, followed by dep_mc2_klip.
    ''' </summary>
    Private Sub OnKwSecondChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 500, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kw(1) = newValue

        If ModelData._isMetric Then dep_mc2_klip()

    End Sub

    ''' <summary>
    ''' Third kw slot, upper bound 700, followed by dep_mc3_klip.
    ''' </summary>
    Private Sub OnKwThirdChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 700, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kw(2) = newValue

        If ModelData._isMetric Then dep_mc3_klip()

    End Sub

    ''' <summary>
    ''' kz and la share the 0.01 to 1000 range and lead to NotifyOtu and NotifyOtd.
    ''' </summary>
    Private Sub OnKzValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.kz = newValue

        If ModelData._isMetric Then NotifyOtu()

    End Sub

    ''' <summary>
    ''' Mirrors the kz handler, storing la and calling NotifyOtd.
    ''' </summary>
    Private Sub OnLaValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 1000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.la = newValue

        If ModelData._isMetric Then NotifyOtd()

    End Sub

    ''' <summary>
    ''' lb accepts any non-negative value; NotifyLRt follows in metric mode.
    ''' </summary>
    Private Sub OnLbValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.lb = newValue

        If ModelData._isMetric Then NotifyLRt()

    End Sub

    ''' <summary>
    ''' Lower bound 10 rather than 0.01, so a value of 5 lies below the range passed for ji;
    ''' NotifyDph follows in metric mode.
    ''' </summary>
    Private Sub OnJiValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 10, 2000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.ji = newValue

        If ModelData._isMetric Then NotifyDph()

    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 4; the stored dq leads to NotifyAe.
    ''' </summary>
    Private Sub OnDqValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 4, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.dq = newValue

        If ModelData._isMetric Then NotifyAe()

    End Sub


    ''' <summary>
    ''' Stores any unsigned value first, then applies a ceiling of 7 stations only in metric mode.
    ''' Example: entering 12 sets _stationCount to 12, the test 12 &gt; 7 holds, the box is
    ''' rewritten to 7, the count becomes 7, and the message shows demoBrojPostajaOgranicen_msg
    ''' followed by 7; dep_nst is not called. Entering 5 keeps 5 and calls dep_nst. Outside metric
    ''' mode a value such as 12 stays stored unchanged.
    ''' </summary>
    Private Sub OnDsValueChangedWithLimit(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As UInteger = InputValidator.ValidateUIntControl(inputControl, 0UI, UInteger.MaxValue, True)
        Dim newValue = parsedValue
        ModelData._stationCount = newValue
        ' And evaluates both operands; both are plain field reads, so the result matches AndAlso
        ' here.
        If ModelData._stationCount > 7UI And ModelData._isMetric Then
            Dim stationBox As TextBox = GetInputBox55()
            ' Writes "7" back into the station box so the screen matches the stored count.
            ' The same box is then assigned back to GetInputBox55.
            InputValidator.SetTextAndBackColor(stationBox, CStr(7UI))
            GetInputBox55 = stationBox
            ' The count is reset after the box is rewritten, so both hold 7 before the modal
            ' message box blocks the handler.
            ModelData._stationCount = 7UI
            MsgBox(demoBrojPostajaOgranicen_msg & CStr(7UI))
        Else
            ' dep_nst runs only in the accepting branch, so a count clamped to 7 does not trigger
            ' it.
            If ModelData._isMetric Then dep_nst()

        End If

    End Sub
    ''' <summary>
    ''' The bounds come from ModelData._minimumCount and _maximumCount when the edit happens, so
    ''' whatever sets those fields has to run before this value is validated. The result goes to
    ''' Nt_kor and then dep_netc.
    ''' </summary>
    Private Sub OnDtValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As UInteger = InputValidator.ValidateUIntControl(inputControl, ModelData._minimumCount, ModelData._maximumCount, True)
        Dim newValue = parsedValue
        ModelData.Nt_kor = newValue

        If ModelData._isMetric Then dep_netc()

    End Sub

    ''' <summary>
    ''' dv and dw share the 0.01 to 20000 range and lead to NotifySw and NotifySd.
    ''' </summary>
    Private Sub OnDvValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 20000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.dv = newValue

        If ModelData._isMetric Then NotifySw()

    End Sub

    ''' <summary>
    ''' Mirrors the dv handler, storing dw and calling NotifySd.
    ''' </summary>
    Private Sub OnDwValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0.01, 20000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.dw = newValue

        If ModelData._isMetric Then NotifySd()

    End Sub

    ''' <summary>
    ''' dx accepts 0 up to 10000; NotifyPd follows in metric mode.
    ''' </summary>
    Private Sub OnDxValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, 10000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.dx = newValue

        If ModelData._isMetric Then NotifyPd()

    End Sub

    ''' <summary>
    ''' The lower bound is ModelData.hd as it stands when dz changes, so hd needs to be set first.
    ''' Example: with hd at 3000, a dz of 2500 falls below the range passed and 4000 falls within
    ''' it. The hd handler below calls only NotifyIch, so a dz stored earlier keeps its value when
    ''' hd later rises above it.
    ''' </summary>
    Private Sub OnDzValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, ModelData.hd, 20000, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.dz = newValue

        If ModelData._isMetric Then NotifyHh()

    End Sub

    ''' <summary>
    ''' hd takes any non-negative value, and because the dz handler reads hd as its lower bound,
    ''' this field sets that floor.
    ''' </summary>
    Private Sub OnHdValueChanged2(ByVal sender As System.Object, ByVal e As EventArgs)

        Dim inputControl As Control = CType(sender, Control)
        Dim parsedValue As Double = InputValidator.ValidateNumericControl(inputControl, 0, Double.MaxValue, True, Double.MinValue)
        Dim newValue = parsedValue
        ModelData.hd = newValue

        If ModelData._isMetric Then NotifyIch()

    End Sub

End Class
