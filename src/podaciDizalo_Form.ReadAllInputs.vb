' Copies the inputs of this form into ModelData in one pass of procitajPolja. Each control goes to
' InputValidator, and the returned value is stored in a ModelData field or array slot. When the
' control is enabled, its text is then rebuilt from the stored value, so the box shows what the
' model holds. UpdateDerivedFields is called partway through the reads, each millimetre distance
' is turned into metres as soon as it is stored, and iq is taken from vp using the freshly read
' ir. After the last read, a fixed chain of update methods runs, so every one of them sees this
' pass's values.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. All output is written into ModelData fields and back
    ''' into control text. The reads run strictly top to bottom, so order matters. If a validator
    ''' call throws partway, the fields above it already hold new values and the fields below keep
    ''' the values from the previous call, because nothing here is staged or rolled back. Calling
    ''' the method twice in a row re-reads text that the first call wrote back, so enabled boxes are
    ''' read in their reformatted form the second time.
    ''' </summary>
    Public Sub procitajPolja()

        ' CategoryValue goes through ValidateUIntControl with 0 and UInteger.MaxValue. Every
        ' UInteger read in this method passes that same pair, except EgValue and EiValue near the
        ' end, which pass a sum of two model fields in place of UInteger.MaxValue.
        ModelData.CategoryValue = InputValidator.ValidateUIntControl(Me.SetOptionCombo32, 0, UInteger.MaxValue, True)
        ' This write-back has no Enabled test, unlike every other control in the method, so
        ' SetOptionCombo32 gets its text replaced even while disabled. Like all UInteger fields,
        ' it is rendered with plain ToString() and no format string.
        Me.SetOptionCombo32.Text = ModelData.CategoryValue.ToString()

        ' HtValues is filled at indices 0 to 3, so the array must have at least four elements;
        ' writing index 3 into a shorter array throws IndexOutOfRangeException. The argument set
        ' 0, Double.MaxValue, True, Double.MinValue is shared by nearly every Double read that
        ' follows. Only _lCr and _lCwr replace the last argument.
        ModelData.HtValues(0) = InputValidator.ValidateNumericControl(Me.NinthTextBox, 0, Double.MaxValue, True, Double.MinValue)
        ' The model field is assigned before the Enabled test, so a disabled box still feeds its
        ' value into ModelData and only its text refresh is skipped. Every block below repeats
        ' this assign-then-refresh order.
        If Me.NinthTextBox.Enabled Then
            ' The text is rebuilt from the stored Double using a format string that StringLookup
            ' returns for key -457088206. Every Double field in this method uses that one key, so
            ' all numeric boxes share a single display format, and changing the entry behind the
            ' key changes them all together.
            Me.NinthTextBox.Text = ModelData.HtValues(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' Index 1 comes from SeventhTextBox, so EighthTextBox is skipped in this run.
        ' EighthTextBox is read much later, into HrValue.
        ModelData.HtValues(1) = InputValidator.ValidateNumericControl(Me.SeventhTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SeventhTextBox.Enabled Then
            Me.SeventhTextBox.Text = ModelData.HtValues(1).ToString(StringLookup.GetString(-457088206))
        End If

        ' HtValues(2) is read from SixthTextBox. The ordinal boxes used for HtValues run downward
        ' as the index rises: Ninth, Seventh, Sixth, Fifth.
        ModelData.HtValues(2) = InputValidator.ValidateNumericControl(Me.SixthTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SixthTextBox.Enabled Then
            Me.SixthTextBox.Text = ModelData.HtValues(2).ToString(StringLookup.GetString(-457088206))
        End If

        ' FifthTextBox fills the last slot, index 3. The other ordinal boxes are read far below:
        ' FourthTextBox into P, EighthTextBox into HrValue, TenthTextBox into HsValue, and First,
        ' Second, Third and Eleventh into hd, HbValue, HaValue and HeValue.
        ModelData.HtValues(3) = InputValidator.ValidateNumericControl(Me.FifthTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FifthTextBox.Enabled Then
            Me.FifthTextBox.Text = ModelData.HtValues(3).ToString(StringLookup.GetString(-457088206))
        End If

        ' HgValues takes AuxTextBox01 to 04 in ascending order for indices 0 to 3. Like HtValues,
        ' it needs at least four elements.
        ModelData.HgValues(0) = InputValidator.ValidateNumericControl(Me.AuxTextBox01, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox01.Enabled Then
            Me.AuxTextBox01.Text = ModelData.HgValues(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' AuxTextBox02 fills HgValues(1). Box number and index stay one apart across this run: box
        ' 01 to index 0 through box 04 to index 3.
        ModelData.HgValues(1) = InputValidator.ValidateNumericControl(Me.AuxTextBox02, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox02.Enabled Then
            Me.AuxTextBox02.Text = ModelData.HgValues(1).ToString(StringLookup.GetString(-457088206))
        End If

        ' HgValues(2) comes from AuxTextBox03.
        ModelData.HgValues(2) = InputValidator.ValidateNumericControl(Me.AuxTextBox03, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox03.Enabled Then
            Me.AuxTextBox03.Text = ModelData.HgValues(2).ToString(StringLookup.GetString(-457088206))
        End If

        ' AuxTextBox04 completes HgValues. The Aux numbering carries straight on into HhValues
        ' below.
        ModelData.HgValues(3) = InputValidator.ValidateNumericControl(Me.AuxTextBox04, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox04.Enabled Then
            Me.AuxTextBox04.Text = ModelData.HgValues(3).ToString(StringLookup.GetString(-457088206))
        End If

        ' HhValues takes AuxTextBox05 to 08 for indices 0 to 3, and also needs four elements. The
        ' higher Aux boxes feed single fields much later: 09 to Measure60, 10 to Measure61, 11 to
        ' Measure102, 12 to ks(2), 13 to ks(0) and 14 to kv(0).
        ModelData.HhValues(0) = InputValidator.ValidateNumericControl(Me.AuxTextBox05, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox05.Enabled Then
            Me.AuxTextBox05.Text = ModelData.HhValues(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' AuxTextBox06 fills HhValues(1).
        ModelData.HhValues(1) = InputValidator.ValidateNumericControl(Me.AuxTextBox06, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox06.Enabled Then
            Me.AuxTextBox06.Text = ModelData.HhValues(1).ToString(StringLookup.GetString(-457088206))
        End If

        ' AuxTextBox07 fills HhValues(2).
        ModelData.HhValues(2) = InputValidator.ValidateNumericControl(Me.AuxTextBox07, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox07.Enabled Then
            Me.AuxTextBox07.Text = ModelData.HhValues(2).ToString(StringLookup.GetString(-457088206))
        End If

        ' AuxTextBox08 fills HhValues(3), the last array slot read before the GroupValuesA block.
        ModelData.HhValues(3) = InputValidator.ValidateNumericControl(Me.AuxTextBox08, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox08.Enabled Then
            Me.AuxTextBox08.Text = ModelData.HhValues(3).ToString(StringLookup.GetString(-457088206))
        End If

        ' GroupValuesA holds l1, l2 and l3, filled in the order index 1, 0, 2, from GetValueBox05,
        ' GetValueBox06 and InputTextBox16. The ram lengths read later from InputBox17,
        ' AuxTextBox14 and InputBox15 are a different value, kv.
        ModelData.GroupValuesA(1) = InputValidator.ValidateNumericControl(Me.GetValueBox05, 0, Double.MaxValue, True, Double.MinValue)
        ' The text rebuilt here comes from GroupValuesA(1), the slot GetValueBox05 was just stored
        ' into. Each refresh in this block must name the same index as its assignment, or one box
        ' would show another box's value.
        If Me.GetValueBox05.Enabled Then
            Me.GetValueBox05.Text = ModelData.GroupValuesA(1).ToString(StringLookup.GetString(-457088206))
        End If

        ' GetValueBox06 fills index 0. The box numbers rise (05, 06) while the indices fall (1,
        ' 0). GroupValuesA needs at least three elements, because index 2 is written next.
        ModelData.GroupValuesA(0) = InputValidator.ValidateNumericControl(Me.GetValueBox06, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox06.Enabled Then
            Me.GetValueBox06.Text = ModelData.GroupValuesA(0).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.GroupValuesA(2) = InputValidator.ValidateNumericControl(Me.InputTextBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox16.Enabled Then
            Me.InputTextBox16.Text = ModelData.GroupValuesA(2).ToString(StringLookup.GetString(-457088206))
        End If

        ' This is the first of two reads of Measure01 from SetInputBox04. UpdateDerivedFields runs
        ' between them. The second read, after the call, overwrites Measure01 with a fresh read of
        ' the same box, replacing anything the intervening code stored in it.
        ModelData.Measure01 = InputValidator.ValidateNumericControl(Me.SetInputBox04, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetInputBox04.Enabled Then
            Me.SetInputBox04.Text = ModelData.Measure01.ToString(StringLookup.GetString(-457088206))
        End If

        ' RailCwr Value01 to Value32 pair with controls by position in this sequence, not
        ' by name. Value01 to Value06 come from GetDataTextBox14 down to GetDataTextBox09,
        ' with SetDataTextBox12 at Value03. Value07 comes from SetTextBox32. Value08 to
        ' Value15 come from GetDataTextBox08 down to 01. Value16 to Value26 come from
        ' DataBox20 down to DataBox10. Value27 to Value32 come from DataBox2, 3, 1, 8, 9 and
        ' 7.
        ModelData.RailCwr.Value01 = InputValidator.ValidateNumericControl(Me.GetDataTextBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox14.Enabled Then
            Me.GetDataTextBox14.Text = ModelData.RailCwr.Value01.ToString(StringLookup.GetString(-457088206))
        End If

        ' Each RailCwr value is assigned whether or not its box is enabled. A disabled box keeps
        ' its old text while the model takes the validator's result, so the two can differ on
        ' screen.
        ModelData.RailCwr.Value02 = InputValidator.ValidateNumericControl(Me.GetDataTextBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox13.Enabled Then
            Me.GetDataTextBox13.Text = ModelData.RailCwr.Value02.ToString(StringLookup.GetString(-457088206))
        End If

        ' SetDataTextBox12 is the only Set-prefixed box in the GetDataTextBox14 to 09 run. It
        ' still sits at its numeric place, Value03, so the prefix has no effect on the pairing.
        ModelData.RailCwr.Value03 = InputValidator.ValidateNumericControl(Me.SetDataTextBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetDataTextBox12.Enabled Then
            Me.SetDataTextBox12.Text = ModelData.RailCwr.Value03.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value04 = InputValidator.ValidateNumericControl(Me.GetDataTextBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox11.Enabled Then
            Me.GetDataTextBox11.Text = ModelData.RailCwr.Value04.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value05 = InputValidator.ValidateNumericControl(Me.GetDataTextBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox10.Enabled Then
            Me.GetDataTextBox10.Text = ModelData.RailCwr.Value05.ToString(StringLookup.GetString(-457088206))
        End If

        ' GetDataTextBox09 closes the first run at Value06. Six boxes for six values: 14 - 9 + 1 =
        ' 6.
        ModelData.RailCwr.Value06 = InputValidator.ValidateNumericControl(Me.GetDataTextBox09, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox09.Enabled Then
            Me.GetDataTextBox09.Text = ModelData.RailCwr.Value06.ToString(StringLookup.GetString(-457088206))
        End If

        ' Value07 sits between Value06 (box 09) and Value08 (box 08) but comes from SetTextBox32.
        ' The falling box numbers therefore step from 09 to 08 across two values, not one.
        ModelData.RailCwr.Value07 = InputValidator.ValidateNumericControl(Me.SetTextBox32, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetTextBox32.Enabled Then
            Me.SetTextBox32.Text = ModelData.RailCwr.Value07.ToString(StringLookup.GetString(-457088206))
        End If

        ' GetDataTextBox08 down to 01 is eight boxes for Value08 to Value15, since 15 - 8 + 1 = 8.
        ' The run ends exactly at GetDataTextBox01. GetDataTextBox15, 16 and 17 are not part of
        ' RailCwr and feed _fp, Measure20 and ga further down.
        ModelData.RailCwr.Value08 = InputValidator.ValidateNumericControl(Me.GetDataTextBox08, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox08.Enabled Then
            Me.GetDataTextBox08.Text = ModelData.RailCwr.Value08.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value09 = InputValidator.ValidateNumericControl(Me.GetDataTextBox07, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox07.Enabled Then
            Me.GetDataTextBox07.Text = ModelData.RailCwr.Value09.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value10 = InputValidator.ValidateNumericControl(Me.GetDataTextBox06, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox06.Enabled Then
            Me.GetDataTextBox06.Text = ModelData.RailCwr.Value10.ToString(StringLookup.GetString(-457088206))
        End If

        ' Value11 comes from GetDataTextBox05. At this point in the run, the value number plus the
        ' box number stays at 16, for example 11 + 5.
        ModelData.RailCwr.Value11 = InputValidator.ValidateNumericControl(Me.GetDataTextBox05, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox05.Enabled Then
            Me.GetDataTextBox05.Text = ModelData.RailCwr.Value11.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value12 = InputValidator.ValidateNumericControl(Me.GetDataTextBox04, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox04.Enabled Then
            Me.GetDataTextBox04.Text = ModelData.RailCwr.Value12.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value13 = InputValidator.ValidateNumericControl(Me.GetDataTextBox03, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox03.Enabled Then
            Me.GetDataTextBox03.Text = ModelData.RailCwr.Value13.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value14 = InputValidator.ValidateNumericControl(Me.GetDataTextBox02, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox02.Enabled Then
            Me.GetDataTextBox02.Text = ModelData.RailCwr.Value14.ToString(StringLookup.GetString(-457088206))
        End If

        ' GetDataTextBox01 fills Value15, the last of the GetDataTextBox series.
        ModelData.RailCwr.Value15 = InputValidator.ValidateNumericControl(Me.GetDataTextBox01, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox01.Enabled Then
            Me.GetDataTextBox01.Text = ModelData.RailCwr.Value15.ToString(StringLookup.GetString(-457088206))
        End If

        ' The DataBox run starts here. DataBox20 down to DataBox10 is 20 - 10 + 1 = 11 boxes,
        ' matching Value16 to Value26, since 26 - 16 + 1 = 11. Together with the eight-box run
        ' above, the middle of RailCwr ends at Value26.
        ModelData.RailCwr.Value16 = InputValidator.ValidateNumericControl(Me.DataBox20, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox20.Enabled Then
            Me.DataBox20.Text = ModelData.RailCwr.Value16.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value17 = InputValidator.ValidateNumericControl(Me.DataBox19, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox19.Enabled Then
            Me.DataBox19.Text = ModelData.RailCwr.Value17.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value18 = InputValidator.ValidateNumericControl(Me.DataBox18, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox18.Enabled Then
            Me.DataBox18.Text = ModelData.RailCwr.Value18.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value19 = InputValidator.ValidateNumericControl(Me.DataBox17, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox17.Enabled Then
            Me.DataBox17.Text = ModelData.RailCwr.Value19.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value20 = InputValidator.ValidateNumericControl(Me.DataBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox16.Enabled Then
            Me.DataBox16.Text = ModelData.RailCwr.Value20.ToString(StringLookup.GetString(-457088206))
        End If

        ' DataBox15 fills Value21. At this point in the run, the value number plus the box number
        ' stays at 36.
        ModelData.RailCwr.Value21 = InputValidator.ValidateNumericControl(Me.DataBox15, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox15.Enabled Then
            Me.DataBox15.Text = ModelData.RailCwr.Value21.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value22 = InputValidator.ValidateNumericControl(Me.DataBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox14.Enabled Then
            Me.DataBox14.Text = ModelData.RailCwr.Value22.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value23 = InputValidator.ValidateNumericControl(Me.DataBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox13.Enabled Then
            Me.DataBox13.Text = ModelData.RailCwr.Value23.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value24 = InputValidator.ValidateNumericControl(Me.DataBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox12.Enabled Then
            Me.DataBox12.Text = ModelData.RailCwr.Value24.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value25 = InputValidator.ValidateNumericControl(Me.DataBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox11.Enabled Then
            Me.DataBox11.Text = ModelData.RailCwr.Value25.ToString(StringLookup.GetString(-457088206))
        End If

        ' DataBox10 ends the descending DataBox run at Value26. The remaining six values use
        ' single-digit DataBoxes in a fixed, non-monotonic order.
        ModelData.RailCwr.Value26 = InputValidator.ValidateNumericControl(Me.DataBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox10.Enabled Then
            Me.DataBox10.Text = ModelData.RailCwr.Value26.ToString(StringLookup.GetString(-457088206))
        End If

        ' The last six RailCwr values follow the box order 2, 3, 1, 8, 9, 7, not ascending
        ' numbers. RailCr's last six use TextBox3, 4, 2, 9, 10 and 8 in the same
        ' positions.
        ModelData.RailCwr.Value27 = InputValidator.ValidateNumericControl(Me.DataBox2, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox2.Enabled Then
            Me.DataBox2.Text = ModelData.RailCwr.Value27.ToString(StringLookup.GetString(-457088206))
        End If

        ' Of the single-digit DataBoxes, 1, 2, 3, 7, 8 and 9 go into RailCwr. DataBox5 and
        ' DataBox6 feed MvValue and SigmaPerm1Cwr later, outside this table.
        ModelData.RailCwr.Value28 = InputValidator.ValidateNumericControl(Me.DataBox3, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox3.Enabled Then
            Me.DataBox3.Text = ModelData.RailCwr.Value28.ToString(StringLookup.GetString(-457088206))
        End If

        ' DataBox1 fills Value29, after DataBox2 and DataBox3. Keeping this order is what ties
        ' each of these boxes to its value.
        ModelData.RailCwr.Value29 = InputValidator.ValidateNumericControl(Me.DataBox1, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox1.Enabled Then
            Me.DataBox1.Text = ModelData.RailCwr.Value29.ToString(StringLookup.GetString(-457088206))
        End If

        ' DataBox8 fills Value30. The second group of three (8, 9, 7) has the same shape as the
        ' first (2, 3, 1): two ascending boxes and then the lowest one.
        ModelData.RailCwr.Value30 = InputValidator.ValidateNumericControl(Me.DataBox8, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox8.Enabled Then
            Me.DataBox8.Text = ModelData.RailCwr.Value30.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value31 = InputValidator.ValidateNumericControl(Me.DataBox9, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox9.Enabled Then
            Me.DataBox9.Text = ModelData.RailCwr.Value31.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCwr.Value32 = InputValidator.ValidateNumericControl(Me.DataBox7, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox7.Enabled Then
            Me.DataBox7.Text = ModelData.RailCwr.Value32.ToString(StringLookup.GetString(-457088206))
        End If

        ' RailCr follows the same positional pairing. Value01 to Value06 come from the
        ' EditBox series 15 down to 10, and Value07 comes from SetTextBox22. Value08 to
        ' Value16 come from EditBox 9 down to 1. Value17 to Value26 come from TextBox20 down
        ' to TextBox11. Value27 to Value32 come from TextBox3, 4, 2, 9, 10 and 8. The Get and
        ' Set prefixes alternate and do not affect the pairing.
        ModelData.RailCr.Value01 = InputValidator.ValidateNumericControl(Me.GetEditBox15, 0, Double.MaxValue, True, Double.MinValue)
        ' RailCr Value01 to Value06 come from six EditBoxes numbered 15 down to 10. GetEditBox16,
        ' 17 and 18 lie outside this table and feed Measure27, Measure28 and Measure29 later.
        If Me.GetEditBox15.Enabled Then
            Me.GetEditBox15.Text = ModelData.RailCr.Value01.ToString(StringLookup.GetString(-457088206))
        End If

        ' SetEditBox14 fills Value02. As with RailCwr, only the box number fixes the position.
        ModelData.RailCr.Value02 = InputValidator.ValidateNumericControl(Me.SetEditBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetEditBox14.Enabled Then
            Me.SetEditBox14.Text = ModelData.RailCr.Value02.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value03 = InputValidator.ValidateNumericControl(Me.GetEditBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox13.Enabled Then
            Me.GetEditBox13.Text = ModelData.RailCr.Value03.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value04 = InputValidator.ValidateNumericControl(Me.GetEditBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox12.Enabled Then
            Me.GetEditBox12.Text = ModelData.RailCr.Value04.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value05 = InputValidator.ValidateNumericControl(Me.GetEditBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox11.Enabled Then
            Me.GetEditBox11.Text = ModelData.RailCr.Value05.ToString(StringLookup.GetString(-457088206))
        End If

        ' GetEditBox10 closes the first RailCr run at Value06, mirroring GetDataTextBox09 in
        ' RailCwr.
        ModelData.RailCr.Value06 = InputValidator.ValidateNumericControl(Me.GetEditBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox10.Enabled Then
            Me.GetEditBox10.Text = ModelData.RailCr.Value06.ToString(StringLookup.GetString(-457088206))
        End If

        ' Value07 comes from SetTextBox22. This matches RailCwr, where Value07 also comes
        ' from a SetTextBox and not from the numbered series.
        ModelData.RailCr.Value07 = InputValidator.ValidateNumericControl(Me.SetTextBox22, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetTextBox22.Enabled Then
            Me.SetTextBox22.Text = ModelData.RailCr.Value07.ToString(StringLookup.GetString(-457088206))
        End If

        ' Value08 to Value16 use nine boxes, EditBox9 down to EditBox1, one more than RailCwr's
        ' eight-box run. Both tables still reach Value26 at the end of their middle section:
        ' RailCwr with 8 + 11 boxes and RailCr with 9 + 10.
        ModelData.RailCr.Value08 = InputValidator.ValidateNumericControl(Me.GetEditBox9, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox9.Enabled Then
            Me.GetEditBox9.Text = ModelData.RailCr.Value08.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value09 = InputValidator.ValidateNumericControl(Me.SetEditBox8, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetEditBox8.Enabled Then
            Me.SetEditBox8.Text = ModelData.RailCr.Value09.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value10 = InputValidator.ValidateNumericControl(Me.GetEditBox7, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox7.Enabled Then
            Me.GetEditBox7.Text = ModelData.RailCr.Value10.ToString(StringLookup.GetString(-457088206))
        End If

        ' SetEditBox6 fills Value11. At this point in the run, the value number plus the box
        ' number stays at 17.
        ModelData.RailCr.Value11 = InputValidator.ValidateNumericControl(Me.SetEditBox6, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetEditBox6.Enabled Then
            Me.SetEditBox6.Text = ModelData.RailCr.Value11.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value12 = InputValidator.ValidateNumericControl(Me.GetEditBox5, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox5.Enabled Then
            Me.GetEditBox5.Text = ModelData.RailCr.Value12.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value13 = InputValidator.ValidateNumericControl(Me.GetEditBox4, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox4.Enabled Then
            Me.GetEditBox4.Text = ModelData.RailCr.Value13.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value14 = InputValidator.ValidateNumericControl(Me.SetEditBox3, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetEditBox3.Enabled Then
            Me.SetEditBox3.Text = ModelData.RailCr.Value14.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value15 = InputValidator.ValidateNumericControl(Me.SetEditBox2, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetEditBox2.Enabled Then
            Me.SetEditBox2.Text = ModelData.RailCr.Value15.ToString(StringLookup.GetString(-457088206))
        End If

        ' SetEditBox1 fills Value16, the last EditBox slot. The next value moves to the TextBox
        ' series.
        ModelData.RailCr.Value16 = InputValidator.ValidateNumericControl(Me.SetEditBox1, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetEditBox1.Enabled Then
            Me.SetEditBox1.Text = ModelData.RailCr.Value16.ToString(StringLookup.GetString(-457088206))
        End If

        ' This is where RailCr switches to the TextBox20 down to TextBox11 series. It
        ' starts at Value17, one position later than RailCwr's DataBox20, which starts at
        ' Value16.
        ModelData.RailCr.Value17 = InputValidator.ValidateNumericControl(Me.TextBox20, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox20.Enabled Then
            Me.TextBox20.Text = ModelData.RailCr.Value17.ToString(StringLookup.GetString(-457088206))
        End If

        ' TextBox19 fills Value18. The TextBox run keeps the value number plus the box number at
        ' 37, for example 18 + 19.
        ModelData.RailCr.Value18 = InputValidator.ValidateNumericControl(Me.TextBox19, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox19.Enabled Then
            Me.TextBox19.Text = ModelData.RailCr.Value18.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value19 = InputValidator.ValidateNumericControl(Me.TextBox18, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox18.Enabled Then
            Me.TextBox18.Text = ModelData.RailCr.Value19.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value20 = InputValidator.ValidateNumericControl(Me.TextBox17, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox17.Enabled Then
            Me.TextBox17.Text = ModelData.RailCr.Value20.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value21 = InputValidator.ValidateNumericControl(Me.TextBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox16.Enabled Then
            Me.TextBox16.Text = ModelData.RailCr.Value21.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value22 = InputValidator.ValidateNumericControl(Me.TextBox15, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox15.Enabled Then
            Me.TextBox15.Text = ModelData.RailCr.Value22.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value23 = InputValidator.ValidateNumericControl(Me.TextBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox14.Enabled Then
            Me.TextBox14.Text = ModelData.RailCr.Value23.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value24 = InputValidator.ValidateNumericControl(Me.TextBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox13.Enabled Then
            Me.TextBox13.Text = ModelData.RailCr.Value24.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value25 = InputValidator.ValidateNumericControl(Me.TextBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox12.Enabled Then
            Me.TextBox12.Text = ModelData.RailCr.Value25.ToString(StringLookup.GetString(-457088206))
        End If

        ' TextBox11 ends the ten-box run at Value26, since 20 - 11 + 1 = 10.
        ModelData.RailCr.Value26 = InputValidator.ValidateNumericControl(Me.TextBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox11.Enabled Then
            Me.TextBox11.Text = ModelData.RailCr.Value26.ToString(StringLookup.GetString(-457088206))
        End If

        ' TextBox3 opens the last six RailCr values. Of the single-digit TextBoxes, 2, 3, 4, 8, 9
        ' and 10 go into RailCr, while TextBox1, 6 and 7 feed Measure23, Measure24 and
        ' SigmaPerm1Cr further down.
        ModelData.RailCr.Value27 = InputValidator.ValidateNumericControl(Me.TextBox3, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox3.Enabled Then
            Me.TextBox3.Text = ModelData.RailCr.Value27.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value28 = InputValidator.ValidateNumericControl(Me.TextBox4, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox4.Enabled Then
            Me.TextBox4.Text = ModelData.RailCr.Value28.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value29 = InputValidator.ValidateNumericControl(Me.TextBox2, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox2.Enabled Then
            Me.TextBox2.Text = ModelData.RailCr.Value29.ToString(StringLookup.GetString(-457088206))
        End If

        ' TextBox9 fills Value30. Each box number here is exactly one above the DataBox number in
        ' the same RailCwr position: DataBox8 and TextBox9.
        ModelData.RailCr.Value30 = InputValidator.ValidateNumericControl(Me.TextBox9, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox9.Enabled Then
            Me.TextBox9.Text = ModelData.RailCr.Value30.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.RailCr.Value31 = InputValidator.ValidateNumericControl(Me.TextBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox10.Enabled Then
            Me.TextBox10.Text = ModelData.RailCr.Value31.ToString(StringLookup.GetString(-457088206))
        End If

        ' TextBox8 fills Value32 and completes RailCr. All 64 rail values are now stored for this
        ' pass.
        ModelData.RailCr.Value32 = InputValidator.ValidateNumericControl(Me.TextBox8, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox8.Enabled Then
            Me.TextBox8.Text = ModelData.RailCr.Value32.ToString(StringLookup.GetString(-457088206))
        End If

        ' UpdateDerivedFields runs at this point, after CategoryValue, BaseValues,
        ' UpperValues, LowerValues, the GroupValuesA reads, the first Measure01 read and
        ' both load tables. Every field below still holds its previous pass's value while it
        ' runs. Moving this call up or down changes which inputs it sees from the current
        ' pass.
        UpdateDerivedFields()

        ' Count01 is the first field read after UpdateDerivedFields. It is read as a UInteger, so
        ' its box is rewritten with plain digits; a stored 12 shows as 12, with no format key
        ' involved.
        ModelData.Count01 = InputValidator.ValidateUIntControl(Me.GetInputBox24, 0, UInteger.MaxValue, True)
        If Me.GetInputBox24.Enabled Then
            Me.GetInputBox24.Text = ModelData.Count01.ToString()
        End If

        ' dq comes from GetValueBox10. The GetValueBox numbers are scattered across the method: 01
        ' to 08 feed the six distances and GroupValuesA, and 09 to 14 feed vi, dq, io, im, ii and
        ' ih.
        ModelData.dq = InputValidator.ValidateNumericControl(Me.GetValueBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox10.Enabled Then
            Me.GetValueBox10.Text = ModelData.dq.ToString(StringLookup.GetString(-457088206))
        End If

        ' dp is read from GetInputBox34, and Measure04 from GetInputBox37 next.
        ModelData.dp = InputValidator.ValidateNumericControl(Me.GetInputBox34, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox34.Enabled Then
            Me.GetInputBox34.Text = ModelData.dp.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure04 = InputValidator.ValidateNumericControl(Me.GetInputBox37, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox37.Enabled Then
            Me.GetInputBox37.Text = ModelData.Measure04.ToString(StringLookup.GetString(-457088206))
        End If

        ' GetInputBox482 is a different control from GetInputBox48, which feeds fl further down.
        ' Swapping the two would exchange dz and fl.
        ModelData.dz = InputValidator.ValidateNumericControl(Me.GetInputBox482, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox482.Enabled Then
            Me.GetInputBox482.Text = ModelData.dz.ToString(StringLookup.GetString(-457088206))
        End If

        ' dx and dw come from GetInputBox49 and GetInputBox51, and Measure08 from SetInputBox52.
        ' GetInputBox52, a separate control, feeds fj later.
        ModelData.dx = InputValidator.ValidateNumericControl(Me.GetInputBox49, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox49.Enabled Then
            Me.GetInputBox49.Text = ModelData.dx.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.dw = InputValidator.ValidateNumericControl(Me.GetInputBox51, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox51.Enabled Then
            Me.GetInputBox51.Text = ModelData.dw.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure08 = InputValidator.ValidateNumericControl(Me.SetInputBox52, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetInputBox52.Enabled Then
            Me.SetInputBox52.Text = ModelData.Measure08.ToString(StringLookup.GetString(-457088206))
        End If

        ' _stationCount is a UInteger read and is written back without the format key.
        ModelData._stationCount = InputValidator.ValidateUIntControl(Me.GetInputBox55, 0, UInteger.MaxValue, True)
        If Me.GetInputBox55.Enabled Then
            Me.GetInputBox55.Text = ModelData._stationCount.ToString()
        End If

        ' Nt_kor comes from GetInputBox02. This control is distinct from InputBox02, which feeds
        ' iz, and from InputTextBox02, which feeds fi.
        ModelData.Nt_kor = InputValidator.ValidateUIntControl(Me.GetInputBox02, 0, UInteger.MaxValue, True)
        If Me.GetInputBox02.Enabled Then
            Me.GetInputBox02.Text = ModelData.Nt_kor.ToString()
        End If

        ' Second read of Measure01 from the same box. From here on, Measure01 holds this value for
        ' the rest of the method and for every update call at the end.
        ModelData.Measure01 = InputValidator.ValidateNumericControl(Me.SetInputBox04, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetInputBox04.Enabled Then
            Me.SetInputBox04.Text = ModelData.Measure01.ToString(StringLookup.GetString(-457088206))
        End If

        ' Each of the six distance blocks stores the millimetre field first and computes its metre
        ' field immediately afterwards. The metre value therefore always comes from the millimetre
        ' value of this same pass.
        ModelData.Z4Mm = InputValidator.ValidateNumericControl(Me.GetValueBox01, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox01.Enabled Then
            Me.GetValueBox01.Text = ModelData.Z4Mm.ToString(StringLookup.GetString(-457088206))
        End If
        ' Z4 is Z4Mm divided by 1000. For example, 2500 gives 2.5. The division
        ' uses the stored model value, so Z4 is updated even when the box is disabled
        ' and its text is left alone. No control is read for Z4 itself.
        ModelData.Z4 = ModelData.Z4Mm / 1000

        ' Z3Mm comes from GetValueBox02. With Z4Mm from GetValueBox01 and Z2Mm from GetValueBox03,
        ' the boxes 01, 02 and 03 map to Z4, Z3 and Z2, so the Z number falls as the box number
        ' rises.
        ModelData.Z3Mm = InputValidator.ValidateNumericControl(Me.GetValueBox02, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox02.Enabled Then
            Me.GetValueBox02.Text = ModelData.Z3Mm.ToString(StringLookup.GetString(-457088206))
        End If
        ' Z3 is Z3Mm / 1000. For example, 750 gives 0.75.
        ModelData.Z3 = ModelData.Z3Mm / 1000

        ' GetValueBox03 feeds Z2Mm. A stored 300 gives Z2 = 0.3 just below.
        ModelData.Z2Mm = InputValidator.ValidateNumericControl(Me.GetValueBox03, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox03.Enabled Then
            Me.GetValueBox03.Text = ModelData.Z2Mm.ToString(StringLookup.GetString(-457088206))
        End If
        ' Z2 is Z2Mm / 1000, computed straight after its source is stored.
        ModelData.Z2 = ModelData.Z2Mm / 1000

        ModelData.Z1Mm = InputValidator.ValidateNumericControl(Me.SetValueBox04, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetValueBox04.Enabled Then
            Me.SetValueBox04.Text = ModelData.Z1Mm.ToString(StringLookup.GetString(-457088206))
        End If
        ' Z1 is Z1Mm / 1000. Its source box is SetValueBox04, the only
        ' Set-prefixed box among the six distances.
        ModelData.Z1 = ModelData.Z1Mm / 1000

        ' Z5Mm comes from GetValueBox08 and Z6Mm from GetValueBox07. The box
        ' numbers run opposite to the value numbers.
        ModelData.Z5Mm = InputValidator.ValidateNumericControl(Me.GetValueBox08, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox08.Enabled Then
            Me.GetValueBox08.Text = ModelData.Z5Mm.ToString(StringLookup.GetString(-457088206))
        End If
        ' Z5 is Z5Mm / 1000. For example, 1200 gives 1.2.
        ModelData.Z5 = ModelData.Z5Mm / 1000

        ModelData.Z6Mm = InputValidator.ValidateNumericControl(Me.GetValueBox07, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox07.Enabled Then
            Me.GetValueBox07.Text = ModelData.Z6Mm.ToString(StringLookup.GetString(-457088206))
        End If
        ' Z6 is Z6Mm / 1000. A value of 0 is allowed and gives 0.
        ModelData.Z6 = ModelData.Z6Mm / 1000

        ' Count04 is read here because, together with fe, it forms the sum passed when EiValue is
        ' read near the end. Both must be stored before that read.
        ModelData.Count04 = InputValidator.ValidateUIntControl(Me.GetTextBox102, 0, UInteger.MaxValue, True)
        If Me.GetTextBox102.Enabled Then
            Me.GetTextBox102.Text = ModelData.Count04.ToString()
        End If

        ' InputBox022 feeds ez and is a different control from InputBox02, which feeds iz later.
        ModelData.ez = InputValidator.ValidateNumericControl(Me.InputBox022, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox022.Enabled Then
            Me.InputBox022.Text = ModelData.ez.ToString(StringLookup.GetString(-457088206))
        End If

        ' ex comes from GetTextBox112 and ey from InputBox01, so the three e-fields are read in
        ' the order z, x, y.
        ModelData.ex = InputValidator.ValidateNumericControl(Me.GetTextBox112, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox112.Enabled Then
            Me.GetTextBox112.Text = ModelData.ex.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ey = InputValidator.ValidateNumericControl(Me.InputBox01, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox01.Enabled Then
            Me.InputBox01.Text = ModelData.ey.ToString(StringLookup.GetString(-457088206))
        End If

        ' es is read as a UInteger. It is later added to fa to form the argument passed for
        ' EgValue. For example, es = 4 and fa = 6 give 10.
        ModelData.es = InputValidator.ValidateUIntControl(Me.InputBox04, 0, UInteger.MaxValue, True)
        If Me.InputBox04.Enabled Then
            Me.InputBox04.Text = ModelData.es.ToString()
        End If

        ' ev, et and eu come from InputBox07, 05 and 06, so the box numbers are not in read order.
        ModelData.ev = InputValidator.ValidateNumericControl(Me.InputBox07, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox07.Enabled Then
            Me.InputBox07.Text = ModelData.ev.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.et = InputValidator.ValidateNumericControl(Me.InputBox05, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox05.Enabled Then
            Me.InputBox05.Text = ModelData.et.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.eu = InputValidator.ValidateNumericControl(Me.InputBox06, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox06.Enabled Then
            Me.InputBox06.Text = ModelData.eu.ToString(StringLookup.GetString(-457088206))
        End If

        ' vi comes from GetValueBox09. Frbl (GetTextBox47) and qs (the
        ' promjer_bubnja_troslojne_trake_TextBox control) follow, with no dependency between them.
        ModelData.vi = InputValidator.ValidateNumericControl(Me.GetValueBox09, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox09.Enabled Then
            Me.GetValueBox09.Text = ModelData.vi.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Frbl = InputValidator.ValidateNumericControl(Me.GetTextBox47, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox47.Enabled Then
            Me.GetTextBox47.Text = ModelData.Frbl.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.qs = InputValidator.ValidateNumericControl(Me.promjer_bubnja_troslojne_trake_TextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.promjer_bubnja_troslojne_trake_TextBox.Enabled Then
            Me.promjer_bubnja_troslojne_trake_TextBox.Text = ModelData.qs.ToString(StringLookup.GetString(-457088206))
        End If

        ' dr comes from GetTextBox55.
        ModelData.dr = InputValidator.ValidateNumericControl(Me.GetTextBox55, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox55.Enabled Then
            Me.GetTextBox55.Text = ModelData.dr.ToString(StringLookup.GetString(-457088206))
        End If

        ' Count06 (SetInputBox3) and ga (GetDataTextBox17) are UInteger reads. They are written
        ' back as plain digits.
        ModelData.Count06 = InputValidator.ValidateUIntControl(Me.SetInputBox3, 0, UInteger.MaxValue, True)
        If Me.SetInputBox3.Enabled Then
            Me.SetInputBox3.Text = ModelData.Count06.ToString()
        End If

        ModelData.ga = InputValidator.ValidateUIntControl(Me.GetDataTextBox17, 0, UInteger.MaxValue, True)
        If Me.GetDataTextBox17.Enabled Then
            Me.GetDataTextBox17.Text = ModelData.ga.ToString()
        End If

        ' _fp and Measure20 come from GetDataTextBox15 and SetDataTextBox16. Along with
        ' GetDataTextBox17 above, these are the numbers just past the RailCwr range of 01 to 14.
        ModelData._fp = InputValidator.ValidateNumericControl(Me.GetDataTextBox15, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetDataTextBox15.Enabled Then
            Me.GetDataTextBox15.Text = ModelData._fp.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure20 = InputValidator.ValidateNumericControl(Me.SetDataTextBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetDataTextBox16.Enabled Then
            Me.SetDataTextBox16.Text = ModelData.Measure20.ToString(StringLookup.GetString(-457088206))
        End If

        ' FieldTen and FieldEleven feed Measure21 and Measure22. FieldOne to FieldNine feed the
        ' _lCr and _lCwr groups below.
        ModelData.Measure21 = InputValidator.ValidateNumericControl(Me.FieldTen, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FieldTen.Enabled Then
            Me.FieldTen.Text = ModelData.Measure21.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure22 = InputValidator.ValidateNumericControl(Me.FieldEleven, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FieldEleven.Enabled Then
            Me.FieldEleven.Text = ModelData.Measure22.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure23, Measure24 and SigmaPerm1Cr come from TextBox1, 6 and 7, the single-digit
        ' TextBoxes outside RailCr.
        ModelData.Measure23 = InputValidator.ValidateNumericControl(Me.TextBox1, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox1.Enabled Then
            Me.TextBox1.Text = ModelData.Measure23.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure24 = InputValidator.ValidateNumericControl(Me.TextBox6, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox6.Enabled Then
            Me.TextBox6.Text = ModelData.Measure24.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.SigmaPerm1Cr = InputValidator.ValidateNumericControl(Me.TextBox7, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TextBox7.Enabled Then
            Me.TextBox7.Text = ModelData.SigmaPerm1Cr.ToString(StringLookup.GetString(-457088206))
        End If

        ' RatedLoad and RatedSpeed are the only fields here that pass a model value instead of
        ' Double.MinValue as the last argument. This one passes ModelData._lCrMax.
        ' Nothing in this method assigns _lCrMax, so it must already be set when the
        ' method runs.
        ModelData._lCr = InputValidator.ValidateNumericControl(Me.FieldFour, 0, Double.MaxValue, True, ModelData._lCrMax)
        If Me.FieldFour.Enabled Then
            Me.FieldFour.Text = ModelData._lCr.ToString(StringLookup.GetString(-457088206))
        End If

        ' After _lCr (FieldFour), the Cr group reads uk (FieldOne) and then two UInteger values,
        ' _nCr (FieldTwo) and _lCrt (FieldThree).
        ModelData.uk = InputValidator.ValidateNumericControl(Me.FieldOne, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FieldOne.Enabled Then
            Me.FieldOne.Text = ModelData.uk.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData._nCr = InputValidator.ValidateUIntControl(Me.FieldTwo, 0, UInteger.MaxValue, True)
        If Me.FieldTwo.Enabled Then
            Me.FieldTwo.Text = ModelData._nCr.ToString()
        End If

        ' _lCrt is a UInteger read, even though _lCr just above is a Double. The two are rendered
        ' differently: _lCrt as plain digits, _lCr through the format key.
        ModelData._lCrt = InputValidator.ValidateUIntControl(Me.FieldThree, 0, UInteger.MaxValue, True)
        If Me.FieldThree.Enabled Then
            Me.FieldThree.Text = ModelData._lCrt.ToString()
        End If

        ' Count10 comes from SetTextBox17 and is written back as plain digits.
        ModelData.Count10 = InputValidator.ValidateUIntControl(Me.SetTextBox17, 0, UInteger.MaxValue, True)
        If Me.SetTextBox17.Enabled Then
            Me.SetTextBox17.Text = ModelData.Count10.ToString()
        End If

        ' Measure27, 28 and 29 take GetEditBox16, 17 and 18 in ascending order. These are the
        ' EditBox numbers just above RailCr's range of 1 to 15.
        ModelData.Measure27 = InputValidator.ValidateNumericControl(Me.GetEditBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox16.Enabled Then
            Me.GetEditBox16.Text = ModelData.Measure27.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure28 = InputValidator.ValidateNumericControl(Me.GetEditBox17, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox17.Enabled Then
            Me.GetEditBox17.Text = ModelData.Measure28.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure29 = InputValidator.ValidateNumericControl(Me.GetEditBox18, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetEditBox18.Enabled Then
            Me.GetEditBox18.Text = ModelData.Measure29.ToString(StringLookup.GetString(-457088206))
        End If

        ' MvValue and SigmaPerm1Cwr come from DataBox5 and DataBox6, the two single-digit
        ' DataBoxes not used by RailCwr.
        ModelData.MvValue = InputValidator.ValidateNumericControl(Me.DataBox5, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox5.Enabled Then
            Me.DataBox5.Text = ModelData.MvValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.SigmaPerm1Cwr = InputValidator.ValidateNumericControl(Me.DataBox6, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataBox6.Enabled Then
            Me.DataBox6.Text = ModelData.SigmaPerm1Cwr.ToString(StringLookup.GetString(-457088206))
        End If

        ' Like RatedLoad, this passes ModelData._lCwrMax as the last argument instead of
        ' Double.MinValue. _lCwrMax is not assigned in this method and must already hold
        ' its value.
        ModelData._lCwr = InputValidator.ValidateNumericControl(Me.FieldFive, 0, Double.MaxValue, True, ModelData._lCwrMax)
        If Me.FieldFive.Enabled Then
            Me.FieldFive.Text = ModelData._lCwr.ToString(StringLookup.GetString(-457088206))
        End If

        ' The Cwr group reads ul (FieldSix) and GgValue (FieldSeven) before its two UInteger
        ' values. GgValue has no counterpart in the Cr group, which has one Double fewer.
        ModelData.ul = InputValidator.ValidateNumericControl(Me.FieldSix, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FieldSix.Enabled Then
            Me.FieldSix.Text = ModelData.ul.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.GgValue = InputValidator.ValidateNumericControl(Me.FieldSeven, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FieldSeven.Enabled Then
            Me.FieldSeven.Text = ModelData.GgValue.ToString(StringLookup.GetString(-457088206))
        End If

        ' _nCwr (FieldEight) and _lCwrt (FieldNine) are UInteger reads, matching _nCr and _lCrt in
        ' the Cr group.
        ModelData._nCwr = InputValidator.ValidateUIntControl(Me.FieldEight, 0, UInteger.MaxValue, True)
        If Me.FieldEight.Enabled Then
            Me.FieldEight.Text = ModelData._nCwr.ToString()
        End If

        ModelData._lCwrt = InputValidator.ValidateUIntControl(Me.FieldNine, 0, UInteger.MaxValue, True)
        If Me.FieldNine.Enabled Then
            Me.FieldNine.Text = ModelData._lCwrt.ToString()
        End If

        ' fd, fb and fc come from InputTextBox03, 04 and 05.
        ModelData.fd = InputValidator.ValidateNumericControl(Me.InputTextBox03, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox03.Enabled Then
            Me.InputTextBox03.Text = ModelData.fd.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.fb = InputValidator.ValidateNumericControl(Me.InputTextBox04, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox04.Enabled Then
            Me.InputTextBox04.Text = ModelData.fb.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.fc = InputValidator.ValidateNumericControl(Me.InputTextBox05, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox05.Enabled Then
            Me.InputTextBox05.Text = ModelData.fc.ToString(StringLookup.GetString(-457088206))
        End If

        ' fa is a UInteger read from InputTextBox06. Together with es, it forms the argument
        ' passed for EgValue below, so it must be stored before that read.
        ModelData.fa = InputValidator.ValidateUIntControl(Me.InputTextBox06, 0, UInteger.MaxValue, True)
        If Me.InputTextBox06.Enabled Then
            Me.InputTextBox06.Text = ModelData.fa.ToString()
        End If

        ModelData.Measure37 = InputValidator.ValidateNumericControl(Me.GetTextBox72, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox72.Enabled Then
            Me.GetTextBox72.Text = ModelData.Measure37.ToString(StringLookup.GetString(-457088206))
        End If

        ' C_cL comes from GetTextBox12. GetTextBox122, a separate control, feeds jq further down.
        ModelData.C_cL = InputValidator.ValidateNumericControl(Me.GetTextBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox12.Enabled Then
            Me.GetTextBox12.Text = ModelData.C_cL.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure39 comes from InputBox202, and ho, hn and hm come from InputBox212, 22 and 23 in
        ' that order.
        ModelData.Measure39 = InputValidator.ValidateNumericControl(Me.InputBox202, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox202.Enabled Then
            Me.InputBox202.Text = ModelData.Measure39.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ho = InputValidator.ValidateNumericControl(Me.InputBox212, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox212.Enabled Then
            Me.InputBox212.Text = ModelData.ho.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.hn = InputValidator.ValidateNumericControl(Me.InputBox22, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox22.Enabled Then
            Me.InputBox22.Text = ModelData.hn.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.hm = InputValidator.ValidateNumericControl(Me.InputBox23, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox23.Enabled Then
            Me.InputBox23.Text = ModelData.hm.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure43 and Measure44 come from InputBox182 and InputBox19. InputBox18 is a separate
        ' control that feeds kw(0) later.
        ModelData.Measure43 = InputValidator.ValidateNumericControl(Me.InputBox182, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox182.Enabled Then
            Me.InputBox182.Text = ModelData.Measure43.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure44 = InputValidator.ValidateNumericControl(Me.InputBox19, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox19.Enabled Then
            Me.InputBox19.Text = ModelData.Measure44.ToString(StringLookup.GetString(-457088206))
        End If

        ' HeValue, hd, HbValue and HaValue take EleventhTextBox, FirstTextBox, SecondTextBox and
        ' ThirdTextBox.
        ModelData.HeValue = InputValidator.ValidateNumericControl(Me.EleventhTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.EleventhTextBox.Enabled Then
            Me.EleventhTextBox.Text = ModelData.HeValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.hd = InputValidator.ValidateNumericControl(Me.FirstTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FirstTextBox.Enabled Then
            Me.FirstTextBox.Text = ModelData.hd.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.HbValue = InputValidator.ValidateNumericControl(Me.SecondTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SecondTextBox.Enabled Then
            Me.SecondTextBox.Text = ModelData.HbValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.HaValue = InputValidator.ValidateNumericControl(Me.ThirdTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.ThirdTextBox.Enabled Then
            Me.ThirdTextBox.Text = ModelData.HaValue.ToString(StringLookup.GetString(-457088206))
        End If

        ' hy, hv, hx and hw take InputTextBox12 to 15. hv is the only UInteger among them.
        ' InputTextBox16 was already read at the start, for GroupValuesA(2).
        ModelData.hy = InputValidator.ValidateNumericControl(Me.InputTextBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox12.Enabled Then
            Me.InputTextBox12.Text = ModelData.hy.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.hv = InputValidator.ValidateUIntControl(Me.InputTextBox13, 0, UInteger.MaxValue, True)
        If Me.InputTextBox13.Enabled Then
            Me.InputTextBox13.Text = ModelData.hv.ToString()
        End If

        ModelData.hx = InputValidator.ValidateNumericControl(Me.InputTextBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox14.Enabled Then
            Me.InputTextBox14.Text = ModelData.hx.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.hw = InputValidator.ValidateNumericControl(Me.InputTextBox15, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox15.Enabled Then
            Me.InputTextBox15.Text = ModelData.hw.ToString(StringLookup.GetString(-457088206))
        End If

        ' P comes from FourthTextBox. HrValue and HsValue follow from EighthTextBox and
        ' TenthTextBox, which completes the ordinal boxes from First to Eleventh.
        ModelData.P = InputValidator.ValidateNumericControl(Me.FourthTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.FourthTextBox.Enabled Then
            Me.FourthTextBox.Text = ModelData.P.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.HrValue = InputValidator.ValidateNumericControl(Me.EighthTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.EighthTextBox.Enabled Then
            Me.EighthTextBox.Text = ModelData.HrValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.HsValue = InputValidator.ValidateNumericControl(Me.TenthTextBox, 0, Double.MaxValue, True, Double.MinValue)
        If Me.TenthTextBox.Enabled Then
            Me.TenthTextBox.Text = ModelData.HsValue.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure55 comes from InputTextBox11. InputTextBox02 to 15 are all read in this method,
        ' in groups spread across it.
        ModelData.Measure55 = InputValidator.ValidateNumericControl(Me.InputTextBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox11.Enabled Then
            Me.InputTextBox11.Text = ModelData.Measure55.ToString(StringLookup.GetString(-457088206))
        End If

        ' fl, fj and fk come from GetInputBox48, 52 and 54, and fi comes from InputTextBox02 as a
        ' UInteger.
        ModelData.fl = InputValidator.ValidateNumericControl(Me.GetInputBox48, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox48.Enabled Then
            Me.GetInputBox48.Text = ModelData.fl.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.fj = InputValidator.ValidateNumericControl(Me.GetInputBox52, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox52.Enabled Then
            Me.GetInputBox52.Text = ModelData.fj.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.fk = InputValidator.ValidateNumericControl(Me.GetInputBox54, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox54.Enabled Then
            Me.GetInputBox54.Text = ModelData.fk.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.fi = InputValidator.ValidateUIntControl(Me.InputTextBox02, 0, UInteger.MaxValue, True)
        If Me.InputTextBox02.Enabled Then
            Me.InputTextBox02.Text = ModelData.fi.ToString()
        End If

        ' LzValue comes from GetInputBox21. InputBox21 is a different control and feeds la later.
        ModelData.LzValue = InputValidator.ValidateNumericControl(Me.GetInputBox21, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox21.Enabled Then
            Me.GetInputBox21.Text = ModelData.LzValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure60 = InputValidator.ValidateNumericControl(Me.AuxTextBox09, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox09.Enabled Then
            Me.AuxTextBox09.Text = ModelData.Measure60.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure61 = InputValidator.ValidateNumericControl(Me.AuxTextBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox10.Enabled Then
            Me.AuxTextBox10.Text = ModelData.Measure61.ToString(StringLookup.GetString(-457088206))
        End If

        ' fe is a UInteger read. Together with Count04, it forms the argument passed for EiValue
        ' at the end. For example, Count04 = 3 and fe = 2 give 5.
        ModelData.fe = InputValidator.ValidateUIntControl(Me.InputTextBox07, 0, UInteger.MaxValue, True)
        If Me.InputTextBox07.Enabled Then
            Me.InputTextBox07.Text = ModelData.fe.ToString()
        End If

        ' fh, ff and fg come from InputTextBox08, 09 and 10.
        ModelData.fh = InputValidator.ValidateNumericControl(Me.InputTextBox08, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox08.Enabled Then
            Me.InputTextBox08.Text = ModelData.fh.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ff = InputValidator.ValidateNumericControl(Me.InputTextBox09, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox09.Enabled Then
            Me.InputTextBox09.Text = ModelData.ff.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.fg = InputValidator.ValidateNumericControl(Me.InputTextBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputTextBox10.Enabled Then
            Me.InputTextBox10.Text = ModelData.fg.ToString(StringLookup.GetString(-457088206))
        End If

        ' lt, Measure66, ls, LuValue and LrValue come from GetInputBox28, SetInputBox31,
        ' GetInputBox33, 38 and 43.
        ModelData.lt = InputValidator.ValidateNumericControl(Me.GetInputBox28, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox28.Enabled Then
            Me.GetInputBox28.Text = ModelData.lt.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure66 = InputValidator.ValidateNumericControl(Me.SetInputBox31, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetInputBox31.Enabled Then
            Me.SetInputBox31.Text = ModelData.Measure66.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ls = InputValidator.ValidateNumericControl(Me.GetInputBox33, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox33.Enabled Then
            Me.GetInputBox33.Text = ModelData.ls.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.LuValue = InputValidator.ValidateNumericControl(Me.GetInputBox38, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox38.Enabled Then
            Me.GetInputBox38.Text = ModelData.LuValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.LrValue = InputValidator.ValidateNumericControl(Me.GetInputBox43, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox43.Enabled Then
            Me.GetInputBox43.Text = ModelData.LrValue.ToString(StringLookup.GetString(-457088206))
        End If

        ' io comes from GetValueBox11 and Measure71 from SetTextBox40.
        ModelData.io = InputValidator.ValidateNumericControl(Me.GetValueBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox11.Enabled Then
            Me.GetValueBox11.Text = ModelData.io.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure71 = InputValidator.ValidateNumericControl(Me.SetTextBox40, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetTextBox40.Enabled Then
            Me.SetTextBox40.Text = ModelData.Measure71.ToString(StringLookup.GetString(-457088206))
        End If

        ' ir comes from GetInputBox15. This is not the InputBox15 that feeds kv(2).
        ModelData.ir = InputValidator.ValidateNumericControl(Me.GetInputBox15, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox15.Enabled Then
            Me.GetInputBox15.Text = ModelData.ir.ToString(StringLookup.GetString(-457088206))
        End If
        ' iq is taken from vp using the ir stored just above, so it reflects this pass's ir.
        ' Moving this line above the ir read would make vp receive the previous value.
        ModelData.iq = ModelData.vp(ModelData.ir)

        ' Beta and Gamma come from two combo boxes through their own validator methods. Their
        ' controls are neither checked for Enabled nor rewritten.
        ModelData.Beta = InputValidator.ValidateComboValue(Me.GetComboBox03)
        ModelData.Gamma = InputValidator.ValidateSecondComboValue(Me.GetComboBox02)

        ' ip comes from GetTextBox21, and IaValue from GetInputBox14.
        ModelData.ip = InputValidator.ValidateNumericControl(Me.GetTextBox21, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox21.Enabled Then
            Me.GetTextBox21.Text = ModelData.ip.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.IaValue = InputValidator.ValidateNumericControl(Me.GetInputBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox14.Enabled Then
            Me.GetInputBox14.Text = ModelData.IaValue.ToString(StringLookup.GetString(-457088206))
        End If

        ' vo and vn are UInteger reads from GetTextBox25 and tbNp. Both are written back as plain
        ' digits.
        ModelData.vo = InputValidator.ValidateUIntControl(Me.GetTextBox25, 0, UInteger.MaxValue, True)
        If Me.GetTextBox25.Enabled Then
            Me.GetTextBox25.Text = ModelData.vo.ToString()
        End If

        ModelData.vn = InputValidator.ValidateUIntControl(Me.tbNp, 0, UInteger.MaxValue, True)
        If Me.tbNp.Enabled Then
            Me.tbNp.Text = ModelData.vn.ToString()
        End If

        ' ii and ih take GetValueBox13 and 14, ik and ij take GetTextBox31 and 34, and im takes
        ' GetValueBox12, so the value boxes are not read in number order.
        ModelData.ii = InputValidator.ValidateNumericControl(Me.GetValueBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox13.Enabled Then
            Me.GetValueBox13.Text = ModelData.ii.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ih = InputValidator.ValidateNumericControl(Me.GetValueBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox14.Enabled Then
            Me.GetValueBox14.Text = ModelData.ih.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ik = InputValidator.ValidateNumericControl(Me.GetTextBox31, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox31.Enabled Then
            Me.GetTextBox31.Text = ModelData.ik.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ij = InputValidator.ValidateNumericControl(Me.GetTextBox34, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox34.Enabled Then
            Me.GetTextBox34.Text = ModelData.ij.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.im = InputValidator.ValidateNumericControl(Me.GetValueBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetValueBox12.Enabled Then
            Me.GetValueBox12.Text = ModelData.im.ToString(StringLookup.GetString(-457088206))
        End If

        ' IbValue, IcValue and IdValue come from GetInputBox12, GetTextBox4 and GetTextBox5,
        ' completing the Ia to Id set started with IaValue.
        ModelData.IbValue = InputValidator.ValidateNumericControl(Me.GetInputBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetInputBox12.Enabled Then
            Me.GetInputBox12.Text = ModelData.IbValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.IcValue = InputValidator.ValidateNumericControl(Me.GetTextBox4, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox4.Enabled Then
            Me.GetTextBox4.Text = ModelData.IcValue.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.IdValue = InputValidator.ValidateNumericControl(Me.GetTextBox5, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox5.Enabled Then
            Me.GetTextBox5.Text = ModelData.IdValue.ToString(StringLookup.GetString(-457088206))
        End If

        ' jm, jl and jk take GetTextBox1, 2 and 3. The letters fall as the box numbers rise.
        ModelData.jm = InputValidator.ValidateNumericControl(Me.GetTextBox1, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox1.Enabled Then
            Me.GetTextBox1.Text = ModelData.jm.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jl = InputValidator.ValidateNumericControl(Me.GetTextBox2, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox2.Enabled Then
            Me.GetTextBox2.Text = ModelData.jl.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jk = InputValidator.ValidateNumericControl(Me.GetTextBox3, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox3.Enabled Then
            Me.GetTextBox3.Text = ModelData.jk.ToString(StringLookup.GetString(-457088206))
        End If

        ' jf comes from DataTextBox6. DataTextBox1 to 5 and 7 feed kr, kq, kp, Measure108,
        ' Measure109 and iy later.
        ModelData.jf = InputValidator.ValidateNumericControl(Me.DataTextBox6, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox6.Enabled Then
            Me.DataTextBox6.Text = ModelData.jf.ToString(StringLookup.GetString(-457088206))
        End If

        ' kj comes from GetTextBox42 and jr from GetTextBox6.
        ModelData.kj = InputValidator.ValidateNumericControl(Me.GetTextBox42, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox42.Enabled Then
            Me.GetTextBox42.Text = ModelData.kj.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jr = InputValidator.ValidateNumericControl(Me.GetTextBox6, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox6.Enabled Then
            Me.GetTextBox6.Text = ModelData.jr.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure88 and Measure89 come from SetTextBox5 and SetTextBox72.
        ModelData.Measure88 = InputValidator.ValidateNumericControl(Me.SetTextBox5, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetTextBox5.Enabled Then
            Me.SetTextBox5.Text = ModelData.Measure88.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure89 = InputValidator.ValidateNumericControl(Me.SetTextBox72, 0, Double.MaxValue, True, Double.MinValue)
        If Me.SetTextBox72.Enabled Then
            Me.SetTextBox72.Text = ModelData.Measure89.ToString(StringLookup.GetString(-457088206))
        End If

        ' kh, jq, jp and jo take GetTextBox8, 122, 13 and 14.
        ModelData.kh = InputValidator.ValidateNumericControl(Me.GetTextBox8, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox8.Enabled Then
            Me.GetTextBox8.Text = ModelData.kh.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jq = InputValidator.ValidateNumericControl(Me.GetTextBox122, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox122.Enabled Then
            Me.GetTextBox122.Text = ModelData.jq.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jp = InputValidator.ValidateNumericControl(Me.GetTextBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox13.Enabled Then
            Me.GetTextBox13.Text = ModelData.jp.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jo = InputValidator.ValidateNumericControl(Me.GetTextBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox14.Enabled Then
            Me.GetTextBox14.Text = ModelData.jo.ToString(StringLookup.GetString(-457088206))
        End If

        ' ka, jz, jn, jy and ja take GetTextBox9, 10, 15, 11 and 16. That is the read order, not
        ' the numeric order.
        ModelData.ka = InputValidator.ValidateNumericControl(Me.GetTextBox9, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox9.Enabled Then
            Me.GetTextBox9.Text = ModelData.ka.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jz = InputValidator.ValidateNumericControl(Me.GetTextBox10, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox10.Enabled Then
            Me.GetTextBox10.Text = ModelData.jz.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jn = InputValidator.ValidateNumericControl(Me.GetTextBox15, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox15.Enabled Then
            Me.GetTextBox15.Text = ModelData.jn.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.jy = InputValidator.ValidateNumericControl(Me.GetTextBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox11.Enabled Then
            Me.GetTextBox11.Text = ModelData.jy.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ja = InputValidator.ValidateNumericControl(Me.GetTextBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.GetTextBox16.Enabled Then
            Me.GetTextBox16.Text = ModelData.ja.ToString(StringLookup.GetString(-457088206))
        End If

        ' jb comes from InputBox012, iz from InputBox02, and ji from tbDph.
        ModelData.jb = InputValidator.ValidateNumericControl(Me.InputBox012, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox012.Enabled Then
            Me.InputBox012.Text = ModelData.jb.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.iz = InputValidator.ValidateNumericControl(Me.InputBox02, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox02.Enabled Then
            Me.InputBox02.Text = ModelData.iz.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ji = InputValidator.ValidateNumericControl(Me.tbDph, 0, Double.MaxValue, True, Double.MinValue)
        If Me.tbDph.Enabled Then
            Me.tbDph.Text = ModelData.ji.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure102 comes from AuxTextBox11.
        ModelData.Measure102 = InputValidator.ValidateNumericControl(Me.AuxTextBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox11.Enabled Then
            Me.AuxTextBox11.Text = ModelData.Measure102.ToString(StringLookup.GetString(-457088206))
        End If

        ' ks, kt and ku are each filled from index 2 down to 0, so each needs at least three
        ' elements. For ks, the boxes are AuxTextBox12, InputBox062 and AuxTextBox13.
        ModelData.ks(2) = InputValidator.ValidateNumericControl(Me.AuxTextBox12, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox12.Enabled Then
            Me.AuxTextBox12.Text = ModelData.ks(2).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ks(1) = InputValidator.ValidateNumericControl(Me.InputBox062, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox062.Enabled Then
            Me.InputBox062.Text = ModelData.ks(1).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ks(0) = InputValidator.ValidateNumericControl(Me.AuxTextBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox13.Enabled Then
            Me.AuxTextBox13.Text = ModelData.ks(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' kt takes InputBox082, 092 and 102 for indices 2, 1 and 0, so here the box number rises
        ' as the index falls.
        ModelData.kt(2) = InputValidator.ValidateNumericControl(Me.InputBox082, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox082.Enabled Then
            Me.InputBox082.Text = ModelData.kt(2).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kt(1) = InputValidator.ValidateNumericControl(Me.InputBox092, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox092.Enabled Then
            Me.InputBox092.Text = ModelData.kt(1).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kt(0) = InputValidator.ValidateNumericControl(Me.InputBox102, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox102.Enabled Then
            Me.InputBox102.Text = ModelData.kt(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' ku takes InputBox11, 122 and 13 for indices 2, 1 and 0.
        ModelData.ku(2) = InputValidator.ValidateNumericControl(Me.InputBox11, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox11.Enabled Then
            Me.InputBox11.Text = ModelData.ku(2).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ku(1) = InputValidator.ValidateNumericControl(Me.InputBox122, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox122.Enabled Then
            Me.InputBox122.Text = ModelData.ku(1).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.ku(0) = InputValidator.ValidateNumericControl(Me.InputBox13, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox13.Enabled Then
            Me.InputBox13.Text = ModelData.ku(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' The reads of GroupValuesE interleave with the reads of kv, the ram lengths. The
        ' order is E(2), kv(2), E(1), kv(1), E(0), kv(0).
        ModelData.kw(2) = InputValidator.ValidateNumericControl(Me.InputBox142, 0, Double.MaxValue, True, Double.MinValue)
        ' The kw(2) text is refreshed from kw(2) and the kv(2) text from kv(2). The two arrays
        ' alternate in this block, so each refresh must name the same array as its assignment.
        If Me.InputBox142.Enabled Then
            Me.InputBox142.Text = ModelData.kw(2).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kv(2) = InputValidator.ValidateNumericControl(Me.InputBox15, 0, Double.MaxValue, True, Double.MinValue)
        ' kv(2) comes from InputBox15. Like kw, kv needs at least three elements.
        If Me.InputBox15.Enabled Then
            Me.InputBox15.Text = ModelData.kv(2).ToString(StringLookup.GetString(-457088206))
        End If

        ' GroupValuesE(1) comes from InputBox16. This is a different control from
        ' InputTextBox16, which supplied GroupValuesA(2).
        ModelData.kw(1) = InputValidator.ValidateNumericControl(Me.InputBox16, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox16.Enabled Then
            Me.InputBox16.Text = ModelData.kw(1).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kv(1) = InputValidator.ValidateNumericControl(Me.InputBox17, 0, Double.MaxValue, True, Double.MinValue)
        ' kv(1) comes from InputBox17, and kv(0) comes below from AuxTextBox14.
        If Me.InputBox17.Enabled Then
            Me.InputBox17.Text = ModelData.kv(1).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kw(0) = InputValidator.ValidateNumericControl(Me.InputBox18, 0, Double.MaxValue, True, Double.MinValue)
        ' kw(0) comes from InputBox18, a different control from InputBox182, which fed Measure43.
        If Me.InputBox18.Enabled Then
            Me.InputBox18.Text = ModelData.kw(0).ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kv(0) = InputValidator.ValidateNumericControl(Me.AuxTextBox14, 0, Double.MaxValue, True, Double.MinValue)
        If Me.AuxTextBox14.Enabled Then
            Me.AuxTextBox14.Text = ModelData.kv(0).ToString(StringLookup.GetString(-457088206))
        End If

        ' kz and la come from InputBox20 and InputBox21.
        ModelData.kz = InputValidator.ValidateNumericControl(Me.InputBox20, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox20.Enabled Then
            Me.InputBox20.Text = ModelData.kz.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.la = InputValidator.ValidateNumericControl(Me.InputBox21, 0, Double.MaxValue, True, Double.MinValue)
        If Me.InputBox21.Enabled Then
            Me.InputBox21.Text = ModelData.la.ToString(StringLookup.GetString(-457088206))
        End If

        ' kr, kq and kp take DataTextBox1, 2 and 3.
        ModelData.kr = InputValidator.ValidateNumericControl(Me.DataTextBox1, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox1.Enabled Then
            Me.DataTextBox1.Text = ModelData.kr.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kq = InputValidator.ValidateNumericControl(Me.DataTextBox2, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox2.Enabled Then
            Me.DataTextBox2.Text = ModelData.kq.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.kp = InputValidator.ValidateNumericControl(Me.DataTextBox3, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox3.Enabled Then
            Me.DataTextBox3.Text = ModelData.kp.ToString(StringLookup.GetString(-457088206))
        End If

        ' Measure108 and Measure109 come from DataTextBox4 and 5, and iy from DataTextBox7.
        ModelData.Measure108 = InputValidator.ValidateNumericControl(Me.DataTextBox4, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox4.Enabled Then
            Me.DataTextBox4.Text = ModelData.Measure108.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.Measure109 = InputValidator.ValidateNumericControl(Me.DataTextBox5, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox5.Enabled Then
            Me.DataTextBox5.Text = ModelData.Measure109.ToString(StringLookup.GetString(-457088206))
        End If

        ModelData.iy = InputValidator.ValidateNumericControl(Me.DataTextBox7, 0, Double.MaxValue, True, Double.MinValue)
        If Me.DataTextBox7.Enabled Then
            Me.DataTextBox7.Text = ModelData.iy.ToString(StringLookup.GetString(-457088206))
        End If

        ' EgValue is the one UInteger read whose third argument is not UInteger.MaxValue. It
        ' passes es + fa, both read earlier in this pass. For example, es = 4 and fa = 6 give 10.
        ' Moving this read above either source would pass a value built from the previous call.
        ModelData.EgValue = InputValidator.ValidateUIntControl(Me.GetTextBox82, 0, ModelData.es + ModelData.fa, True)
        If Me.GetTextBox82.Enabled Then
            Me.GetTextBox82.Text = ModelData.EgValue.ToString()
        End If

        ' EiValue passes Count04 + fe in the same position, both read earlier in this pass. For
        ' example, Count04 = 3 and fe = 2 give 5.
        ModelData.EiValue = InputValidator.ValidateUIntControl(Me.GetTextBox62, 0, ModelData.Count04 + ModelData.fe, True)
        If Me.GetTextBox62.Enabled Then
            Me.GetTextBox62.Text = ModelData.EiValue.ToString()
        End If

        ' The update calls start only after every read, so each one sees the full set of this
        ' pass's values. They run in this fixed order, and anything an earlier call writes into
        ' ModelData is visible to the later calls. If one of them throws, the calls after it do
        ' not run, but all reads above stay stored.
        UpdateIxValue()
        RecalculateTotals()
        ApplyReportSlot0()
        ApplyReportSlot1()
        ApplyReportSlot2()
        ApplyInputModeState()
        ' postaviUzniceSkretanje_c runs before postaviUzniceSkretanje_cw. The same c-then-cw order
        ' appears again with the two postaviOvjesneUznice calls further down.
        postaviUzniceSkretanje_c()
        postaviUzniceSkretanje_cw()
        postaviKlipove()
        UpdateSelectorIndex()
        ' UpdateLCrRange and UpdateLCwrRange run after FieldFour and FieldFive were already read
        ' with _lCrMax and _lCwrMax. Anything these calls change in those two fields reaches the
        ' FieldFour and FieldFive reads only on a later call of this method.
        UpdateLCrRange()
        UpdateLCwrRange()
        postaviZahvatniUredajProtuutega()
        ApplyDrivePanelState()
        postaviOvjesneUzniceKabine()
        postaviOvjesneUzniceProtuuteg()
        postaviReduktor()
        ToggleSectionControls()
        postaviC_c()
        ' postaviTabPages runs last, with False as its argument, after every other update in the
        ' chain has finished.
        postaviTabPages(False)

    End Sub

End Class
