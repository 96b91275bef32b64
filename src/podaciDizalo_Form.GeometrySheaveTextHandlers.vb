' Event handlers that read one input control each, pass its text to InputValidator with fixed or
' model-supplied bounds, and store the returned value in a field of the shared ModelData. Every
' handler follows the same order: cast the sender, validate, assign the ModelData field, and then,
' only while ModelData._isMetric is True, call one dependent update routine. A few handlers also
' copy a field's text into a text box on izracunVodilice_Form, keeping that form's inputs in step
' with this one. Several groups of handlers write different fields but call the same update
' routine, so editing any member of a group reruns the same notification. One handler also derives
' a second ModelData value from the first before notifying.
Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The validated whole number goes into ModelData._lCrt before FieldThree's text is copied into
    ''' the depth box on izracunVodilice_Form. The copy is the raw text of FieldThree, not the
    ''' number just stored, so both forms show the same characters the user typed.
    ''' </summary>
    Private Sub ReadUIntOneToMillionFirst(ByVal sender As Object, ByVal e As System.EventArgs)
        ' CType throws InvalidCastException if the event source is not a Control, so this handler
        ' must only be attached to control events; it validates whichever control raised the
        ' event, while the target field is fixed.
        Dim insertControl = CType(sender, Control)
        ModelData._lCrt = InputValidator.ValidateUIntControl(insertControl, 1, 1000000, True)
        izracunVodilice_Form.GetDepthBox().Text = FieldThree.Text
        ' When _isMetric is False the ModelData field is still updated, but no dependent routine
        ' runs; the same rule holds for every handler in this class.
        If ModelData._isMetric Then NotifyLCrt()
    End Sub

    ''' <summary>
    ''' Accepts whole numbers with bounds 2 and 10 for ModelData._nCwr, then mirrors FieldEight's
    ''' text into the load box on izracunVodilice_Form before the optional NotifyNCwr call.
    ''' </summary>
    Private Sub ReadUIntTwoToTen(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData._nCwr = InputValidator.ValidateUIntControl(insertControl, 2, 10, True)
        izracunVodilice_Form.GetLoadBox().Text = FieldEight.Text
        If ModelData._isMetric Then NotifyNCwr()
    End Sub

    ''' <summary>
    ''' Same pattern as ReadUIntOneToMillionFirst, but for ModelData._lCwrt, mirroring FieldNine's
    ''' text into the load length box.
    ''' </summary>
    Private Sub ReadUIntOneToMillionSecond(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData._lCwrt = InputValidator.ValidateUIntControl(insertControl, 1, 1000000, True)
        izracunVodilice_Form.GetLoadLengthBox().Text = FieldNine.Text
        If ModelData._isMetric Then NotifyLCwrt()
    End Sub

    ''' <summary>
    ''' The range comes from ModelData._lCwrMin and _lCwrMax at the moment the event
    ''' fires, not from constants.
    ''' </summary>
    Private Sub ReadDoubleBetweenConfiguredBounds(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The bounds are read from ModelData each time the event fires, so a later change to
        ' _lCwrMin or _lCwrMax only takes effect on the next edit of this control.
        Dim insertControl = CType(sender, Control)
        ' Changing _lCwrMin or _lCwrMax later does not recheck gb, because only this
        ' handler applies them. This is the only handler that passes _lCwrMax as the last
        ' argument; the others pass Double.MinValue.
        ModelData._lCwr = InputValidator.ValidateNumericControl(insertControl, ModelData._lCwrMin, ModelData._lCwrMax, True, ModelData._lCwrMax)
        ' FieldFive's text, not the validated _lCwr value, is what the load distance box on
        ' izracunVodilice_Form receives.
        izracunVodilice_Form.GetLoadDistanceBox().Text = FieldFive.Text
        If ModelData._isMetric Then NotifyLCwr()
    End Sub

    ''' <summary>
    ''' Passing Double.MaxValue as the upper bound leaves only the lower bound of 0 as a real limit
    ''' for ModelData.P; the last argument is Double.MinValue, as in every numeric handler except
    ''' the configured-bounds one.
    ''' </summary>
    Private Sub ReadNonNegativeDouble(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.P = InputValidator.ValidateNumericControl(insertControl, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then NotifyP()
    End Sub

    ''' <summary>
    ''' Stores the non-negative value in ModelData._fp and copies GetDataTextBox15's text into the
    ''' modulus box on izracunVodilice_Form, so the other form sees the same text regardless of what
    ''' the validator returned.
    ''' </summary>
    Private Sub ReadNonNegativeDoubleWithText(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData._fp = InputValidator.ValidateNumericControl(insertControl, 0, Double.MaxValue, True, Double.MinValue)
        izracunVodilice_Form.GetModulusBox().Text = GetDataTextBox15.Text
        If ModelData._isMetric Then NotifyFp()
    End Sub

    ''' <summary>
    ''' Non-negative input for ModelData.IdValue; this handler notifies through dep_Maet rather than
    ''' a Notify routine.
    ''' </summary>
    Private Sub ReadNonNegativeDoubleAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.IdValue = InputValidator.ValidateNumericControl(insertControl, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_Maet()
    End Sub

    ''' <summary>
    ''' Range passed for ModelData.dr runs from 0.01 to 30, so the lower bound is above zero, unlike
    ''' the handlers that pass 0.
    ''' </summary>
    Private Sub ReadDoubleZeroPointOneToThirty(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.dr = InputValidator.ValidateNumericControl(insertControl, 0.01, 30, True, Double.MinValue)
        If ModelData._isMetric Then NotifyDr()
    End Sub

    ''' <summary>
    ''' Non-negative and otherwise unbounded input for ModelData.G.
    ''' </summary>
    Private Sub ReadNonNegativeDoubleRangeG(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.G = InputValidator.ValidateNumericControl(insertControl, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then NotifyG()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 20000 for ModelData.LzValue; the dependent call is NotifyGkr.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwentyThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.LzValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 20000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyGkr()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 10000 for ModelData.LuValue, followed by NotifyHCw.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTenThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.LuValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 10000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyHCw()
    End Sub


    ''' <summary>
    ''' Bounds 0.01 and 3000 for ModelData.IaValue, followed by NotifyMMch.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.IaValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 3000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyMMch()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 1000 for ModelData.IbValue, followed by NotifyMMbp.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.IbValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyMMbp()
    End Sub

    ''' <summary>
    ''' ModelData.IcValue is one of the few bounded fields whose lower bound is 0 rather than 0.01,
    ''' so the range handed to the validator includes zero.
    ''' </summary>
    Private Sub ReadDoubleZeroToFiveThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.IcValue = InputValidator.ValidateNumericControl(insertControl, 0, 5000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyMAe()
    End Sub

    ''' <summary>
    ''' Same bounds as ReadDoubleHundredthToTwentyThousand, but writes ModelData.MaValue and calls
    ''' NotifyGk.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwentyThousandAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.MaValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 20000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyGk()
    End Sub


    ''' <summary>
    ''' Whole-number input for ModelData.nr with bounds 2 and 50, followed by dep_nr.
    ''' </summary>
    Private Sub ReadUIntTwoToFifty(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.nr = InputValidator.ValidateUIntControl(insertControl, 2, 50, True)
        If ModelData._isMetric Then dep_nr()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 10 for ModelData.qs.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTen(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.qs = InputValidator.ValidateNumericControl(insertControl, 0.01, 10, True, Double.MinValue)
        If ModelData._isMetric Then NotifyQs()
    End Sub

    ''' <summary>
    ''' The six Z handlers each write their own ModelData field (Z1Mm to Z6Mm) and call a matching
    ''' Convert routine. The first four pass an upper bound of 1000000 and the last two pass 300000.
    ''' </summary>
    Private Sub ReadDoubleHundredthToMillion(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Z1Mm = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000000, True, Double.MinValue)
        If ModelData._isMetric Then ConvertZ1Mm()
    End Sub
    Private Sub ReadDoubleHundredthToMillionSecond(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Z2Mm = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000000, True, Double.MinValue)
        If ModelData._isMetric Then ConvertZ2Mm()
    End Sub
    Private Sub ReadDoubleHundredthToMillionThird(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Z3Mm = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000000, True, Double.MinValue)
        If ModelData._isMetric Then ConvertZ3Mm()
    End Sub
    Private Sub ReadDoubleHundredthToMillionFourth(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Z4Mm = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000000, True, Double.MinValue)
        If ModelData._isMetric Then ConvertZ4Mm()
    End Sub
    ''' <summary>
    ''' Z5Mm has a lower upper bound, 300000, than Z1Mm to Z4Mm.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeHundredThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Z5Mm = InputValidator.ValidateNumericControl(insertControl, 0.01, 300000, True, Double.MinValue)
        If ModelData._isMetric Then ConvertZ5Mm()
    End Sub
    Private Sub ReadDoubleHundredthToThreeHundredThousandAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Z6Mm = InputValidator.ValidateNumericControl(insertControl, 0.01, 300000, True, Double.MinValue)
        If ModelData._isMetric Then ConvertZ6Mm()
    End Sub

    ''' <summary>
    ''' Non-negative, otherwise unbounded input stored in ModelData.C_cL, followed by NotifyCC.
    ''' </summary>
    Private Sub ReadNonNegativeDoubleHf(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.C_cL = InputValidator.ValidateNumericControl(insertControl, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then NotifyCC()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 10000 for ModelData.HeValue, followed by NotifyHC.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTenThousandAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.HeValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 10000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyHC()
    End Sub

    ''' <summary>
    ''' Narrow range of 0.01 to 5 for ModelData.GgValue, followed by NotifyK3Cw.
    ''' </summary>
    Private Sub ReadDoubleHundredthToFive(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.GgValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 5, True, Double.MinValue)
        If ModelData._isMetric Then NotifyK3Cw()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 100 for ModelData.LrValue, followed by NotifyBf.
    ''' </summary>
    Private Sub ReadDoubleHundredthToHundred(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.LrValue = InputValidator.ValidateNumericControl(insertControl, 0.01, 100, True, Double.MinValue)
        If ModelData._isMetric Then NotifyBf()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 2000 for ModelData.ls, followed by NotifyDCw.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ls = InputValidator.ValidateNumericControl(insertControl, 0.01, 2000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyDCw()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 4000 for ModelData.lt, followed by NotifyWCw.
    ''' </summary>
    Private Sub ReadDoubleHundredthToFourThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.lt = InputValidator.ValidateNumericControl(insertControl, 0.01, 4000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyWCw()
    End Sub

    ''' <summary>
    ''' Integer input with bounds 1 and 20 for ModelData.hv, validated through ValidateUIntControl,
    ''' which takes no fifth argument.
    ''' </summary>
    Private Sub ReadUIntOneToTwenty(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.hv = InputValidator.ValidateUIntControl(insertControl, 1, 20, True)
        If ModelData._isMetric Then NotifyNtc()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 1500 for ModelData.hw, followed by NotifyLtc.
    ''' </summary>
    Private Sub ReadDoubleHundredthToOneThousandFiveHundred(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.hw = InputValidator.ValidateNumericControl(insertControl, 0.01, 1500, True, Double.MinValue)
        If ModelData._isMetric Then NotifyLtc()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 20 for ModelData.hx, followed by NotifyMtc.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwenty(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.hx = InputValidator.ValidateNumericControl(insertControl, 0.01, 20, True, Double.MinValue)
        If ModelData._isMetric Then NotifyMtc()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 1000000 for ModelData.du; the dependent call is dep_bigH.
    ''' </summary>
    Private Sub ReadDoubleHundredthToMillionAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.du = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000000, True, Double.MinValue)
        If ModelData._isMetric Then dep_bigH()
    End Sub

    ''' <summary>
    ''' ModelData.iq is always recomputed from the new ir, even when _isMetric is False, so iq stays
    ''' consistent with ir whether or not the dependent routine runs.
    ''' </summary>
    Private Sub ReadDoubleTwentyTo520AndDerive(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ir = InputValidator.ValidateNumericControl(insertControl, 20, 520, True, Double.MinValue)
        ' vp must be called after ir is assigned. Reversing the two lines would compute iq from
        ' the previous ir, leaving iq one edit behind.
        ModelData.iq = ModelData.vp(ModelData.ir)
        If ModelData._isMetric Then dep_alfa()
    End Sub

    ''' <summary>
    ''' The percentage is checked against bounds 0 to 20 and only then divided by 100, so
    ''' ModelData.ul holds a fraction. If the validator returns 12.5, ul becomes 0.125. The bounds
    ''' apply to the percentage, not to the stored fraction.
    ''' </summary>
    Private Sub ReadPercentZeroToTwenty(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ul = InputValidator.ValidateNumericControl(insertControl, 0, 20, True, Double.MinValue) / 100
        If ModelData._isMetric Then dep_FRcw_CheckBox()
    End Sub

    ''' <summary>
    ''' Same conversion as the previous handler, but for ModelData.uk: a returned 20 is stored as
    ''' 0.2. The dependent call is dep_FRc_CheckBox.
    ''' </summary>
    Private Sub ReadPercentZeroToTwentyAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.uk = InputValidator.ValidateNumericControl(insertControl, 0, 20, True, Double.MinValue) / 100
        If ModelData._isMetric Then dep_FRc_CheckBox()
    End Sub

    ''' <summary>
    ''' Start of a group of four handlers for fi, fj, fk and fl that all call NotifyPtd. A change to
    ''' any one of them reruns the same notification. fi is an integer from 1 to 20; the others are
    ''' doubles.
    ''' </summary>
    Private Sub ReadUIntOneToTwentyAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fi = InputValidator.ValidateUIntControl(insertControl, 1, 20, True)
        If ModelData._isMetric Then NotifyPtd()
    End Sub

    ''' <summary>
    ''' fj uses bounds 0.01 and 2000 and shares NotifyPtd with fi, fk and fl.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoThousandAlt(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fj = InputValidator.ValidateNumericControl(insertControl, 0.01, 2000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPtd()
    End Sub

    ''' <summary>
    ''' fk uses bounds 0.01 and 300 within the NotifyPtd group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeHundred(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fk = InputValidator.ValidateNumericControl(insertControl, 0.01, 300, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPtd()
    End Sub

    ''' <summary>
    ''' fl uses bounds 0.01 and 200, the last of the NotifyPtd group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoHundred(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fl = InputValidator.ValidateNumericControl(insertControl, 0.01, 200, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPtd()
    End Sub


    ''' <summary>
    ''' Second group with the same bound pattern: fe is an integer from 1 to 20, then ff, fg and fh
    ''' are doubles bounded at 2000, 300 and 200. All four call NotifyPCw.
    ''' </summary>
    Private Sub ReadUIntOneToTwentyB(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fe = InputValidator.ValidateUIntControl(insertControl, 1, 20, True)
        If ModelData._isMetric Then NotifyPCw()
    End Sub

    ''' <summary>
    ''' ff shares NotifyPCw with fe, fg and fh.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoThousandB(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ff = InputValidator.ValidateNumericControl(insertControl, 0.01, 2000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPCw()
    End Sub

    ''' <summary>
    ''' fg uses bounds 0.01 and 300 within the NotifyPCw group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeHundredB(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fg = InputValidator.ValidateNumericControl(insertControl, 0.01, 300, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPCw()
    End Sub

    ''' <summary>
    ''' fh uses bounds 0.01 and 200, the last of the NotifyPCw group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoHundredB(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fh = InputValidator.ValidateNumericControl(insertControl, 0.01, 200, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPCw()
    End Sub

    ''' <summary>
    ''' Third group with the same pattern: fa, fb, fc and fd, each followed by NotifyPC.
    ''' </summary>
    Private Sub ReadUIntOneToTwentyC(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fa = InputValidator.ValidateUIntControl(insertControl, 1, 20, True)
        If ModelData._isMetric Then NotifyPC()
    End Sub

    ''' <summary>
    ''' fb uses bounds 0.01 and 2000 within the NotifyPC group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoThousandC(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fb = InputValidator.ValidateNumericControl(insertControl, 0.01, 2000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPC()
    End Sub

    ''' <summary>
    ''' fc uses bounds 0.01 and 300 within the NotifyPC group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeHundredC(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fc = InputValidator.ValidateNumericControl(insertControl, 0.01, 300, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPC()
    End Sub

    ''' <summary>
    ''' fd uses bounds 0.01 and 200, the last of the NotifyPC group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoHundredC(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.fd = InputValidator.ValidateNumericControl(insertControl, 0.01, 200, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPC()
    End Sub


    ''' <summary>
    ''' Fourth group, es to ev, all followed by NotifyDpC. Here the integer es passes a lower bound
    ''' of 0 instead of 1, so zero is inside the range handed to the validator.
    ''' </summary>
    Private Sub ReadUIntZeroToFive(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.es = InputValidator.ValidateUIntControl(insertControl, 0, 5, True)
        If ModelData._isMetric Then NotifyDpC()
    End Sub

    ''' <summary>
    ''' et uses bounds 0.01 and 2000 within the NotifyDpC group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoThousandD(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.et = InputValidator.ValidateNumericControl(insertControl, 0.01, 2000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyDpC()
    End Sub

    ''' <summary>
    ''' eu uses bounds 0.01 and 300 within the NotifyDpC group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeHundredD(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.eu = InputValidator.ValidateNumericControl(insertControl, 0.01, 300, True, Double.MinValue)
        If ModelData._isMetric Then NotifyDpC()
    End Sub

    ''' <summary>
    ''' ev uses bounds 0.01 and 200, the last of the NotifyDpC group.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoHundredD(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ev = InputValidator.ValidateNumericControl(insertControl, 0.01, 200, True, Double.MinValue)
        If ModelData._isMetric Then NotifyDpC()
    End Sub
    ''' <summary>
    ''' Non-negative, otherwise unbounded input for ModelData.hy, followed by NotifyGl.
    ''' </summary>
    Private Sub ReadNonNegativeDoubleHy(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.hy = InputValidator.ValidateNumericControl(insertControl, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then NotifyGl()
    End Sub
    ''' <summary>
    ''' Bounds 0.01 and 4 for ModelData.dp, followed by NotifyA.
    ''' </summary>
    Private Sub ReadDoubleHundredthToFour(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.dp = InputValidator.ValidateNumericControl(insertControl, 0.01, 4, True, Double.MinValue)
        If ModelData._isMetric Then NotifyA()
    End Sub


    ''' <summary>
    ''' Bounds 0.01 and 2000 for ModelData.ip, followed by NotifyDTs.
    ''' </summary>
    Private Sub ReadDoubleHundredthToTwoThousandE(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ip = InputValidator.ValidateNumericControl(insertControl, 0.01, 2000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyDTs()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 1000000 for ModelData.Frbl, followed by NotifyFrbl.
    ''' </summary>
    Private Sub ReadDoubleHundredthToMillionB(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.Frbl = InputValidator.ValidateNumericControl(insertControl, 0.01, 1000000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyFrbl()
    End Sub

    ''' <summary>
    ''' ModelData.hz is bounded to the closed interval from 0 to 1 as passed to the validator,
    ''' followed by NotifyEta.
    ''' </summary>
    Private Sub ReadDoubleZeroToOne(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.hz = InputValidator.ValidateNumericControl(insertControl, 0, 1, True, Double.MinValue)
        If ModelData._isMetric Then NotifyEta()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 5000 for ModelData.ik, followed by NotifyN.
    ''' </summary>
    Private Sub ReadDoubleHundredthToFiveThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ik = InputValidator.ValidateNumericControl(insertControl, 0.01, 5000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyN()
    End Sub
    ''' <summary>
    ''' Bounds 0.01 and 100000 for ModelData.vi, followed by NotifyEyg.
    ''' </summary>
    Private Sub ReadDoubleHundredthToHundredThousand(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.vi = InputValidator.ValidateNumericControl(insertControl, 0.01, 100000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyEyg()
    End Sub
    ''' <summary>
    ''' Lower bound 0 and upper bound 5 for ModelData.ig, followed by NotifyK3C.
    ''' </summary>
    Private Sub ReadDoubleZeroToFive(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ig = InputValidator.ValidateNumericControl(insertControl, 0, 5, True, Double.MinValue)
        If ModelData._isMetric Then NotifyK3C()
    End Sub
    ''' <summary>
    ''' Bounds 0.01 and 300 for ModelData.jf; the dependent call is dep_Voil.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeHundredE(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.jf = InputValidator.ValidateNumericControl(insertControl, 0.01, 300, True, Double.MinValue)
        If ModelData._isMetric Then dep_Voil()
    End Sub

    ''' <summary>
    ''' Bounds 0.01 and 3000 for ModelData.iy; the dependent call is dep_m_cyrt.
    ''' </summary>
    Private Sub ReadDoubleHundredthToThreeThousand2(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.iy = InputValidator.ValidateNumericControl(insertControl, 0.01, 3000, True, Double.MinValue)
        If ModelData._isMetric Then dep_m_cyrt()
    End Sub

    ''' <summary>
    ''' Lower bound 0 and upper bound 5000 for ModelData.jg, followed by NotifyPrh.
    ''' </summary>
    Private Sub ReadDoubleZeroToFiveThousand2(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.jg = InputValidator.ValidateNumericControl(insertControl, 0, 5000, True, Double.MinValue)
        If ModelData._isMetric Then NotifyPrh()
    End Sub
    ''' <summary>
    ''' Although the method name mentions a double, the input is validated with ValidateUIntControl
    ''' and bounds 1 and 20, and the result is stored in ModelData.ga before NotifyNbC.
    ''' </summary>
    Private Sub ReadUIntOneToTwentyToDouble(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim insertControl = CType(sender, Control)
        ModelData.ga = InputValidator.ValidateUIntControl(insertControl, 1, 20, True)
        If ModelData._isMetric Then NotifyNbC()
    End Sub
End Class
