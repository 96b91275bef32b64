' Validates and stores the form's measurement inputs in the shared ModelData object, and resets or
' locks groups of input boxes. ApplyMeasurements reads twelve boxes into ModelData.Measurement1 to
' Measurement12 and then clears _hasUnsavedChanges. The Reset… routines empty four boxes each and
' zero the matching ModelData fields; only the fa and fe groups then call NotifyPC or NotifyPCw.
' The disableDimvod and clearDimvod pairs cover two parallel sets of boxes, and they change only
' the controls, never ModelData.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Gate used before accepting input: it only passes in the metric case when at least one of the
    ''' four input options is chosen.
    ''' </summary>
    Public Function baremJedanUlaz() As Boolean
        ' When ModelData._isMetric is False, the option boxes are not checked at all and the
        ' function passes.
        If ModelData._isMetric = False Then Return True
        ' Or evaluates all four Checked values, but any single True is enough; for example, only
        ' InputOption3 ticked returns True.
        If InputOption1.Checked = True Or InputOption2.Checked Or InputOption3.Checked Or InputOption4.Checked Then Return True
        ' Reached only in the metric case with none of the four options ticked; the user sees
        ' baremJedanUlaz_msg and the caller receives False.
        MsgBox(baremJedanUlaz_msg)
        Return False
    End Function
    ''' <summary>
    ''' Copies the twelve measurement boxes into ModelData and reformats the enabled ones. When
    ''' OptionCombo28 is on index 1, it zeroes the first eleven measurements before reading them.
    ''' </summary>
    Private Sub ApplyMeasurements()
        ' Index 1 forces Measurement1 to Measurement11 and their boxes to "0" so that the read
        ' pass below finds "0" in each box. Measurement12 (TextBox52) is outside this reset and
        ' keeps whatever its box holds.
        If OptionCombo28.SelectedIndex = 1 Then
            ' Each box is paired with one fixed field, and the same pairing is used in the read
            ' pass, so ValueBox14 feeds Measurement7 and ValueBox13 feeds Measurement6 in both
            ' places.
            InputValidator.SetTextAndBackColor(TextBox40, "0")
            ModelData.Measurement1 = 0

            InputValidator.SetTextAndBackColor(ValueBox12, "0")
            ModelData.Measurement2 = 0

            InputValidator.SetTextAndBackColor(ValueBox11, "0")
            ModelData.Measurement3 = 0

            InputValidator.SetTextAndBackColor(InputBox14, "0")
            ModelData.Measurement4 = 0

            InputValidator.SetTextAndBackColor(InputBox12, "0")
            ModelData.Measurement5 = 0

            InputValidator.SetTextAndBackColor(ValueBox14, "0")
            ModelData.Measurement7 = 0

            InputValidator.SetTextAndBackColor(ValueBox13, "0")
            ModelData.Measurement6 = 0

            InputValidator.SetTextAndBackColor(TextBox34, "0")
            ModelData.Measurement9 = 0

            InputValidator.SetTextAndBackColor(TextBox31, "0")
            ModelData.Measurement8 = 0

            InputValidator.SetTextAndBackColor(TextBox21, "0")
            ModelData.Measurement10 = 0

            InputValidator.SetTextAndBackColor(TextBox42, "0")
            ModelData.Measurement11 = 0

        End If

        ' Every read passes the range 0 to Double.MaxValue to the validator. The result, not the
        ' raw text, is what lands in ModelData.
        ModelData.Measurement1 = InputValidator.ValidateNumericControl(TextBox40, 0, Double.MaxValue, True, Double.MinValue)
        ' Writing the stored value back only for enabled boxes normalises the text to
        ' Double.ToString under the current culture. Disabled boxes keep their existing text
        ' untouched.
        If TextBox40.Enabled Then TextBox40.Text = ModelData.Measurement1.ToString

        ModelData.Measurement2 = InputValidator.ValidateNumericControl(ValueBox12, 0, Double.MaxValue, True, Double.MinValue)
        If ValueBox12.Enabled Then ValueBox12.Text = ModelData.Measurement2.ToString

        ModelData.Measurement3 = InputValidator.ValidateNumericControl(ValueBox11, 0, Double.MaxValue, True, Double.MinValue)
        If ValueBox11.Enabled Then ValueBox11.Text = ModelData.Measurement3.ToString

        ModelData.Measurement4 = InputValidator.ValidateNumericControl(InputBox14, 0, Double.MaxValue, True, Double.MinValue)
        If InputBox14.Enabled Then InputBox14.Text = ModelData.Measurement4.ToString

        ModelData.Measurement5 = InputValidator.ValidateNumericControl(InputBox12, 0, Double.MaxValue, True, Double.MinValue)
        If InputBox12.Enabled Then InputBox12.Text = ModelData.Measurement5.ToString

        ModelData.Measurement6 = InputValidator.ValidateNumericControl(ValueBox13, 0, Double.MaxValue, True, Double.MinValue)
        If ValueBox13.Enabled Then ValueBox13.Text = ModelData.Measurement6.ToString

        ModelData.Measurement7 = InputValidator.ValidateNumericControl(ValueBox14, 0, Double.MaxValue, True, Double.MinValue)
        If ValueBox14.Enabled Then ValueBox14.Text = ModelData.Measurement7.ToString

        ModelData.Measurement8 = InputValidator.ValidateNumericControl(TextBox31, 0, Double.MaxValue, True, Double.MinValue)
        If TextBox31.Enabled Then TextBox31.Text = ModelData.Measurement8.ToString

        ModelData.Measurement9 = InputValidator.ValidateNumericControl(TextBox34, 0, Double.MaxValue, True, Double.MinValue)
        If TextBox34.Enabled Then TextBox34.Text = ModelData.Measurement9.ToString

        ModelData.Measurement10 = InputValidator.ValidateNumericControl(TextBox21, 0, Double.MaxValue, True, Double.MinValue)
        If TextBox21.Enabled Then TextBox21.Text = ModelData.Measurement10.ToString

        ModelData.Measurement11 = InputValidator.ValidateNumericControl(TextBox42, 0, Double.MaxValue, True, Double.MinValue)
        If TextBox42.Enabled Then TextBox42.Text = ModelData.Measurement11.ToString

        ModelData.Measurement12 = InputValidator.ValidateNumericControl(TextBox52, 0, Double.MaxValue, True, Double.MinValue)
        If TextBox52.Enabled Then TextBox52.Text = ModelData.Measurement12.ToString

        ' Reached after all twelve fields are stored, so the form counts as saved even if some
        ' boxes held values the validator adjusted.
        _hasUnsavedChanges = False
    End Sub
    ''' <summary>
    ''' Empties the fa–fd boxes and zeroes fa, fb, fc and fd together so that the screen and the
    ''' model stay in step.
    ''' </summary>
    Private Sub ResetFaGroup()

        InputValidator.SetTextAndBackColor(InputTextBox06, String.Empty)
        ModelData.fa = 0

        InputValidator.SetTextAndBackColor(InputTextBox04, String.Empty)
        ModelData.fb = 0

        InputValidator.SetTextAndBackColor(InputTextBox05, String.Empty)
        ModelData.fc = 0

        InputValidator.SetTextAndBackColor(InputTextBox03, String.Empty)
        ModelData.fd = 0

        ' NotifyPC runs only after all four fields are zero, so whatever it triggers sees the
        ' cleared group rather than a half-reset one.
        NotifyPC()
    End Sub
    ''' <summary>
    ''' Mirrors ResetFaGroup for fe–fh, but reports the change through NotifyPCw instead of
    ''' NotifyPC.
    ''' </summary>
    Private Sub ResetFeGroup()

        InputValidator.SetTextAndBackColor(InputTextBox07, String.Empty)
        ModelData.fe = 0

        InputValidator.SetTextAndBackColor(InputTextBox09, String.Empty)
        ModelData.ff = 0

        InputValidator.SetTextAndBackColor(InputTextBox10, String.Empty)
        ModelData.fg = 0

        InputValidator.SetTextAndBackColor(InputTextBox08, String.Empty)
        ModelData.fh = 0

        ' Like NotifyPC above, this is called last so the group is fully zeroed first.
        NotifyPCw()
    End Sub
    ''' <summary>
    ''' Clears fi–fl and their boxes without any notification call, unlike the fa and fe groups.
    ''' </summary>
    Private Sub ResetFiGroup()

        InputValidator.SetTextAndBackColor(InputTextBox02, String.Empty)
        ModelData.fi = 0

        InputValidator.SetTextAndBackColor(GetInputBox52, String.Empty)
        ModelData.fj = 0

        InputValidator.SetTextAndBackColor(GetInputBox54, String.Empty)
        ModelData.fk = 0

        InputValidator.SetTextAndBackColor(GetInputBox48, String.Empty)
        ModelData.fl = 0

    End Sub
    ''' <summary>
    ''' Clears es, et, eu and ev and their four boxes; no follow-up notification is made.
    ''' </summary>
    Private Sub ResetEsGroup()

        InputValidator.SetTextAndBackColor(InputBox04, String.Empty)
        ModelData.es = 0

        InputValidator.SetTextAndBackColor(InputBox05, String.Empty)
        ModelData.et = 0

        InputValidator.SetTextAndBackColor(InputBox06, String.Empty)
        ModelData.eu = 0

        InputValidator.SetTextAndBackColor(InputBox07, String.Empty)
        ModelData.ev = 0

    End Sub
    ''' <summary>
    ''' This group mixes Count04 with ex, ey and ez. All four are zeroed and their boxes emptied,
    ''' with no notification.
    ''' </summary>
    Private Sub ResetEwGroup()

        InputValidator.SetTextAndBackColor(GetTextBox102, String.Empty)
        ModelData.Count04 = 0

        InputValidator.SetTextAndBackColor(GetTextBox112, String.Empty)
        ModelData.ex = 0

        InputValidator.SetTextAndBackColor(InputBox01, String.Empty)
        ModelData.ey = 0

        InputValidator.SetTextAndBackColor(InputBox022, String.Empty)
        ModelData.ez = 0

    End Sub

    ''' <summary>
    ''' Locks 32 boxes with ApplyEnabledState(…, False, False). Their text and the model values are
    ''' left as they are, so clearDimvod_cr is the separate step for wiping text.
    ''' </summary>
    Public Sub disableDimvod_cr()
        InputValidator.ApplyEnabledState(EditBox15, False, False)

        InputValidator.ApplyEnabledState(EditBox14, False, False)

        InputValidator.ApplyEnabledState(EditBox13, False, False)

        InputValidator.ApplyEnabledState(EditBox12, False, False)

        InputValidator.ApplyEnabledState(EditBox11, False, False)

        InputValidator.ApplyEnabledState(EditBox10, False, False)

        InputValidator.ApplyEnabledState(TextBox22, False, False)

        InputValidator.ApplyEnabledState(EditBox9, False, False)

        InputValidator.ApplyEnabledState(EditBox8, False, False)

        InputValidator.ApplyEnabledState(EditBox7, False, False)

        InputValidator.ApplyEnabledState(EditBox6, False, False)

        InputValidator.ApplyEnabledState(EditBox5, False, False)

        InputValidator.ApplyEnabledState(EditBox4, False, False)

        InputValidator.ApplyEnabledState(EditBox3, False, False)

        InputValidator.ApplyEnabledState(EditBox2, False, False)

        InputValidator.ApplyEnabledState(EditBox1, False, False)

        InputValidator.ApplyEnabledState(TextBox20, False, False)

        InputValidator.ApplyEnabledState(TextBox19, False, False)

        InputValidator.ApplyEnabledState(TextBox18, False, False)

        InputValidator.ApplyEnabledState(TextBox17, False, False)

        InputValidator.ApplyEnabledState(TextBox16, False, False)

        InputValidator.ApplyEnabledState(TextBox15, False, False)

        InputValidator.ApplyEnabledState(TextBox14, False, False)

        InputValidator.ApplyEnabledState(TextBox13, False, False)

        InputValidator.ApplyEnabledState(TextBox12, False, False)

        InputValidator.ApplyEnabledState(TextBox11, False, False)

        InputValidator.ApplyEnabledState(TextBox3, False, False)

        InputValidator.ApplyEnabledState(TextBox4, False, False)

        InputValidator.ApplyEnabledState(TextBox2, False, False)

        InputValidator.ApplyEnabledState(TextBox9, False, False)

        InputValidator.ApplyEnabledState(TextBox10, False, False)

        InputValidator.ApplyEnabledState(TextBox8, False, False)
    End Sub
    ''' <summary>
    ''' Same lock as disableDimvod_cr, applied to the parallel set of 32 boxes; text and ModelData
    ''' are left as they are.
    ''' </summary>
    Public Sub disableDimvod_cwr()
        InputValidator.ApplyEnabledState(GetDataTextBox14, False, False)

        InputValidator.ApplyEnabledState(GetDataTextBox13, False, False)

        InputValidator.ApplyEnabledState(SetDataTextBox12, False, False)

        InputValidator.ApplyEnabledState(GetDataTextBox11, False, False)

        InputValidator.ApplyEnabledState(GetDataTextBox10, False, False)

        InputValidator.ApplyEnabledState(DataTextBox09, False, False)

        InputValidator.ApplyEnabledState(TextBox32, False, False)

        InputValidator.ApplyEnabledState(DataTextBox08, False, False)

        InputValidator.ApplyEnabledState(DataTextBox07, False, False)

        InputValidator.ApplyEnabledState(DataTextBox06, False, False)

        InputValidator.ApplyEnabledState(DataTextBox05, False, False)

        InputValidator.ApplyEnabledState(DataTextBox04, False, False)

        InputValidator.ApplyEnabledState(DataTextBox03, False, False)

        InputValidator.ApplyEnabledState(DataTextBox02, False, False)

        InputValidator.ApplyEnabledState(DataTextBox01, False, False)

        InputValidator.ApplyEnabledState(DataBox20, False, False)

        InputValidator.ApplyEnabledState(DataBox19, False, False)

        InputValidator.ApplyEnabledState(DataBox18, False, False)

        InputValidator.ApplyEnabledState(DataBox17, False, False)

        InputValidator.ApplyEnabledState(DataBox16, False, False)

        InputValidator.ApplyEnabledState(DataBox15, False, False)

        InputValidator.ApplyEnabledState(DataBox14, False, False)

        InputValidator.ApplyEnabledState(DataBox13, False, False)

        InputValidator.ApplyEnabledState(DataBox12, False, False)

        InputValidator.ApplyEnabledState(DataBox11, False, False)

        InputValidator.ApplyEnabledState(DataBox10, False, False)

        InputValidator.ApplyEnabledState(DataBox2, False, False)

        InputValidator.ApplyEnabledState(DataBox3, False, False)

        InputValidator.ApplyEnabledState(DataBox1, False, False)

        InputValidator.ApplyEnabledState(DataBox8, False, False)

        InputValidator.ApplyEnabledState(DataBox9, False, False)

        InputValidator.ApplyEnabledState(DataBox7, False, False)

    End Sub
    ''' <summary>
    ''' Wipes the text of the boxes locked by disableDimvod_cr, except TextBox9 and TextBox10, which
    ''' are not cleared here and keep their text. ModelData is not changed.
    ''' </summary>
    Public Sub clearDimvod_cr()
        EditBox15.Clear()
        EditBox14.Clear()
        EditBox13.Clear()
        EditBox12.Clear()

        EditBox11.Clear()
        EditBox10.Clear()
        TextBox22.Clear()
        EditBox9.Clear()

        EditBox8.Clear()
        EditBox7.Clear()
        EditBox6.Clear()
        EditBox5.Clear()

        EditBox4.Clear()
        EditBox3.Clear()
        EditBox2.Clear()
        EditBox1.Clear()

        TextBox20.Clear()
        TextBox19.Clear()
        TextBox18.Clear()
        TextBox17.Clear()

        TextBox16.Clear()
        TextBox15.Clear()
        TextBox14.Clear()
        TextBox13.Clear()

        TextBox12.Clear()
        TextBox11.Clear()
        TextBox3.Clear()
        TextBox4.Clear()

        TextBox2.Clear()
        TextBox8.Clear()
    End Sub
    ''' <summary>
    ''' Counterpart of clearDimvod_cr for the disableDimvod_cwr set. DataBox8 and DataBox9 are not
    ''' cleared here, and ModelData is left unchanged.
    ''' </summary>
    Public Sub clearDimvod_cwr()
        GetDataTextBox14.Clear()
        GetDataTextBox13.Clear()
        SetDataTextBox12.Clear()
        GetDataTextBox11.Clear()

        GetDataTextBox10.Clear()
        DataTextBox09.Clear()
        TextBox32.Clear()
        DataTextBox08.Clear()

        DataTextBox07.Clear()
        DataTextBox06.Clear()
        DataTextBox05.Clear()
        DataTextBox04.Clear()

        DataTextBox03.Clear()
        DataTextBox02.Clear()
        DataTextBox01.Clear()
        DataBox20.Clear()

        DataBox19.Clear()
        DataBox18.Clear()
        DataBox17.Clear()
        DataBox16.Clear()

        DataBox15.Clear()
        DataBox14.Clear()
        DataBox13.Clear()
        DataBox12.Clear()

        DataBox11.Clear()
        DataBox10.Clear()
        DataBox2.Clear()
        DataBox3.Clear()

        DataBox1.Clear()
        DataBox7.Clear()
    End Sub
End Class
