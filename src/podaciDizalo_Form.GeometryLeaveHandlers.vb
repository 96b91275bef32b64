' Turns user-entered text in many input boxes into numbers stored in ModelData, writes each number
' back into a box in a fixed format, and then runs the calculation that depends on that input. For
' each handler, the sender goes to InputValidator with that field's bounds, and the result is
' stored in a ModelData field. The field is then formatted with nfBroj for decimals or plain
' ToString for counts. Some handlers copy that text to izracunVodilice_Form or ResultsForm before
' calling one dep_, Notify or Convert method. ModelData and nfBroj are shared by all handlers, and
' each follow-up call must come after the store so it reads the new value.
Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    Private Sub ApplyMvValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Every handler follows the same order. First it stores the value in ModelData. Then it
        ' rewrites the box from that stored value using nfBroj. Only after that does it
        ' run the dependent recalculation, which therefore reads the new value. With bounds 0 and
        ' Double.MaxValue there is no practical upper limit.
        ModelData.MvValue = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        DataBox5.Text = ModelData.MvValue.ToString(nfBroj)
        ' This copies the already formatted text of DataBox5, so the summary form shows the same
        ' string. It must come after the line above, or ResultsForm would receive the previous text.
        My.Forms.ResultsForm.txt_sigmaPerm_re_Cwr.Text = DataBox5.Text
        ' This runs last, after both DataBox5 and the ResultsForm box already show the new text.
        dep_sigmaPerm1e_cwr()
    End Sub

    Private Sub ApplyHsValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' HsValue is accepted from 0.01 (1/100) up to 20000, and only dep_FFr is recomputed from
        ' it.
        ModelData.HsValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 20000, True, Double.MinValue)
        TenthTextBox.Text = ModelData.HsValue.ToString(nfBroj)
        dep_FFr()
    End Sub

    Private Sub ApplyHtFirst(ByVal sender As Object, ByVal e As System.EventArgs)
        ' HtValues slots 0 through 3 use the same 0.01 to 5000 range and all call dep_FDn, so
        ' editing any one of the four recomputes the same result. The array must have at least
        ' four elements, or the last of these handlers fails on its index.
        ModelData.HtValues(0) = InputValidator.ValidateNumericControl(sender, 1 / 100, 5000, True, Double.MinValue)
        NinthTextBox.Text = ModelData.HtValues(0).ToString(nfBroj)
        dep_FDn()
    End Sub

    Private Sub ApplyHtSecond(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HtValues(1) = InputValidator.ValidateNumericControl(sender, 1 / 100, 5000, True, Double.MinValue)
        SeventhTextBox.Text = ModelData.HtValues(1).ToString(nfBroj)
        dep_FDn()
    End Sub

    Private Sub ApplyHtThird(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slot 2 is shown in SixthTextBox; the boxes do not follow the slot order by name.
        ModelData.HtValues(2) = InputValidator.ValidateNumericControl(sender, 1 / 100, 5000, True, Double.MinValue)
        SixthTextBox.Text = ModelData.HtValues(2).ToString(nfBroj)
        dep_FDn()
    End Sub

    Private Sub ApplyHtFourth(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slot 3 is the highest HtValues index written here.
        ModelData.HtValues(3) = InputValidator.ValidateNumericControl(sender, 1 / 100, 5000, True, Double.MinValue)
        FifthTextBox.Text = ModelData.HtValues(3).ToString(nfBroj)
        dep_FDn()
    End Sub

    Private Sub ApplyHrValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' HrValue uses the 0.01 to 20000 range shared with HsValue, HaValue and HbValue, and
        ' drives dep_FC.
        ModelData.HrValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 20000, True, Double.MinValue)
        EighthTextBox.Text = ModelData.HrValue.ToString(nfBroj)
        dep_FC()
    End Sub

    Private Sub ApplyHaValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' HaValue feeds dep_Dx and HbValue below feeds dep_Dy, so the two are recomputed
        ' independently.
        ModelData.HaValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 20000, True, Double.MinValue)
        ThirdTextBox.Text = ModelData.HaValue.ToString(nfBroj)
        dep_Dx()
    End Sub

    Private Sub ApplyHbValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HbValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 20000, True, Double.MinValue)
        SecondTextBox.Text = ModelData.HbValue.ToString(nfBroj)
        dep_Dy()
    End Sub

    Private Sub ApplyHmValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The lower bound here is 0, not 0.01, so zero is an accepted hm. hm drives dep_xC and hn
        ' below drives dep_yC.
        ModelData.hm = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        InputBox23.Text = ModelData.hm.ToString(nfBroj)
        dep_xC()
    End Sub

    Private Sub ApplyHnValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.hn = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        InputBox22.Text = ModelData.hn.ToString(nfBroj)
        dep_yC()
    End Sub

    Private Sub ApplyHgFirst(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The four HgValues handlers and the four HhValues handlers all use bounds 0 to
        ' Double.MaxValue and all call dep_xn_yn. A change to any of these eight inputs triggers
        ' the same recalculation.
        ModelData.HgValues(0) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_vis_TextBox.Text = ModelData.HgValues(0).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHgSecond(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HgValues(1) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_gornje_TextBox.Text = ModelData.HgValues(1).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHgThird(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HgValues(2) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_donje_TextBox.Text = ModelData.HgValues(2).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHgFourth(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HgValues(3) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_vod_TextBox.Text = ModelData.HgValues(3).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHhFirst(ByVal sender As Object, ByVal e As System.EventArgs)
        ' HhValues is a separate array from HgValues, but it has the same four-slot layout and
        ' feeds the same dep_xn_yn call.
        ModelData.HhValues(0) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_protuteg_TextBox.Text = ModelData.HhValues(0).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHhSecond(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(1) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_kabina_TextBox.Text = ModelData.HhValues(1).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHhThird(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(2) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_gore_jame_TextBox.Text = ModelData.HhValues(2).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyHhFourth(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(3) = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        cijev_dole_jame_TextBox.Text = ModelData.HhValues(3).ToString(nfBroj)
        dep_xn_yn()
    End Sub

    Private Sub ApplyFwValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ValidateUIntControl is used for whole counts, and its result is stored directly in _nCr.
        ModelData._nCr = InputValidator.ValidateUIntControl(sender, 2, 10, True)
        ' Whole numbers are shown with plain ToString and without nfBroj, because they
        ' have no decimal separator to localize. FwValue is limited to 2 through 10.
        FieldTwo.Text = ModelData._nCr.ToString
        ' The guide-rail form receives FieldTwo's text, not the number, so both forms show the
        ' identical string. NotifyNCr runs only after both boxes are updated.
        izracunVodilice_Form.GetHeightBox().Text = FieldTwo.Text
        NotifyNCr()
    End Sub

    Private Sub ApplyFtValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Unlike most handlers, the fifth argument here is ModelData._lCrMax, the same as the
        ' upper bound, not Double.MinValue. Both ends of the range come from ModelData fields, so
        ' changing _lCrMin or _lCrMax moves the accepted range.
        ModelData._lCr = InputValidator.ValidateNumericControl(sender, ModelData._lCrMin, ModelData._lCrMax, True, ModelData._lCrMax)
        ' Unlike the neighbouring counts, _lCr is a decimal length, so it is formatted with nfBroj
        ' before being mirrored to GetWidthBox.
        FieldFour.Text = ModelData._lCr.ToString(nfBroj)
        izracunVodilice_Form.GetWidthBox().Text = FieldFour.Text
        NotifyLCr()
    End Sub

    Private Sub ApplyFxValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' FxValue is a whole count from 1 to 1000000. The copy on izracunVodilice_Form is taken from
        ' FieldThree after formatting.
        ModelData._lCrt = InputValidator.ValidateUIntControl(sender, 1, 1000000, True)
        ' _lCrt and _lCwrt below both start at 1, so zero is rejected for them, while _nCr and
        ' _nCwr start at 2.
        FieldThree.Text = ModelData._lCrt.ToString
        izracunVodilice_Form.GetDepthBox().Text = FieldThree.Text
        NotifyLCrt()
    End Sub

    Private Sub ApplyGeValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same 2 to 10 range as FwValue. It is mirrored to the guide-rail form before NotifyNCwr runs.
        ModelData._nCwr = InputValidator.ValidateUIntControl(sender, 2, 10, True)
        FieldEight.Text = ModelData._nCwr.ToString
        ' GetLoadBox is the izracunVodilice_Form box that receives FieldEight's text.
        izracunVodilice_Form.GetLoadBox().Text = FieldEight.Text
        NotifyNCwr()
    End Sub

    Private Sub ApplyGfValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same 1 to 1000000 whole-number range as FxValue. The text goes to GetLoadLengthBox
        ' before NotifyLCwrt.
        ModelData._lCwrt = InputValidator.ValidateUIntControl(sender, 1, 1000000, True)
        FieldNine.Text = ModelData._lCwrt.ToString
        izracunVodilice_Form.GetLoadLengthBox().Text = FieldNine.Text
        NotifyLCwrt()
    End Sub

    Private Sub ApplyGbValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Like the FtValue handler, this passes the upper bound (_lCwrMax) again as the fifth
        ' argument instead of Double.MinValue. The range follows ModelData._lCwrMin and
        ' _lCwrMax.
        ModelData._lCwr = InputValidator.ValidateNumericControl(sender, ModelData._lCwrMin, ModelData._lCwrMax, True, ModelData._lCwrMax)
        ' _lCwr is formatted with nfBroj like _lCr, then copied into GetLoadDistanceBox before
        ' NotifyLCwr runs.
        FieldFive.Text = ModelData._lCwr.ToString(nfBroj)
        izracunVodilice_Form.GetLoadDistanceBox().Text = FieldFive.Text
        NotifyLCwr()
    End Sub

    Private Sub ApplyP(ByVal sender As Object, ByVal e As System.EventArgs)
        ' P is not mirrored to another form; only FourthTextBox and NotifyP see the new value.
        ModelData.P = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        FourthTextBox.Text = ModelData.P.ToString(nfBroj)
        NotifyP()
    End Sub

    Private Sub ApplyFrValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData._fp = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ' _fp is shown in GetDataTextBox15 and that text is then copied to GetModulusBox. The copy
        ' must follow this line, or the other form would get the old text.
        GetDataTextBox15.Text = ModelData._fp.ToString(nfBroj)
        izracunVodilice_Form.GetModulusBox().Text = GetDataTextBox15.Text
        NotifyFp()
    End Sub

    Private Sub ApplyIdValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.IdValue = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        GetTextBox5.Text = ModelData.IdValue.ToString(nfBroj)

        ' dep_Maet is the only follow-up for IdValue and runs after GetTextBox5 is rewritten.
        dep_Maet()

    End Sub

    Private Sub ApplyDr(ByVal sender As Object, ByVal e As System.EventArgs)
        ' dr is limited to 0.01 through 30.
        ModelData.dr = InputValidator.ValidateNumericControl(sender, 1 / 100, 30, True, Double.MinValue)
        GetTextBox55.Text = ModelData.dr.ToString(nfBroj)
        NotifyDr()
    End Sub

    Private Sub ApplyEgValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The upper bound is ModelData.es + ModelData.fa, read at the moment this handler runs.
        ' For example, es = 4 and fa = 3 allow 0 through 7. A later change to es or fa does not
        ' alter the EgValue already stored here.
        ModelData.EgValue = InputValidator.ValidateUIntControl(sender, 0, ModelData.es + ModelData.fa, True)
        GetTextBox82.Text = ModelData.EgValue.ToString
        NotifyNprC()
    End Sub

    Private Sub ApplyEiValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same pattern as EgValue, with the ceiling taken from Count04 + fe. For example, Count04
        ' = 6 and fe = 2 give 0 through 8 before NotifyNprCw runs.
        ModelData.EiValue = InputValidator.ValidateUIntControl(sender, 0, ModelData.Count04 + ModelData.fe, True)
        GetTextBox62.Text = ModelData.EiValue.ToString
        NotifyNprCw()
    End Sub

    Private Sub ApplyG(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.G = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ' G accepts any non-negative value and is passed on through NotifyG.
        ukupna_tezina_uzadi_powered_TextBox.Text = ModelData.G.ToString(nfBroj)
        NotifyG()
    End Sub

    Private Sub ApplyLzValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' LzValue is limited to 0.01 through 20000, and LuValue below to 0.01 through 10000.
        ModelData.LzValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 20000, True, Double.MinValue)
        GetInputBox21.Text = ModelData.LzValue.ToString(nfBroj)
        NotifyGkr()
    End Sub

    Private Sub ApplyLuValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.LuValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 10000, True, Double.MinValue)
        GetInputBox38.Text = ModelData.LuValue.ToString(nfBroj)
        NotifyHCw()
    End Sub

    Private Sub ApplyIaValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' IaValue goes up to 3000, IbValue below up to 1000, and IcValue to 5000. IcValue alone of
        ' these three accepts 0.
        ModelData.IaValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 3000, True, Double.MinValue)
        GetInputBox14.Text = ModelData.IaValue.ToString(nfBroj)
        NotifyMMch()
    End Sub

    Private Sub ApplyIbValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.IbValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 1000, True, Double.MinValue)
        GetInputBox12.Text = ModelData.IbValue.ToString(nfBroj)
        NotifyMMbp()
    End Sub

    Private Sub ApplyIcValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.IcValue = InputValidator.ValidateNumericControl(sender, 0, 5000, True, Double.MinValue)
        GetTextBox4.Text = ModelData.IcValue.ToString(nfBroj)
        NotifyMAe()
    End Sub

    Private Sub ApplyMaValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' MaValue shares the 0.01 to 20000 range and triggers NotifyGk.
        ModelData.MaValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 20000, True, Double.MinValue)
        tezina_vodilice_giide_TextBox.Text = ModelData.MaValue.ToString(nfBroj)
        NotifyGk()
    End Sub

    Private Sub ApplyNr(ByVal sender As Object, ByVal e As System.EventArgs)
        ' nr is a whole count from 2 through 50, shown without nfBroj, and passed to dep_nr.
        ModelData.nr = InputValidator.ValidateUIntControl(sender, 2, 50, True)
        broj_rebrastih_zubi_kod_trake_TextBox.Text = ModelData.nr.ToString
        dep_nr()
    End Sub

    Private Sub ApplyQs(ByVal sender As Object, ByVal e As System.EventArgs)
        ' qs is limited to 0.01 through 10.
        ModelData.qs = InputValidator.ValidateNumericControl(sender, 1 / 100, 10, True, Double.MinValue)
        promjer_bubnja_troslojne_trake_TextBox.Text = ModelData.qs.ToString(nfBroj)
        NotifyQs()
    End Sub

    Private Sub ApplyGuValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Z1Mm through Z4Mm each accept 0.01 to 1000000 and are each followed by their own
        ' ConvertZnMm call. That call runs after the store, so it converts the value just entered.
        ModelData.Z1Mm = InputValidator.ValidateNumericControl(sender, 1 / 100, 1000000, True, Double.MinValue)
        rastojanje_od_kraja_do_betona_TextBox.Text = ModelData.Z1Mm.ToString(nfBroj)
        ConvertZ1Mm()
    End Sub

    Private Sub ApplyGvValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.Z2Mm = InputValidator.ValidateNumericControl(sender, 1 / 100, 1000000, True, Double.MinValue)
        GetValueBox03.Text = ModelData.Z2Mm.ToString(nfBroj)
        ConvertZ2Mm()
    End Sub

    Private Sub ApplyGwValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.Z3Mm = InputValidator.ValidateNumericControl(sender, 1 / 100, 1000000, True, Double.MinValue)
        GetValueBox02.Text = ModelData.Z3Mm.ToString(nfBroj)
        ConvertZ3Mm()
    End Sub

    Private Sub ApplyGxValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.Z4Mm = InputValidator.ValidateNumericControl(sender, 1 / 100, 1000000, True, Double.MinValue)
        GetValueBox01.Text = ModelData.Z4Mm.ToString(nfBroj)
        ConvertZ4Mm()
    End Sub

    Private Sub ApplyGyValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Z5Mm and Z6Mm have a lower ceiling of 300000 than Z1Mm through Z4Mm.
        ModelData.Z5Mm = InputValidator.ValidateNumericControl(sender, 1 / 100, 300000, True, Double.MinValue)
        GetValueBox08.Text = ModelData.Z5Mm.ToString(nfBroj)
        ConvertZ5Mm()
    End Sub

    Private Sub ApplyGzValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.Z6Mm = InputValidator.ValidateNumericControl(sender, 1 / 100, 300000, True, Double.MinValue)
        GetValueBox07.Text = ModelData.Z6Mm.ToString(nfBroj)
        ConvertZ6Mm()
    End Sub

    Private Sub ApplyHfValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' C_cL accepts 0 upward and is passed on through NotifyCC.
        ModelData.C_cL = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        GetTextBox12.Text = ModelData.C_cL.ToString(nfBroj)
        NotifyCC()
    End Sub

    Private Sub ApplyHeValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' HeValue is limited to 0.01 through 10000 before NotifyHC runs.
        ModelData.HeValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 10000, True, Double.MinValue)
        EleventhTextBox.Text = ModelData.HeValue.ToString(nfBroj)
        NotifyHC()
    End Sub

    Private Sub ApplyGgValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' GgValue is limited to 0.01 through 5, the narrowest fixed decimal range in this class.
        ModelData.GgValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 5, True, Double.MinValue)
        FieldSeven.Text = ModelData.GgValue.ToString(nfBroj)
        NotifyK3Cw()
    End Sub

    Private Sub ApplyLrValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ' LrValue is limited to 0.01 through 100 and drives NotifyBf.
        ModelData.LrValue = InputValidator.ValidateNumericControl(sender, 1 / 100, 100, True, Double.MinValue)
        GetInputBox43.Text = ModelData.LrValue.ToString(nfBroj)
        NotifyBf()
    End Sub

End Class
