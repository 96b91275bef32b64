' Builds a ListView report of a form's controls and draws the boxed header, footer and centred
' text used when printing it. AddAllControls walks up to six levels of nested Controls collections
' of `a` and passes each control, with its depth, to AddControlRow. AddControlRow classifies the
' control, reads companion controls found by name and the Tag's semicolon-separated key=value
' pairs, and appends one 11-column row to ListView1. Before that row it adds a header row whenever
' a.Form differs from curPt. The drawing methods lay out text from _marginLeft, _contentWidth and
' _pageHeight.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' The form name of the last row AddControlRow listed. A field, not a Static local there: the
    ''' lock Visual Basic takes around a Static local on every call made the report crash or hang
    ''' at random under Mono.
    ''' </summary>
    Private curPt As String = String.Empty

    ''' <summary>
    ''' Adds the control properties to the list.
    ''' </summary>
    ''' <param name="a">The a.</param>
    ''' <param name="e">The e.</param>
    ''' <param name="s">The s.</param>
    Private Sub AddControlRow(ByRef a As Object, ByRef e As Control, ByVal s As UInt32)
        ' A Tag containing this marker drops the control completely, with no row and no header
        ' row.
        If Not IsNothing(e.Tag) Then
            If InStr(e.Tag.ToString, "nosti_iz_dodatnog") <> 0 Then
                Exit Sub
            End If
        End If

        Dim lvi As New ListViewItem
        ' curPt keeps the last form name written between calls on this instance. A header
        ' row is added only when a.Form differs from the previous call, and listing the same form
        ' again later adds no new header.
        Dim kind, naziv, naziv1, naziv2, vrijednost, pitanje, attr As String

        Dim ctrlList() As Control
        Dim defExp, neke As String

        kind = String.Empty
        naziv = String.Empty
        vrijednost = String.Empty
        pitanje = String.Empty
        neke = String.Empty
        naziv2 = String.Empty
        Dim zpo As String = String.Empty
        Dim lzh As String = String.Empty
        Dim jpz As String = String.Empty
        Dim oxk As String = String.Empty

        ' The order of the branches matters: the name test for namjenaGradevineNaziv comes after
        ' the Panel test and before the Label test. It is therefore reached only by a control of
        ' none of the earlier types, such as a Label.
        If TypeOf e Is GroupBox Then
            ' A disabled GroupBox gets no row, but AddAllControls still visits its children,
            ' because the walk does not depend on this result.
            If e.Enabled = False Then
                Exit Sub
            End If
            kind = "GroupBox"
            naziv = e.Text
        ElseIf TypeOf e Is TextBox Then
            kind = "TextBox"

            naziv = e.Name.ToString
            ' Drops the last 8 characters to get the field's base name. A 12-character name keeps
            ' its first 4 characters, and a name of exactly 8 gives an empty base. Names of 7 or
            ' fewer characters are used whole.
            If naziv.Length > 7 Then
                naziv1 = naziv.Remove(naziv.Length - 8, 8)
            Else
                naziv1 = naziv
            End If
            vrijednost = e.Text
            defExp = naziv1 & "UexpList"
            ' Finds the companion control by base name anywhere under `a`. Its first match's text
            ' fills the question column, and no match leaves that column empty.
            ctrlList = a.Controls.Find(defExp, True)
            If ctrlList.Length > 0 Then
                pitanje = ctrlList(0).Text
            Else
                pitanje = String.Empty
            End If

            naziv = naziv1
            defExp = naziv1 & "DependList"
            ' The dependency list text can be overwritten below by an "ovisna" entry in the Tag.
            ctrlList = a.Controls.Find(defExp, True)
            If ctrlList.Length > 0 Then
                naziv2 = ctrlList(0).Text 'saznajemo koja su polja ovisna
            Else
                naziv2 = String.Empty
            End If

            ' The background colour set by validation is turned into a marker string. Any other
            ' colour leaves the column empty.
            If e.BackColor = InputValidator.ValidBackColor Then
                neke = "nekeTekucePromjene"
            ElseIf e.BackColor = InputValidator.InvalidBackColor Then
                neke = "nekeArhivPromjene"
            Else
                neke = String.Empty
            End If

        ElseIf TypeOf e Is ComboBox Then
            kind = "ComboBox"

            naziv = e.Name.ToString
            If naziv.Length > 8 Then
                ' Same as the TextBox branch, but the ComboBox suffix is 9 characters long.
                naziv1 = naziv.Remove(naziv.Length - 9, 9)
            Else
                naziv1 = naziv
            End If
            vrijednost = e.Text
            defExp = naziv1 & "UexpList"
            ctrlList = a.Controls.Find(defExp, True)
            If ctrlList.Length > 0 Then
                pitanje = ctrlList(0).Text
            Else
                pitanje = String.Empty
            End If

            naziv = naziv1
            defExp = naziv1 & "DependList"
            ctrlList = a.Controls.Find(defExp, True)
            If ctrlList.Length > 0 Then
                naziv2 = ctrlList(0).Text 'saznajemo koja su polja ovisna
            Else
                naziv2 = String.Empty
            End If

            If e.BackColor = InputValidator.ValidBackColor Then
                neke = "nekeTekucePromjene"
            ElseIf e.BackColor = InputValidator.InvalidBackColor Then
                neke = "nekeArhivPromjene"
            Else
                neke = String.Empty
            End If

        ElseIf TypeOf e Is RadioButton Then
            ' Only the selected radio button of a group is listed, with its caption as the value.
            If CallByName(e, "Checked", CallType.Get) = False Then
                Exit Sub
            End If
            kind = "RadioButton"
            naziv = e.Name.ToString
            vrijednost = e.Text

        ElseIf TypeOf e Is PictureBox Then
            If e.Enabled = False Then
                Exit Sub
            End If
            kind = "PictureBox"
            naziv = e.Name.ToString

        ElseIf TypeOf e Is CheckBox Then
            If e.Enabled = False Then
                Exit Sub
            End If
            ' The value column shows yes_msg or no_msg, and the name column shows the caption
            ' instead of Name.
            If CallByName(e, "Checked", CallType.Get) = True Then
                vrijednost = yes_msg
            Else
                vrijednost = no_msg
            End If
            kind = "CheckBox"
            naziv = e.Text

        ElseIf TypeOf e Is TabPage Then
            ' TabPages are listed whether enabled or not, with the tab caption as the value.
            kind = "TabPage"
            naziv = e.Name.ToString
            vrijednost = e.Text

        ElseIf TypeOf e Is Panel Then
            If e.Enabled = False Then
                Exit Sub
            End If
            kind = "Panel"
            naziv = e.Name.ToString
        ElseIf a.Form = "podaciDizalo" And e.Name = "namjenaGradevineNaziv" Then
            ' This control is reported as a TextBox, under a fixed display name, when the form is
            ' podaciDizalo.
            kind = "TextBox"

            naziv = namjenaGradevineNaziv_msg
            vrijednost = e.Text.ToString

        ElseIf TypeOf e Is Label Then

            'ovo je za promjene na obrascu u privatnim podacima

            If e.Tag <> String.Empty Then
                ' Only Labels whose Tag carries this marker get kind, name and value filled. Other
                ' Labels still reach the row below with those columns empty.
                If e.Tag.ToString.Contains("privatniPodaci") Then
                    kind = "Label"
                    naziv = e.Name.ToString
                    vrijednost = e.Text
                End If
            End If

        Else
            ' Any other control type jumps to the end of the method, adding nothing.
            GoTo eee
        End If

        If e.Tag <> String.Empty Then
            Dim attrs(), pomocni() As String
            ' Tag format is "key=value;key=value". For example, "obavezna=1;skrivaj=0" gives zpo =
            ' "1" and lzh = "0". Keys match anywhere in a segment, a later segment overwrites an
            ' earlier one with the same key, and each matching segment needs an "=" or pomocni(1)
            ' throws.
            attrs = e.Tag.ToString.Split(";".ToCharArray)
            If attrs.Length > 0 Then
                For Each attr In attrs
                    If attr.Contains("obavezna") Then
                        pomocni = attr.Split("=".ToCharArray)
                        zpo = pomocni(1)
                    End If
                    If attr.Contains("skrivaj") Then
                        pomocni = attr.Split("=".ToCharArray)
                        lzh = pomocni(1)
                    End If
                    If attr.Contains("blokiraj") Then
                        pomocni = attr.Split("=".ToCharArray)
                        jpz = pomocni(1)
                    End If
                    If attr.Contains("namjena") Then
                        pomocni = attr.Split("=".ToCharArray)
                        oxk = pomocni(1)
                    End If
                    If attr.Contains("ovisna") Then
                        pomocni = attr.Split("=".ToCharArray)
                        ' A Tag "ovisna" entry replaces the text read from the DependList
                        ' companion.
                        naziv2 = pomocni(1)
                    End If
                Next
            End If
        End If

        ' The header row marks where one form's rows begin. Its form-title text sits in column 4,
        ' the same column the control names use.
        If a.Form <> curPt Then
            Dim xlvi As New ListViewItem
            curPt = a.Form
            xlvi.Text = a.Form
            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)

            xlvi.SubItems.Add(a.GetFormNazivi)

            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)
            xlvi.SubItems.Add(String.Empty)
            ListView1.Items.Add(xlvi)
        End If
        lvi.Text = a.Form
        ' Column 2 is the nesting depth passed in by AddAllControls, from 1 to 6.
        lvi.SubItems.Add(s.ToString)
        lvi.SubItems.Add(kind)
        lvi.SubItems.Add(naziv) 'bilo naziv1 zamjenjeno sa naziv
        lvi.SubItems.Add(vrijednost)
        lvi.SubItems.Add(naziv2)
        lvi.SubItems.Add(pitanje)
        ' Column 8 shows the "obavezna" value for version codes "5" and "d", and the "skrivaj"
        ' value otherwise.
        If SettingsStore.VersionCode = "5" Or SettingsStore.VersionCode = "d" Then
            lvi.SubItems.Add(zpo)
        Else
            lvi.SubItems.Add(lzh)
        End If
        lvi.SubItems.Add(neke)
        lvi.SubItems.Add(jpz)
        lvi.SubItems.Add(oxk)
        ListView1.Items.Add(lvi)

        Exit Sub

eee:

    End Sub

    ''' <summary>
    ''' Iterates over the control collection and adds each control to the list.
    ''' </summary>
    ''' <param name="a">The a.</param>
    Private Sub AddAllControls(ByRef a As Object)

        ' Visits controls depth-first: each parent is listed before its children, and skipped
        ' parents still have their children visited. Controls nested deeper than six levels below
        ' `a` are never listed.
        Dim e, s As Object

        'roditelji
        For Each e In a.Controls
            AddControlRow(a, e, 1)

            'parenti
            For Each s In e.Controls
                AddControlRow(a, s, 2)
                'rubrika
                For Each rubrike In s.Controls
                    AddControlRow(a, rubrike, 3)
                    'rubrika
                    For Each rubrika In rubrike.Controls
                        AddControlRow(a, rubrika, 4)
                        'potrebno za više razine
                        For Each podrubrika In rubrika.Controls
                            AddControlRow(a, podrubrika, 5)
                            For Each element In podrubrika.Controls
                                AddControlRow(a, element, 6)
                            Next
                        Next
                    Next
                Next
            Next
        Next

    End Sub

    ''' <summary>
    ''' Draws the column titles and their rectangles at the top of the page.
    ''' </summary>
    ''' <param name="a">The a.</param>
    Private Sub DrawTitleBlock(ByVal a As Graphics)
        Dim txt1 As String = "Naziv polja"
        ' Three cells across the top of the page hold a label, a title and a fixed code text.
        Dim txt2 As String = "Osnovni podaci o lokaciji dizala" + ImageResources.StringResource06()
        'triple A
        Dim txt3 As String = "AAA"

        Dim brush As New SolidBrush(Color.Black)
        Dim fFont As New Font("Verdana", 8.75, FontStyle.Regular)
        Dim sfFont As New Font("Verdana", 8.75, FontStyle.Regular)
        Dim tfFont As New Font("Verdana", 8.75, FontStyle.Regular)
        Dim FontHa As Integer = Convert.ToInt32(fFont.GetHeight(a))
        Dim FontHb As Integer = Convert.ToInt32(sfFont.GetHeight(a))
        Dim FontHc As Integer = Convert.ToInt32(tfFont.GetHeight(a))
        ' All three fonts are identical, so this is simply the single font's line height.
        Dim cha As Integer = LayoutMath.Max3(FontHa, FontHb, FontHc)

        Dim rect1 As Rectangle = Rectangle.Empty
        Dim rect2 As Rectangle = Rectangle.Empty
        Dim rect3 As Rectangle = Rectangle.Empty

        ' Each cell takes 33.3% of the content width, with the cells placed side by side from the
        ' left margin.
        rect1.Width = 3.33 * _contentWidth / 10
        rect2.Width = 3.33 * _contentWidth / 10
        rect3.Width = 3.33 * _contentWidth / 10
        ' Estimates wrapped lines by integer-dividing the text width by the cell width less 8
        ' units of padding, plus 1. A 250-wide text in a 200-wide cell gives 250 \ 192 + 1 = 2
        ' lines.
        Dim lineAa As Integer = a.MeasureString(txt1, fFont).Width \ (rect1.Width - 8) + 1
        Dim lineAb As Integer = a.MeasureString(txt2, sfFont).Width \ (rect2.Width - 8) + 1
        Dim lineAc As Integer = a.MeasureString(txt3, tfFont).Width \ (rect3.Width - 8) + 1
        Dim lineA As Integer = LayoutMath.Max3(lineAa, lineAb, lineAc)

        ' Each line gets the font height plus 2 units: with cha 14 and 2 lines, height is 2 × 14 +
        ' 2 × 2 = 32.
        rect1.Height = cha * lineA + 2 * lineA
        rect2.Height = rect1.Height
        rect3.Height = rect1.Height

        rect1.X = _marginLeft
        ' Centres the row in a 40-unit top band, using the form's own FontHeight rather than the
        ' drawing font.
        rect1.Y = (40 - Me.FontHeight) / 2
        rect2.X = _marginLeft + 3.33 * _contentWidth / 10
        rect2.Y = rect1.Y
        rect3.X = _marginLeft + 6.66 * _contentWidth / 10
        rect3.Y = rect1.Y

        a.DrawRectangle(Pens.DarkGray, rect1)
        a.DrawRectangle(Pens.DarkGray, rect2)
        a.DrawRectangle(Pens.DarkGray, rect3)

        Dim xbrush As New StringFormat()

        xbrush.LineAlignment = StringAlignment.Center
        xbrush.Alignment = StringAlignment.Near
        ' The same StringFormat is reused, switching the alignment to near, centre and far for the
        ' left, middle and right cells.
        a.DrawString(txt1, fFont, brush, rect1, xbrush)

        xbrush.Alignment = StringAlignment.Center
        a.DrawString(txt2, sfFont, brush, rect2, xbrush)

        xbrush.Alignment = StringAlignment.Far
        a.DrawString(txt3, tfFont, brush, rect3, xbrush)

        ' Every brush, font and format created here is disposed before returning.
        xbrush.Dispose()
        tfFont.Dispose()
        sfFont.Dispose()
        fFont.Dispose()
        brush.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the date, the title and the page number at the bottom of the page.
    ''' </summary>
    ''' <param name="a">The a.</param>
    Private Sub DrawDateAndPageHeader(ByVal a As Graphics)

        ' Date and time are read at draw time, and the page number comes from _pageNumber, which
        ' must be set before this call.
        Dim txt1 As String = DateTime.Now.ToShortDateString + " - " + DateTime.Now.ToShortTimeString
        Dim txt2 As String = ImageResources.StringResource04()
        Dim txt3 As String = stranica_msg + " - " + _pageNumber.ToString

        Dim brush As New SolidBrush(Color.Black)
        Dim fFont As New Font("Verdana", 8.75, FontStyle.Regular)
        Dim sfFont As New Font("Verdana", 8.75, FontStyle.Regular)
        Dim tfFont As New Font("Verdana", 8.75, FontStyle.Regular)
        Dim FontHa As Integer = Convert.ToInt32(fFont.GetHeight(a))
        Dim FontHb As Integer = Convert.ToInt32(sfFont.GetHeight(a))
        Dim FontHc As Integer = Convert.ToInt32(tfFont.GetHeight(a))
        Dim cha As Integer = LayoutMath.Max3(FontHa, FontHb, FontHc)

        Dim rect1 As Rectangle = Rectangle.Empty
        Dim rect2 As Rectangle = Rectangle.Empty
        Dim rect3 As Rectangle = Rectangle.Empty

        rect1.Width = 3.33 * _contentWidth / 10
        rect2.Width = 3.33 * _contentWidth / 10
        rect3.Width = 3.33 * _contentWidth / 10
        Dim lineAa As Integer = a.MeasureString(txt1, fFont).Width \ (rect1.Width - 8) + 1
        Dim lineAb As Integer = a.MeasureString(txt2, sfFont).Width \ (rect2.Width - 8) + 1
        Dim lineAc As Integer = a.MeasureString(txt3, tfFont).Width \ (rect3.Width - 8) + 1
        Dim lineA As Integer = LayoutMath.Max3(lineAa, lineAb, lineAc)

        rect1.Height = cha * lineA + 2 * lineA
        rect2.Height = rect1.Height
        rect3.Height = rect1.Height

        rect1.X = _marginLeft
        ' Places the row in the 40-unit band just above _pageHeight, centred the same way as the
        ' title block.
        rect1.Y = _pageHeight - 40 + (40 - Me.FontHeight) / 2
        rect2.X = _marginLeft + 3.33 * _contentWidth / 10
        rect2.Y = rect1.Y
        rect3.X = _marginLeft + 6.66 * _contentWidth / 10
        rect3.Y = rect1.Y

        a.DrawRectangle(Pens.DarkGray, rect1)
        a.DrawRectangle(Pens.DarkGray, rect2)
        a.DrawRectangle(Pens.DarkGray, rect3)

        Dim xbrush As New StringFormat()

        xbrush.LineAlignment = StringAlignment.Center
        xbrush.Alignment = StringAlignment.Near
        a.DrawString(txt1, fFont, brush, rect1, xbrush)

        xbrush.Alignment = StringAlignment.Center
        a.DrawString(txt2, sfFont, brush, rect2, xbrush)

        xbrush.Alignment = StringAlignment.Far
        a.DrawString(txt3, tfFont, brush, rect3, xbrush)

        xbrush.Dispose()
        tfFont.Dispose()
        sfFont.Dispose()
        fFont.Dispose()
        brush.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the text in the middle of the page width.
    ''' </summary>
    ''' <param name="a">The a.</param>
    ''' <param name="e">The e.</param>
    ''' <param name="s">The s.</param>
    ''' <returns>System.Single.</returns>
    Private Function DrawCenteredText(ByVal a As Graphics, ByVal e As String, ByVal s As Single) As Single
        ' Uses an 18-point font for the centred line.
        Dim fcFont As New Font("Verdana", 18, FontStyle.Regular)
        Dim brush As New SolidBrush(Color.Black)

        Dim fcHa As Integer = Convert.ToInt32(fcFont.GetHeight(a))
        Dim fcSa As Integer = Convert.ToInt32(a.MeasureString(e, fcFont).Width)

        ' Centres the measured text in the content width: with a content width of 600 and text 200
        ' wide, X is _marginLeft + 200. Text wider than the content area starts left of the
        ' margin.
        Dim X As Integer = _marginLeft + (_contentWidth - fcSa) / 2
        Dim Y As Integer = s

        ' The argument `s` is the top y coordinate, rounded to an integer before drawing.
        a.DrawString(e, fcFont, brush, X, Y)
        brush.Dispose()
        fcFont.Dispose()

        ' Clears _forcePageBreak and returns the font's line height, not the measured text height.
        ' A caller can add this value to `s` to reach the next line.
        _forcePageBreak = False
        Return fcHa
    End Function

End Class
