' Handles edits to the numeric input boxes for two separate rail data sets, ModelData.RailCr and
' ModelData.RailCwr, with one handler per box. Each handler casts the sender to a Control and
' passes it to InputValidator.ValidateNumericControl. Every call uses the same arguments: 0,
' Double.MaxValue, True, Double.MinValue. The returned Double goes into one numbered field of the
' data set, and that field is written back into a fixed text box using the single shared format
' string from StringLookup.aeo. Last comes the matching recompute: dep_vodilica_cr for RailCr
' handlers and dep_vodilica_cwr for RailCwr handlers. Handlers with the same suffix, such as
' ApplyFyAgf and ApplyGhAgf, both write Value02 but on different data sets, so they do not
' overwrite each other.
Partial Public Class podaciDizalo_Form
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Every handler below follows the same pattern. CType throws InvalidCastException if the sender
  ''' is not a Control, and that happens before the model is touched. The steps run in a fixed
  ''' order: store the field, refresh the box from the model, then recompute. That way
  ''' dep_vodilica_cr reads the new Value01 and not the previous one.
  ''' </summary>
  Private Sub ApplyFyAge(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      ' The returned Double is stored as it comes back. The handler adds no check of its own, so
      ' any range or fallback behaviour comes only from the arguments passed here.
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value01 = b
      ' The text is re-read from ModelData.RailCr instead of being built from b, so the box shows
      ' the field as the model holds it after the assignment.
      GetEditBox15().Text = ModelData.RailCr.Value01.ToString(StringLookup.aeo(-457088206))
      ' The recompute comes after the display update, so any boxes it fills come after this one,
      ' and the value it reads is the one just stored.
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Follows the same steps for Value02, but the result goes to the box returned by GetDeltOsBox
  ''' and not to a numbered edit box.
  ''' </summary>
  Private Sub ApplyFyAgf(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value02 = b
      GetDeltOsBox().Text = ModelData.RailCr.Value02.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' ApplyFyAgg through ApplyFyAgj fill Value03 to Value06 in order. Their boxes count down from
  ''' GetEditBox13 to GetEditBox10. Box numbers do not match field numbers, so check both when
  ''' rewiring a handler.
  ''' </summary>
  Private Sub ApplyFyAgg(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value03 = b
      GetEditBox13().Text = ModelData.RailCr.Value03.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value04 is displayed in GetEditBox12, one below the box used for Value03.
  ''' </summary>
  Private Sub ApplyFyAgh(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value04 = b
      GetEditBox12().Text = ModelData.RailCr.Value04.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value05 is displayed in GetEditBox11 and still triggers dep_vodilica_cr.
  ''' </summary>
  Private Sub ApplyFyAgi(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value05 = b
      GetEditBox11().Text = ModelData.RailCr.Value05.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value06 is displayed in GetEditBox10, the last of the consecutive edit boxes before the run
  ''' breaks.
  ''' </summary>
  Private Sub ApplyFyAgj(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value06 = b
      GetEditBox10().Text = ModelData.RailCr.Value06.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub


  ''' <summary>
  ''' Value07 breaks the numbered run and goes to GetDyzOsBox. The recompute is still
  ''' dep_vodilica_cr.
  ''' </summary>
  Private Sub ApplyFyAgk(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value07 = b
      GetDyzOsBox().Text = ModelData.RailCr.Value07.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value08 is displayed in GetEditBox9. No GetEditBox8 appears between this one and GetEditBox7,
  ''' which is used for Value10.
  ''' </summary>
  Private Sub ApplyFyAgl(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value08 = b
      GetEditBox9().Text = ModelData.RailCr.Value08.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value09 is displayed in GetStatikaOsBox.
  ''' </summary>
  Private Sub ApplyFyAgm(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value09 = b
      GetStatikaOsBox().Text = ModelData.RailCr.Value09.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' ApplyFyAha writes Value23, not Value10. The method suffixes and the field numbers diverge
  ''' here, so trace by the assignment, not by the name. Its box comes from TextBox14(), the same
  ''' number as the unused GetEditBox14 slot, but a different accessor.
  ''' </summary>
  Private Sub ApplyFyAha(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      ' Value23 sits apart from the Value01 to Value20 run that the surrounding handlers write.
      .Value23 = b
      TextBox14().Text = ModelData.RailCr.Value23.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' The sequence resumes at Value10, which pairs with GetEditBox7.
  ''' </summary>
  Private Sub ApplyFyAgn(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value10 = b
      GetEditBox7().Text = ModelData.RailCr.Value10.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value11 goes to GetZrnOsBox, another named box inside the numbered run.
  ''' </summary>
  Private Sub ApplyFyAgo(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value11 = b
      GetZrnOsBox().Text = ModelData.RailCr.Value11.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value12 is displayed in GetEditBox5. GetEditBox6 is not used by any handler here.
  ''' </summary>
  Private Sub ApplyFyAgp(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value12 = b
      GetEditBox5().Text = ModelData.RailCr.Value12.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value13 is displayed in GetEditBox4, the lowest-numbered edit box these handlers use.
  ''' </summary>
  Private Sub ApplyFyAgq(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value13 = b
      GetEditBox4().Text = ModelData.RailCr.Value13.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value14 goes to GetBufzzBox, and Value15 in the next handler goes to GetFrdsOsBox. Both are
  ''' named boxes and not numbered ones.
  ''' </summary>
  Private Sub ApplyFyAgr(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value14 = b
      GetBufzzBox().Text = ModelData.RailCr.Value14.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value15 is shown through GetFrdsOsBox. Note that Value15 of RailCwr, further down, belongs to
  ''' a different data set.
  ''' </summary>
  Private Sub ApplyFyAgs(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value15 = b
      GetFrdsOsBox().Text = ModelData.RailCr.Value15.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value16 goes to GetK0Box.
  ''' </summary>
  Private Sub ApplyFyAgt(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value16 = b
      GetK0Box().Text = ModelData.RailCr.Value16.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' ApplyFyAgu through ApplyFyAgx write Value17 to Value20. Their boxes go from TextBox20 down to
  ''' TextBox17, so box numbers fall as field numbers rise. For example, Value18 lands in TextBox19.
  ''' </summary>
  Private Sub ApplyFyAgu(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value17 = b
      ' Here the box accessor is TextBox20() and not a Get-prefixed method. It is still called, so
      ' the Text assignment targets whatever control it returns.
      TextBox20().Text = ModelData.RailCr.Value17.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value18 is displayed in TextBox19.
  ''' </summary>
  Private Sub ApplyFyAgv(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value18 = b
      TextBox19().Text = ModelData.RailCr.Value18.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value19 is displayed in TextBox18.
  ''' </summary>
  Private Sub ApplyFyAgw(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value19 = b
      TextBox18().Text = ModelData.RailCr.Value19.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' Value20 is displayed in TextBox17, the last RailCr handler in the file.
  ''' </summary>
  Private Sub ApplyFyAgx(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value20 = b
      TextBox17().Text = ModelData.RailCr.Value20.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cr()
    End With
  End Sub

  ''' <summary>
  ''' This is the first RailCwr handler. From here on, edits write ModelData.RailCwr and call
  ''' dep_vodilica_cwr, not dep_vodilica_cr. A RailCwr box therefore does not directly trigger the
  ''' RailCr recompute.
  ''' </summary>
  Private Sub ApplyGhAgy(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      ' Value21 is a RailCwr field. None of the RailCr handlers above assign a Value21.
      .Value21 = b
      DataBox15().Text = ModelData.RailCwr.Value21.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  ''' <summary>
  ''' Value24 is displayed in DataBox12. Together with Value21 and Value27, the fields in these
  ''' first three RailCwr handlers step by three.
  ''' </summary>
  Private Sub ApplyGhAhb(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value24 = b
      DataBox12().Text = ModelData.RailCwr.Value24.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  ''' <summary>
  ''' Value27 is displayed in DataBox2, the highest field number written in this file.
  ''' </summary>
  Private Sub ApplyGhAhe(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value27 = b
      DataBox2().Text = ModelData.RailCwr.Value27.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  ''' <summary>
  ''' ApplyGhAge through ApplyGhAgs use the same field numbers as the RailCr handlers, Value01 to
  ''' Value15 plus Value23, but they write the RailCwr copy.
  ''' </summary>
  Private Sub ApplyGhAge(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value01 = b
      ' The data-box numbers fall as the fields rise. Value01 goes to GetDataTextBox14, Value02 to
      ' 13, and so on down to Value15 in GetDataTextBox01.
      GetDataTextBox14().Text = ModelData.RailCwr.Value01.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgf(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value02 = b
      GetDataTextBox13().Text = ModelData.RailCwr.Value02.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgg(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value03 = b
      ' GetKx7Box takes Value03's slot, so no GetDataTextBox12 is used.
      GetKx7Box().Text = ModelData.RailCwr.Value03.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgh(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value04 = b
      ' Value04 resumes the run at GetDataTextBox11.
      GetDataTextBox11().Text = ModelData.RailCwr.Value04.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgi(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value05 = b
      ' Value05 is displayed in GetDataTextBox10.
      GetDataTextBox10().Text = ModelData.RailCwr.Value05.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgj(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value06 = b
      ' Value06 is displayed in GetDataTextBox09.
      GetDataTextBox09().Text = ModelData.RailCwr.Value06.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgk(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value07 = b
      ' Value07 goes to GetDyzWr1Box, mirroring the named box that RailCr's Value07 uses.
      GetDyzWr1Box().Text = ModelData.RailCwr.Value07.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgl(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value08 = b
      ' Value08 is displayed in GetDataTextBox08, the one spot where box number and field number
      ' coincide.
      GetDataTextBox08().Text = ModelData.RailCwr.Value08.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgm(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value09 = b
      ' Value09 is displayed in GetDataTextBox07.
      GetDataTextBox07().Text = ModelData.RailCwr.Value09.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  ''' <summary>
  ''' Like ApplyFyAha, this handler writes Value23 despite its place in the sequence. It refreshes
  ''' GetGlobStat1Box.
  ''' </summary>
  Private Sub ApplyGhAha(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value23 = b
      GetGlobStat1Box().Text = ModelData.RailCwr.Value23.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgn(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value10 = b
      ' Value10 is displayed in GetDataTextBox06.
      GetDataTextBox06().Text = ModelData.RailCwr.Value10.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgo(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value11 = b
      ' Value11 is displayed in GetDataTextBox05.
      GetDataTextBox05().Text = ModelData.RailCwr.Value11.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgp(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value12 = b
      ' Value12 is displayed in GetDataTextBox04.
      GetDataTextBox04().Text = ModelData.RailCwr.Value12.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgq(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value13 = b
      ' Value13 is displayed in GetDataTextBox03.
      GetDataTextBox03().Text = ModelData.RailCwr.Value13.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgr(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value14 = b
      ' Value14 is displayed in GetDataTextBox02.
      GetDataTextBox02().Text = ModelData.RailCwr.Value14.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

  Private Sub ApplyGhAgs(ByVal a As Object, ByVal e As System.EventArgs)
    With ModelData.RailCwr
      Dim z As Control = CType(a, Control)
      Dim b As Double = InputValidator.ValidateNumericControl(z, 0, Double.MaxValue, True, Double.MinValue)
      a = z
      .Value15 = b
      ' Value15 lands in GetDataTextBox01, the end of the descending run. Like every RailCwr
      ' handler, it finishes with dep_vodilica_cwr.
      GetDataTextBox01().Text = ModelData.RailCwr.Value15.ToString(StringLookup.aeo(-457088206))
      dep_vodilica_cwr()
    End With
  End Sub

End Class
