' Turns edits on this form's numeric inputs into model values and passes each new value on to
' whatever depends on it. Every handler works in the same order: the sender goes through
' InputValidator with a fixed or model-derived range, the returned number is stored in a field or
' array slot of ModelData, a display box is rewritten from that stored value (with nfBroj for
' doubles, plain ToString for unsigned counts), and then a Notify or dep_ routine runs. ModelData
' is the shared state. Beyond reading back what they just stored, the handlers read it only for
' the range bounds in OnDtValueChanged and OnDzValueChanged. Five handlers also copy their value
' into boxes on the hydraulic form.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Accepts ka in the range 0.01 to 50; kb, kh, ki and kj pass the same bounds. The box text is
    ''' built from ModelData.ka after it is stored, so it shows what the validator returned rather
    ''' than the raw typed text.
    ''' </summary>
    Private Sub OnKaValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 50, True, Double.MinValue)   'MinValue = nema offset-a
        ModelData.ka = vrij

        GetTextBox9.Text = ModelData.ka.ToString(nfBroj)
        ' The hydraulic form is the default instance, and touching it creates that form if it does
        ' not exist yet. This line therefore also runs when the second screen has never been
        ' shown.
        My.Forms.izracunHidraulicniPogon_Form.BigR2TextBox.Text = ModelData.ka.ToString(nfBroj)
        ' Runs only after both the local box and the hydraulic form's BigR2TextBox hold the new
        ' value, so both screens already agree when the dependent step starts.
        NotifyBigR2()
    End Sub


    ''' <summary>
    ''' Follows the same steps as OnKaValueChanged. Here the local box is tbMk2, the hydraulic
    ''' target is E2TextBox, and NotifyE2 runs last.
    ''' </summary>
    Private Sub OnKbValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 50, True, Double.MinValue)   'MinValue = nema offset-a
        ModelData.kb = vrij

        tbMk2.Text = ModelData.kb.ToString(nfBroj)
        ' kb, kh, ki and kj are mirrored to the hydraulic form the same way as ka. From kp onward, values
        ' stay on this screen only.
        My.Forms.izracunHidraulicniPogon_Form.E2TextBox.Text = ModelData.kb.ToString(nfBroj)
        NotifyE2()
    End Sub


    ''' <summary>
    ''' kh is shown in GetTextBox8, mirrored to U3TextBox, and followed by NotifyU3.
    ''' </summary>
    Private Sub OnKhValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 50, True, Double.MinValue)   'MinValue = nema offset-a
        ModelData.kh = vrij

        GetTextBox8.Text = ModelData.kh.ToString(nfBroj)
        My.Forms.izracunHidraulicniPogon_Form.U3TextBox.Text = ModelData.kh.ToString(nfBroj)
        NotifyU3()
    End Sub


    ''' <summary>
    ''' ki is shown in tbMvr and mirrored to R3TextBox before NotifyR3 runs.
    ''' </summary>
    Private Sub OnKiValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 50, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ki = vrij

        tbMvr.Text = ModelData.ki.ToString(nfBroj)
        My.Forms.izracunHidraulicniPogon_Form.R3TextBox.Text = ModelData.ki.ToString(nfBroj)
        NotifyR3()
    End Sub


    ''' <summary>
    ''' kj is the last value mirrored to the hydraulic form; it goes to E3TextBox and is followed by
    ''' NotifyE3.
    ''' </summary>
    Private Sub OnKjValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 50, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kj = vrij

        GetTextBox42.Text = ModelData.kj.ToString(nfBroj)
        My.Forms.izracunHidraulicniPogon_Form.E3TextBox.Text = ModelData.kj.ToString(nfBroj)
        NotifyE3()
    End Sub


    ''' <summary>
    ''' The upper bound widens to 1000 here. Because kp is not mirrored, the only follow-up is
    ''' NotifyRmR, and the hydraulic form is left unchanged.
    ''' </summary>
    Private Sub OnKpValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 1000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kp = vrij

        DataTextBox3.Text = ModelData.kp.ToString(nfBroj)
        NotifyRmR()
    End Sub


    ''' <summary>
    ''' Uses the same 0.01 to 1000 range as kp, and NotifyRp02R is its only follow-up.
    ''' </summary>
    Private Sub OnKqValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 1000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kq = vrij

        DataTextBox2.Text = ModelData.kq.ToString(nfBroj)

        NotifyRp02R()
    End Sub


    ''' <summary>
    ''' kr allows values up to 1000000, the highest finite ceiling passed anywhere in this file.
    ''' </summary>
    Private Sub OnKrValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 1000000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kr = vrij

        DataTextBox1.Text = ModelData.kr.ToString(nfBroj)
        NotifyER()
    End Sub


    ''' <summary>
    ''' Each ks handler owns one slot, indexed 0 to 2. All three pass the same 0.01 to 700 range,
    ''' and each calls its own dep_dN_klip routine, so editing one slot triggers only that slot's
    ''' follow-up.
    ''' </summary>
    Private Sub OnKsFirstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 700, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ks(0) = vrij

        tbDin1.Text = ModelData.ks(0).ToString(nfBroj)
        dep_d1_klip()
    End Sub


    Private Sub OnKsSecondChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 700, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ks(1) = vrij

        InputBox062.Text = ModelData.ks(1).ToString(nfBroj)
        dep_d2_klip()
    End Sub

    Private Sub OnKsThirdChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 700, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ks(2) = vrij

        tbDin3.Text = ModelData.ks(2).ToString(nfBroj)
        dep_d3_klip()
    End Sub


    ''' <summary>
    ''' The kt slots do not share a range. Slot 0 accepts up to 350, while slots 1 and 2 stop at 20.
    ''' For example, 100 lies inside the bounds given for kt(0) but above those given for kt(1) and
    ''' kt(2).
    ''' </summary>
    Private Sub OnKtFirstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 350, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kt(0) = vrij

        InputBox102.Text = ModelData.kt(0).ToString(nfBroj)
        NotifyEdn1()
    End Sub


    ''' <summary>
    ''' Ceiling of 20 for slot 1, compared with 350 for slot 0.
    ''' </summary>
    Private Sub OnKtSecondChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 20, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kt(1) = vrij

        InputBox092.Text = ModelData.kt(1).ToString(nfBroj)
        NotifyEdn2()
    End Sub


    Private Sub OnKtThirdChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 20, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kt(2) = vrij

        InputBox082.Text = ModelData.kt(2).ToString(nfBroj)
        NotifyEdn3()
    End Sub


    ''' <summary>
    ''' The ku slots pass 0 as the lower bound instead of 0.01, and Double.MaxValue as the upper
    ''' bound, so no finite ceiling is imposed. The kv handlers further down use the same pair of
    ''' bounds.
    ''' </summary>
    Private Sub OnKuFirstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ku(0) = vrij

        InputBox13.Text = ModelData.ku(0).ToString(nfBroj)
        dep_din1_klip()
    End Sub

    Private Sub OnKuSecondChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ku(1) = vrij

        InputBox122.Text = ModelData.ku(1).ToString(nfBroj)
        dep_din2_klip()
    End Sub

    Private Sub OnKuThirdChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ku(2) = vrij

        InputBox11.Text = ModelData.ku(2).ToString(nfBroj)
        dep_din3_klip()
    End Sub


    ''' <summary>
    ''' kv slot 0 feeds dep_l1_klip. Slots 1 and 2 follow the same pattern with dep_l2_klip and
    ''' dep_l3_klip.
    ''' </summary>
    Private Sub OnKvFirstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kv(0) = vrij

        tbl1.Text = ModelData.kv(0).ToString(nfBroj)
        dep_l1_klip()
    End Sub


    Private Sub OnKvSecondChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kv(1) = vrij

        InputBox17.Text = ModelData.kv(1).ToString(nfBroj)
        dep_l2_klip()
    End Sub


    Private Sub OnKvThirdChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kv(2) = vrij

        tbl3.Text = ModelData.kv(2).ToString(nfBroj)
        dep_l3_klip()
    End Sub


    ''' <summary>
    ''' The kw ceiling rises with the index: 300 for slot 0, 500 for slot 1 and 700 for slot 2.
    ''' </summary>
    Private Sub OnKwFirstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 300, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kw(0) = vrij

        InputBox18.Text = ModelData.kw(0).ToString(nfBroj)
        dep_mc1_klip()
    End Sub


    Private Sub OnKwSecondChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 500, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kw(1) = vrij

        InputBox16.Text = ModelData.kw(1).ToString(nfBroj)
        dep_mc2_klip()
    End Sub


    Private Sub OnKwThirdChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 700, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kw(2) = vrij

        InputBox142.Text = ModelData.kw(2).ToString(nfBroj)
        dep_mc3_klip()
    End Sub


    ''' <summary>
    ''' kz and la share the 0.01 to 1000 range but notify different routines, NotifyOtu here and
    ''' NotifyOtd in OnLaValueChanged.
    ''' </summary>
    Private Sub OnKzValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 1000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.kz = vrij

        InputBox20.Text = ModelData.kz.ToString(nfBroj)
        NotifyOtu()
    End Sub


    Private Sub OnLaValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 1000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.la = vrij

        InputBox21.Text = ModelData.la.ToString(nfBroj)
        NotifyOtd()
    End Sub


    ''' <summary>
    ''' lb accepts zero and has no finite ceiling; it is shown in tbL before NotifyLRt runs.
    ''' </summary>
    Private Sub OnLbValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.lb = vrij

        tbL.Text = ModelData.lb.ToString(nfBroj)
        NotifyLRt()
    End Sub


    ''' <summary>
    ''' ji is the only value here with a fixed lower bound of 10; its range runs up to 2000.
    ''' </summary>
    Private Sub OnJiValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 10, 2000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ji = vrij

        tbDph.Text = ModelData.ji.ToString(nfBroj)
        NotifyDph()
    End Sub


    ''' <summary>
    ''' dq has the narrowest span in this file, from 0.01 to 4.
    ''' </summary>
    Private Sub OnDqValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 4, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.dq = vrij

        GetValueBox10.Text = ModelData.dq.ToString(nfBroj)
        NotifyAe()
    End Sub


    ''' <summary>
    ''' Counts go through ValidateUIntControl with unsigned bounds, here 2 to 1000. The result is
    ''' stored in _stationCount and printed without nfBroj because it is an unsigned integer.
    ''' </summary>
    Private Sub OnDsValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateUIntControl(sender, 2UI, 1000UI, True)
        ModelData._stationCount = vrij

        GetInputBox55.Text = ModelData._stationCount.ToString()
        dep_nst()
    End Sub


    ''' <summary>
    ''' The bounds are read from ModelData._minimumCount and _maximumCount at the moment the event
    ''' fires, so the values they hold at that time decide the accepted range. The result lands in
    ''' Nt_kor, and dep_netc follows.
    ''' </summary>
    Private Sub OnDtValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateUIntControl(sender, ModelData._minimumCount, ModelData._maximumCount, True)
        ModelData.Nt_kor = vrij

        GetInputBox02.Text = ModelData.Nt_kor.ToString()
        dep_netc()
    End Sub


    ''' <summary>
    ''' dv and dw share the 0.01 to 20000 range but feed separate routines, NotifySw and NotifySd.
    ''' </summary>
    Private Sub OnDvValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 20000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.dv = vrij

        tbSw.Text = ModelData.dv.ToString(nfBroj)
        NotifySw()
    End Sub


    Private Sub OnDwValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 20000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.dw = vrij

        GetInputBox51.Text = ModelData.dw.ToString(nfBroj)
        NotifySd()
    End Sub


    ''' <summary>
    ''' dx may be zero and is capped at 10000.
    ''' </summary>
    Private Sub OnDxValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, 10000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.dx = vrij

        GetInputBox49.Text = ModelData.dx.ToString(nfBroj)
        NotifyPd()
    End Sub


    ''' <summary>
    ''' The range starts at the current ModelData.hd, so the floor moves with hd. For example, with
    ''' hd at 2500 the range passed is 2500 to 20000. OnHdValueChanged does not revisit dz, so a
    ''' later change of hd takes effect here only when this control is edited again.
    ''' </summary>
    Private Sub OnDzValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, ModelData.hd, 20000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.dz = vrij

        GetInputBox482.Text = ModelData.dz.ToString(nfBroj)
        NotifyHh()
    End Sub


    ''' <summary>
    ''' hd must lie between 2000 and 5000. Whatever value is stored here becomes the lower bound
    ''' used for dz in OnDzValueChanged.
    ''' </summary>
    Private Sub OnHdValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 2000, 5000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.hd = vrij

        FirstTextBox.Text = ModelData.hd.ToString(nfBroj)
        NotifyIch()
    End Sub


    ''' <summary>
    ''' ho and hp both end in NotifyXsYs, so a change to either one reruns the same dependent step.
    ''' Both accept zero and have no finite ceiling.
    ''' </summary>
    Private Sub OnHoValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ho = vrij

        InputBox212.Text = ModelData.ho.ToString(nfBroj)
        NotifyXsYs()
    End Sub


    Private Sub OnHpValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.hp = vrij

        tbSys.Text = ModelData.hp.ToString(nfBroj)
        NotifyXsYs()
    End Sub


    ''' <summary>
    ''' ih is accepted from 0.01 to 400 and passed on through NotifyU.
    ''' </summary>
    Private Sub OnIhValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 400, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ih = vrij

        GetValueBox14.Text = ModelData.ih.ToString(nfBroj)
        NotifyU()
    End Sub


    ''' <summary>
    ''' ii accepts zero, unlike ih and ij, and is capped at 300 before NotifyF runs.
    ''' </summary>
    Private Sub OnIiValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, 300, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ii = vrij

        GetValueBox13.Text = ModelData.ii.ToString(nfBroj)
        NotifyF()
    End Sub


    ''' <summary>
    ''' ij runs from 0.01 to 500, and NotifyBigN follows.
    ''' </summary>
    Private Sub OnIjValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 500, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.ij = vrij

        GetTextBox34.Text = ModelData.ij.ToString(nfBroj)
        NotifyBigN()
    End Sub


    ''' <summary>
    ''' vn and vo are only stored and displayed. Neither handler calls a Notify or dep_ routine, so
    ''' nothing dependent is triggered from here.
    ''' </summary>
    Private Sub OnVnValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim vrij = InputValidator.ValidateUIntControl(sender, 1UI, 300UI, True)
        ModelData.vn = vrij

        tbNp.Text = ModelData.vn.ToString
    End Sub

    ''' <summary>
    ''' vo is a count limited to 1 through 20.
    ''' </summary>
    Private Sub OnVoValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim vrij = InputValidator.ValidateUIntControl(sender, 1UI, 20UI, True)
        ModelData.vo = vrij

        GetTextBox25.Text = ModelData.vo.ToString
    End Sub


    ''' <summary>
    ''' im and io are also only stored and displayed, with no follow-up call; im allows up to 100000
    ''' and io up to 20000.
    ''' </summary>
    Private Sub OnImValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 100000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.im = vrij

        GetValueBox12.Text = ModelData.im.ToString(nfBroj)

    End Sub


    Private Sub OnIoValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0.01, 20000, True, Double.MinValue) 'MinValue = nema offset-a
        ModelData.io = vrij

        GetValueBox11.Text = ModelData.io.ToString(nfBroj)
    End Sub


    ''' <summary>
    ''' The formatted result is written back into the sender itself rather than into a separate
    ''' display box, and the value is stored in ModelData.vb. Because sender is typed Object, the
    ''' Text assignment is resolved late-bound at run time.
    ''' </summary>
    Private Sub OnDnValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ModelData.vb = vrij

        sender.Text = ModelData.vb.ToString(nfBroj)
        dep_v()
    End Sub


    ''' <summary>
    ''' The three rail handlers write slots Value21, Value24 and Value27 of ModelData.RailCr. All
    ''' three end in dep_vodilica_cr, so editing any one of them reruns the same routine.
    ''' </summary>
    Private Sub OnFyAgyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ModelData.RailCr.Value21 = vrij

        tbVodY.Text = ModelData.RailCr.Value21.ToString(nfBroj)
        dep_vodilica_cr()
    End Sub


    ''' <summary>
    ''' Value24 is shown in TextBox13 before dep_vodilica_cr runs.
    ''' </summary>
    Private Sub OnFyAhbChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ModelData.RailCr.Value24 = vrij

        TextBox13.Text = ModelData.RailCr.Value24.ToString(nfBroj)
        dep_vodilica_cr()
    End Sub


    ''' <summary>
    ''' Value27 is shown in TextBox3 and, like the other two rail slots, accepts zero with no finite
    ''' ceiling.
    ''' </summary>
    Private Sub OnFyAheChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vrij = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        ModelData.RailCr.Value27 = vrij

        TextBox3.Text = ModelData.RailCr.Value27.ToString(nfBroj)
        dep_vodilica_cr()
    End Sub

End Class
