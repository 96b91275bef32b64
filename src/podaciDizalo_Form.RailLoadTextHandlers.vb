' Edits to numeric input controls are copied into the shared ModelData object, and each edit
' triggers the recalculation that depends on that value. Each handler passes its sender control to
' InputValidator with a per-field minimum and maximum, and stores the returned number in one
' ModelData field. Then, only while ModelData._isMetric is True, it calls one follow-up routine:
' NotifyXsYs, NotifyU, NotifyF, NotifyBigN, UpdateIrText, dep_v, dep_vodilica_cr or
' dep_vodilica_cwr. The assignment happens whatever the flag is, so with _isMetric False the
' inputs build up in ModelData without any derived result being refreshed from here. Two large
' handler groups write the fields of RailCr and RailCwr, one handler per field.
Partial Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores ho with a lower bound of 0 and an upper bound of Double.MaxValue, which in effect
    ''' accepts any non-negative number. It shares the NotifyXsYs refresh with hp.
    ''' </summary>
    Private Sub OnSettingOneChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' For example, with _isMetric False, editing ho and then hp stores both values and runs
        ' NotifyXsYs zero times. With _isMetric True, the same two edits run it twice, once per
        ' handler.
        ModelData.ho = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyXsYs()
    End Sub

    ''' <summary>
    ''' hp uses the same range and follow-up as ho, so a change to either one reruns NotifyXsYs
    ''' using the other's value as currently stored.
    ''' </summary>
    Private Sub OnSettingTwoChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.hp = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyXsYs()
    End Sub

    ''' <summary>
    ''' ih is passed a minimum of 0.01 rather than 0 and a ceiling of 400. A change to it reruns
    ''' only NotifyU and leaves the other derived values as they are.
    ''' </summary>
    Private Sub OnSettingThreeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.ih = InputValidator.ValidateNumericControl(sender, 0.01, 400, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyU()
    End Sub

    ''' <summary>
    ''' ii is given 0 as its minimum, so unlike ih and ij a zero entry falls inside its range. Its
    ''' maximum is 300, and only NotifyF depends on it here.
    ''' </summary>
    Private Sub OnSettingFourChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.ii = InputValidator.ValidateNumericControl(sender, 0, 300, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyF()
    End Sub

    ''' <summary>
    ''' ij is bounded 0.01 to 500 and is the only input in this file that triggers NotifyBigN.
    ''' </summary>
    Private Sub OnSettingFiveChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.ij = InputValidator.ValidateNumericControl(sender, 0.01, 500, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyBigN()
    End Sub

    ''' <summary>
    ''' vn goes through ValidateUIntControl instead of the Double validator, with a range of 1 to
    ''' 300, so zero is below its minimum.
    ''' </summary>
    Private Sub OnSettingSixChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.vn = InputValidator.ValidateUIntControl(sender, 1, 300, True)
        ' vn and vo both feed UpdateIrText. Changing either one recomputes it from the new value
        ' together with the other field as already stored.
        If (ModelData._isMetric) Then UpdateIrText()
    End Sub

    ''' <summary>
    ''' vo is also an unsigned-integer input, limited to 1 to 20.
    ''' </summary>
    Private Sub OnSettingSevenChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.vo = InputValidator.ValidateUIntControl(sender, 1, 20, True)
        If (ModelData._isMetric) Then UpdateIrText()
    End Sub

    ''' <summary>
    ''' im (0.01 to 100000) is stored with no follow-up call, even in metric mode, so nothing
    ''' derived is refreshed when it changes; its value is only picked up by whatever reads
    ''' ModelData.im later.
    ''' </summary>
    Private Sub OnSettingEightChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.im = InputValidator.ValidateNumericControl(sender, 0.01, 100000, True, Double.MinValue)
    End Sub

    ''' <summary>
    ''' Like im, io only stores the validated value; its range is 0.01 to 20000.
    ''' </summary>
    Private Sub OnSettingNineChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.io = InputValidator.ValidateNumericControl(sender, 0.01, 20000, True, Double.MinValue)
    End Sub

    ''' <summary>
    ''' vb accepts 0 up to Double.MaxValue and reruns dep_v when in metric mode.
    ''' </summary>
    Private Sub OnSettingTenChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.vb = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_v()
    End Sub

    Private Sub ApplyRailCrValue01(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The 24 car-rail handlers differ only in which RailCr field they write. All share
        ' the range 0 to Double.MaxValue, and every one reruns dep_vodilica_cr, so a single edit
        ' recomputes the whole car-rail result. A new car-rail field needs a handler of this same
        ' shape to stay consistent.
        ModelData.RailCr.Value01 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ' The _isMetric test gates only the recalculation, not the assignment above it. With the
        ' flag False, RailCr fields change while the car-rail results stay as they were last
        ' computed.
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    ''' <summary>
    ''' Each later car-rail handler has the same two steps: validate and store into a single RailCr
    ''' field, then rerun dep_vodilica_cr when metric.
    ''' </summary>
    Private Sub ApplyRailCrValue02(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value02 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue03(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value03 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue04(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value04 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue05(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value05 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue06(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value06 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue07(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value07 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue08(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value08 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue09(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value09 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    ''' <summary>
    ''' Every RailCr field shares the identical range, so this handler accepts 0 and any larger
    ''' value the validator returns.
    ''' </summary>
    Private Sub ApplyRailCrValue10(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value10 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue11(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value11 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue12(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value12 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue13(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value13 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue14(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value14 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue15(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value15 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue16(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value16 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue17(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value17 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue18(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value18 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue19(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value19 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    ''' <summary>
    ''' Because each of these handlers calls dep_vodilica_cr after its own single assignment,
    ''' editing several car-rail fields in a row recomputes the car-rail result once per edit.
    ''' </summary>
    Private Sub ApplyRailCrValue20(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value20 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue21(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value21 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue22(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value23 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCrValue23(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value24 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    ''' <summary>
    ''' This is the last handler that reruns dep_vodilica_cr; the handlers below all switch to
    ''' dep_vodilica_cwr.
    ''' </summary>
    Private Sub ApplyRailCrValue24(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value27 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyRailCwrValue01(ByVal sender As Object, ByVal e As System.EventArgs)
        ' These 14 counterweight-rail handlers are the counterpart for RailCwr and
        ' use the same range. They rerun only dep_vodilica_cwr, so the car-rail results are not
        ' recalculated from here.
        ModelData.RailCwr.Value01 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ' As with the car-rail group, an edit made while _isMetric is False leaves the
        ' dep_vodilica_cwr results unchanged until a later edit in metric mode reruns it.
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' The remaining counterweight handlers follow this same pattern: validate with range 0 to
    ''' Double.MaxValue, assign one RailCwr field, then recalculate only the counterweight side.
    ''' </summary>
    Private Sub ApplyRailCwrValue02(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value02 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue03(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value03 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue04(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value04 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue05(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value05 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue06(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value06 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue07(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value07 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue08(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value08 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue09(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value09 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' Editing a counterweight field never calls dep_vodilica_cr, so the car-rail results are not
    ''' refreshed by anything in this group.
    ''' </summary>
    Private Sub ApplyRailCwrValue10(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value10 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue11(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value21 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue12(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value23 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplyRailCwrValue13(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value24 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' Last counterweight handler. Like every other handler in this group, it writes to
    ''' ModelData.RailCwr and reruns only dep_vodilica_cwr, and only when _isMetric is True.
    ''' </summary>
    Private Sub ApplyRailCwrValue14(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value27 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

End Class
