' Event handlers that take a value from the control that raised the event, check it with
' InputValidator and store it in the shared ModelData object, then start whatever recalculation
' depends on that value. Most handlers pass a lower and an upper limit plus fixed trailing
' arguments to ValidateNumericControl; the fw handler uses ValidateUIntControl instead. Each
' handler stores the value first, then copies any text to other controls or forms, and runs its
' dependent routine last. The nine RailCwr handlers at the top always call dep_vodilica_cwr, while
' every handler from ApplyAhdFyAndRefresh on runs its routine only when ModelData._isMetric is
' True. Some handlers copy control text into ResultsForm or izracunVodilice_Form, so those forms
' stay in step with this one.
Imports System.Math
Imports System.Management

Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' First of nine RailCwr handlers built the same way: store one RailCwr slot, write it back to
    ''' a DataBox with the "0.#####" format, then call dep_vodilica_cwr without checking _isMetric.
    ''' With that format 12.3456789 shows as "12.34568" and 5.0 shows as "5", because "#" places
    ''' drop trailing zeros. Replacing the user's text with the stored value means the box shows
    ''' exactly what the validator returned.
    ''' </summary>
    Private Sub ApplyAgtValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value16 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox20.Text = ModelData.RailCwr.Value16.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' Value16 through Value20 map to DataBox20 down to DataBox16, so the box number falls as the
    ''' slot number rises. Keep that pairing in mind when adding or moving a field.
    ''' </summary>
    Private Sub ApplyAguValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value17 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox19.Text = ModelData.RailCwr.Value17.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    Private Sub ApplyAgvValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value18 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox18.Text = ModelData.RailCwr.Value18.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    Private Sub ApplyAgwValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value19 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox17.Text = ModelData.RailCwr.Value19.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    Private Sub ApplyAgxValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value20 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox16.Text = ModelData.RailCwr.Value20.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' Value32 is shown in DataBox7, which breaks the descending pattern above. Check each
    ''' slot-to-box pair separately rather than deriving it.
    ''' </summary>
    Private Sub ApplyAhjValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value32 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox7.Text = ModelData.RailCwr.Value32.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    Private Sub ApplyAgzValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value22 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox14.Text = ModelData.RailCwr.Value22.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' Value25 goes to DataBox11 and Value28 goes to DataBox3. Neither follows a numeric pattern.
    ''' </summary>
    Private Sub ApplyAhcValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value25 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox11.Text = ModelData.RailCwr.Value25.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    Private Sub ApplyAhfValue(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value28 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        DataBox3.Text = ModelData.RailCwr.Value28.ToString("0.#####")
        dep_vodilica_cwr()
    End Sub

    ''' <summary>
    ''' From here the handlers come in pairs that write the same slot index: the Fy-named one writes
    ''' RailCr and calls a _cr routine, the other writes RailCwr and calls the matching _cwr
    ''' routine. None of them writes back to a display box. Outside metric mode the value is still
    ''' stored, but no recalculation runs until some later metric-mode call.
    ''' </summary>
    Private Sub ApplyAhdFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value26 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_ixx_cr()
        End If
    End Sub

    Private Sub ApplyAhdAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value26 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_ixx_cwr()
        End If
    End Sub

    Private Sub ApplyAhgFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value29 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_iyy_cr()
        End If
    End Sub

    Private Sub ApplyAhgAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value29 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_iyy_cwr()
        End If
    End Sub

    ''' <summary>
    ''' Value30 leads to the NotifyRmCr and NotifyRmCwr routines instead of a dep_ routine, but it
    ''' uses the same metric gate.
    ''' </summary>
    Private Sub ApplyAhhFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value30 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            NotifyRmCr()
        End If
    End Sub

    Private Sub ApplyAhhAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value30 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            NotifyRmCwr()
        End If
    End Sub

    Private Sub ApplyAhiFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Value31 is the only rail slot with a lower limit of 8.0 instead of 0.0. Both the RailCr
        ' and RailCwr handlers use that limit, so a change should be made to both.
        ModelData.RailCr.Value31 = InputValidator.ValidateNumericControl(sender, 8.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_A5_cr()
        End If
    End Sub

    Private Sub ApplyAhiAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCwr.Value31 = InputValidator.ValidateNumericControl(sender, 8.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_A5_cwr()
        End If
    End Sub

    ''' <summary>
    ''' RailCr Value25, Value28, Value22 and Value32 all lead to dep_vodilica_cr. These are the Cr
    ''' counterparts of four RailCwr slots handled at the top, but unlike those they are gated by
    ''' _isMetric and echo nothing.
    ''' </summary>
    Private Sub ApplyAhcFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value25 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_vodilica_cr()
        End If
    End Sub

    Private Sub ApplyAhfFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value28 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_vodilica_cr()
        End If
    End Sub

    Private Sub ApplyAgzFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value22 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_vodilica_cr()
        End If
    End Sub

    Private Sub ApplyAhjFyAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.RailCr.Value32 = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_vodilica_cr()
        End If
    End Sub

    ''' <summary>
    ''' The stored value is mp, but what gets mirrored is the text of TextBox7, copied into two
    ''' fields on ResultsForm. The main form therefore shows that control's text as it stands, not a
    ''' reformatted mp.
    ''' </summary>
    Private Sub ApplyMpFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SigmaPerm1Cr = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        My.Forms.ResultsForm.txt_sigmaPerm_a_Cr.Text = TextBox7.Text
        My.Forms.ResultsForm.txt_sigmaPerm_r_Cr.Text = TextBox7.Text
        If ModelData._isMetric = True Then
            dep_sigmaPerm1_cr()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the mp handler: store the value, copy the control's raw text to the two
    ''' ResultsForm fields, then recalculate in metric mode. Because the raw text is copied,
    ''' ResultsForm shows whatever was typed, not a formatted number.
    ''' </summary>
    Private Sub ApplyMuFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SigmaPerm1Cwr = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        ' The text of DataBox6 is mirrored into two fields on ResultsForm, both of which must stay
        ' in step with mu.
        My.Forms.ResultsForm.txt_sigmaPerm_a_Cwr.Text = DataBox6.Text
        My.Forms.ResultsForm.txt_sigmaPerm_r_Cwr.Text = DataBox6.Text

        If ModelData._isMetric = True Then
            dep_sigmaPerm1_cwr()
        End If
    End Sub

    Private Sub ApplyMqFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.SigmaPerm1eCr = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        ' Only one field on ResultsForm mirrors mq. The same holds for mv below.
        My.Forms.ResultsForm.txt_sigmaPerm_re_Cr.Text = __n038459fddaedadd99403c798.Text

        If ModelData._isMetric = True Then
            dep_sigmaPerm1e_cr()
        End If

    End Sub

    Private Sub ApplyMvFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The mirror copies DataBox5.Text as it stands rather than formatting MvValue, so a
        ' reformatted stored value does not reach ResultsForm.
        ModelData.MvValue = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        My.Forms.ResultsForm.txt_sigmaPerm_re_Cwr.Text = DataBox5.Text

        If ModelData._isMetric = True Then
            dep_sigmaPerm1e_cwr()
        End If

    End Sub

    Private Sub ApplyHsFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hs, Hr, Ha and Hb all use the limits 0.01 to 20000.0, and each starts its own routine:
        ' dep_FFr, dep_FC, dep_Dx and dep_Dy.
        ModelData.HsValue = InputValidator.ValidateNumericControl(sender, 0.01, 20000.0, True, Double.MinValue)

        If ModelData._isMetric = True Then
            dep_FFr()
        End If
    End Sub

    Private Sub ApplyHtElement0(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Four handlers write HtValues(0) to HtValues(3) with the limits 0.01 to 5000.0, so the
        ' array must have at least four elements. All four call dep_FDn, so editing any one
        ' element reruns the same calculation.
        ModelData.HtValues(0) = InputValidator.ValidateNumericControl(sender, 0.01, 5000.0, True, Double.MinValue)

        If ModelData._isMetric = True Then
            dep_FDn()
        End If
    End Sub

    Private Sub ApplyHtElement1(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HtValues(1) = InputValidator.ValidateNumericControl(sender, 0.01, 5000.0, True, Double.MinValue)

        If ModelData._isMetric = True Then
            dep_FDn()
        End If
    End Sub

    Private Sub ApplyHtElement2(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HtValues(2) = InputValidator.ValidateNumericControl(sender, 0.01, 5000.0, True, Double.MinValue)

        If ModelData._isMetric = True Then
            dep_FDn()
        End If
    End Sub

    Private Sub ApplyHtElement3(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HtValues(3) = InputValidator.ValidateNumericControl(sender, 0.01, 5000.0, True, Double.MinValue)

        If ModelData._isMetric = True Then
            dep_FDn()
        End If
    End Sub

    Private Sub ApplyHrFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HrValue = InputValidator.ValidateNumericControl(sender, 0.01, 20000.0, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_FC()
        End If
    End Sub

    Private Sub ApplyHaFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HaValue = InputValidator.ValidateNumericControl(sender, 0.01, 20000.0, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_Dx()
        End If
    End Sub

    Private Sub ApplyHbFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HbValue = InputValidator.ValidateNumericControl(sender, 0.01, 20000.0, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_Dy()
        End If
    End Sub

    Private Sub ApplyHmFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ' hm and hn take any value from 0.0 up to Double.MaxValue and start dep_xC and dep_yC
        ' respectively.
        ModelData.hm = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xC()
        End If
    End Sub

    Private Sub ApplyHnFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.hn = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_yC()
        End If
    End Sub

    Private Sub ApplyHgElement0(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Eight handlers write HgValues(0..3) and HhValues(0..3) with a lower limit of 0.0, and
        ' every one calls dep_xn_yn. Both arrays need at least four elements, and a change to any
        ' of the eight entries reruns that single routine.
        ModelData.HgValues(0) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHgElement1(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HgValues(1) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHgElement2(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HgValues(2) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHgElement3(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HgValues(3) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHhElement0(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(0) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHhElement1(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(1) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHhElement2(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(2) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyHhElement3(ByVal sender As Object, ByVal e As System.EventArgs)
        ModelData.HhValues(3) = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric = True Then
            dep_xn_yn()
        End If
    End Sub

    Private Sub ApplyFwFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ' fw is checked as an unsigned integer with the limits 2 and 10 and stored as _nCr, unlike
        ' the floating-point values stored elsewhere.
        ModelData._nCr = InputValidator.ValidateUIntControl(sender, 2, 10, True)

        ' After fw is stored, the text of FieldTwo is mirrored to izracunVodilice_Form.
        izracunVodilice_Form.GetHeightBox().Text = FieldTwo.Text
        ' The copy to izracunVodilice_Form above runs before this check and does not depend on it,
        ' so that form's box is updated even when NotifyNCr is skipped outside metric mode.
        If ModelData._isMetric = True Then
            NotifyNCr()
        End If
    End Sub

    Private Sub ApplyFtFromControl(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The bounds for ft come from ModelData._lCrMin and ModelData._lCrMax, so they
        ' change whenever those model values change. _lCrMax is also passed as the last
        ' argument, where the other handlers pass Double.MinValue.
        ModelData._lCr = InputValidator.ValidateNumericControl(sender, ModelData._lCrMin, ModelData._lCrMax, True, ModelData._lCrMax)
        ' After ft is stored, the text of FieldFour is mirrored to izracunVodilice_Form.
        izracunVodilice_Form.GetWidthBox().Text = FieldFour.Text
        ' As with fw, the width box on izracunVodilice_Form receives FieldFour's text whatever the
        ' unit mode. Only NotifyLCr depends on _isMetric.
        If ModelData._isMetric = True Then
            NotifyLCr()
        End If
    End Sub


End Class
