Partial Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    Private Sub OnSettingOneChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The range runs from 0 to Double.MaxValue, so only negative input is out of range. Xs and
        ' Ys share NotifyXsYs, so editing either coordinate reruns the same recalculation.
        ModelData.ho = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ' The order matters here: the value is stored first and the recalculation runs second, so
        ' anything the recalculation reads from ModelData already holds the new value. When
        ' _isMetric is False the value is still stored, but the dependent results keep their
        ' earlier values.
        If (ModelData._isMetric) Then NotifyXsYs()
    End Sub

    Private Sub OnSettingTwoChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Ys has the same range as Xs and the same shared recalculation.
        ModelData.hp = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyXsYs()
    End Sub

    Private Sub OnSettingThreeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Because the lower bound is 0.01 rather than 0, a zero U falls outside the range. F
        ' below, by contrast, accepts zero.
        ModelData.ih = InputValidator.ValidateNumericControl(sender, 0.01, 400, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyU()
    End Sub

    Private Sub OnSettingFourChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' F accepts 0 through 300, both ends given as bounds.
        ModelData.ii = InputValidator.ValidateNumericControl(sender, 0, 300, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyF()
    End Sub

    Private Sub OnSettingFiveChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' BigN also starts at 0.01, so zero is excluded. Its upper bound is 500.
        ModelData.ij = InputValidator.ValidateNumericControl(sender, 0.01, 500, True, Double.MinValue)
        If (ModelData._isMetric) Then NotifyBigN()
    End Sub

    Private Sub OnSettingSixChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The first Ir count is validated as an unsigned integer from 1 to 300, so zero is
        ' rejected. Both Ir counts feed the single UpdateIrText, so changing either one rebuilds
        ' the same output.
        ModelData.vn = InputValidator.ValidateUIntControl(sender, 1, 300, True)
        If (ModelData._isMetric) Then UpdateIrText()
    End Sub

    Private Sub OnSettingSevenChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The second Ir count uses the same unsigned validation with a narrower range of 1 to 20.
        ModelData.vo = InputValidator.ValidateUIntControl(sender, 1, 20, True)
        If (ModelData._isMetric) Then UpdateIrText()
    End Sub

    Private Sub OnSettingEightChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Setting eight is stored without any recalculation in either unit mode. Its dependents
        ' change only when some other handler reruns them. The allowed range is 0.01 to 100000, so
        ' zero is excluded.
        ModelData.im = InputValidator.ValidateNumericControl(sender, 0.01, 100000, True, Double.MinValue)
    End Sub

    Private Sub OnSettingNineChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Setting nine also triggers no dependent update. Its range is 0.01 to 20000.
        ModelData.io = InputValidator.ValidateNumericControl(sender, 0.01, 20000, True, Double.MinValue)
    End Sub

    Private Sub OnSettingTenChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' V accepts 0 up to Double.MaxValue, and only metric mode reruns dep_v.
        ModelData.vb = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_v()
    End Sub

    Private Sub ApplyPrimaryTuning01(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The 24 car-rail handlers differ only in which CarRailLoad field they write. All share
        ' the range 0 to Double.MaxValue, and every one reruns dep_vodilica_cr, so a single edit
        ' recomputes the whole car-rail result. A new car-rail field needs a handler of this same
        ' shape to stay consistent.
        ModelData.SecondaryLoad.Value01 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning02(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value02 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning03(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value03 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning04(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value04 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning05(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value05 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning06(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value06 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning07(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value07 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning08(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value08 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning09(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value09 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning10(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value10 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning11(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value11 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning12(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value12 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning13(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value13 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning14(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value14 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning15(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value15 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning16(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value16 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning17(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value17 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning18(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value18 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning19(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value19 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning20(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value20 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning21(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value21 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning22(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value23 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning23(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value24 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplyPrimaryTuning24(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SecondaryLoad.Value27 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cr()
    End Sub

    Private Sub ApplySecondaryTuning01(ByVal sender As Object, ByVal e As System.EventArgs)
        ' These 14 counterweight-rail handlers are the counterpart for CounterweightRailLoad and
        ' use the same range. They rerun only dep_vodilica_cwr, so the car-rail results are not
        ' recalculated from here.
        ModelData.PrimaryLoad.Value01 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning02(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value02 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning03(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value03 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning04(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value04 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning05(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value05 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning06(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value06 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning07(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value07 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning08(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value08 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning09(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value09 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning10(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value10 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning11(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value21 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning12(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value23 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning13(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value24 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

    Private Sub ApplySecondaryTuning14(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.PrimaryLoad.Value27 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If (ModelData._isMetric) Then dep_vodilica_cwr()
    End Sub

End Class
