' Prints a multi-page report built from this form, other forms and a list of rows, and handles
' several input and image events. BeginPrint resets the page counters and refills ListView1
' through AddAllControls, and PrintPage then runs once per page. Page one draws fixed header rows.
' Later pages walk ListView1 from _listIndex, pick a drawing helper for each row from its
' subitems, add each returned height to _currentY and break the page once past _bottomLimit.
' _bitMaskE is a stage counter kept across PrintPage calls that switches section headings and
' leads to a final rich-text pass. The value handlers validate input into ModelData and, in metric
' mode only, call a dependent routine.
Partial Public Class podaciDizalo_Form
    Inherits Form

    '*******************PRINTING******************

    Private Function DrawBoxedRow(ByRef g As Graphics, ByVal text_celija As String, ByVal txt_celije As String, ByVal [from] As Single, ByVal fromx As UInt32, ByVal leftMargin As UInt32) As Single

        ' Newlines are replaced before measuring, so each text is measured as one run and its
        ' total width alone sets the line-count estimate.
        txt_celije = txt_celije.Replace(Environment.NewLine, StringLookup.GetString(-457121462))
        text_celija = text_celija.Replace(Environment.NewLine, StringLookup.GetString(-457121462))

        Dim str_format As StringFormat
        Dim one_brush As New SolidBrush(Color.Black)
        Dim fontnormal As New Font(StringLookup.GetString(-457121450), 12, FontStyle.Regular)
        Dim text_fontlabelovo As Integer
        Dim text_broj_redova As Integer
        Dim rect_odgovoraOtisak As Rectangle
        Dim max_visina_fonta_celije_teksta_n_visina_fonta_text_labela As Integer
        Dim max_total_visina_reda As Integer
        Dim fontcelije As New Font(StringLookup.GetString(-457121450), 16, FontStyle.Bold)

        ' Every line of the row is given the taller of the two font heights, so the label and cell
        ' text both fit at that line height.
        text_fontlabelovo = Convert.ToInt32(fontnormal.GetHeight(g))
        Dim cell_fontovo As Integer = Convert.ToInt32(fontcelije.GetHeight(g))
        If text_fontlabelovo > cell_fontovo Then
            max_visina_fonta_celije_teksta_n_visina_fonta_text_labela = text_fontlabelovo
        Else
            max_visina_fonta_celije_teksta_n_visina_fonta_text_labela = cell_fontovo
        End If

        rect_odgovoraOtisak = Rectangle.Empty
        Dim cell_broj_redova As Integer
        Dim rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se As Rectangle = Rectangle.Empty
        ' Each box is a quarter of _contentWidth wide. The label box starts at _marginLeft and the
        ' cell box starts right after it.
        rect_odgovoraOtisak.Width = (1 * _contentWidth / 4)
        rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se.Width = (1 * _contentWidth / 4)

        ' Line count is the measured width integer-divided by the box width minus 4 pixels of
        ' padding, plus one. Example: a box of 200 leaves 196, and text measuring 450 gives 450 \
        ' 196 = 2, plus 1 = 3 lines.
        cell_broj_redova = CInt(CLng(g.MeasureString(txt_celije, fontcelije).Width) \ (rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se.Width - 4) + 1)

        text_broj_redova = CInt(CLng(g.MeasureString(text_celija, fontnormal).Width) \ (rect_odgovoraOtisak.Width - 4) + 1)

        ' Both boxes take the larger line count so they share one height and line up as a single
        ' row.
        If cell_broj_redova > text_broj_redova Then
            max_total_visina_reda = cell_broj_redova
        Else
            max_total_visina_reda = text_broj_redova
        End If

        ' Height is the line height times the line count, for example 26 × 3 = 78 pixels.
        rect_odgovoraOtisak.Height = max_visina_fonta_celije_teksta_n_visina_fonta_text_labela * max_total_visina_reda + 0 * max_total_visina_reda
        rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se.Height = rect_odgovoraOtisak.Height

        rect_odgovoraOtisak.X = _marginLeft
        ' The top edge is the caller's running position plus the fromx offset, rounded to whole
        ' pixels by CInt.
        rect_odgovoraOtisak.Y = CInt([from] + fromx)

        rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se.X = Convert.ToInt32(_marginLeft + (1 * _contentWidth / 4))
        rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se.Y = rect_odgovoraOtisak.Y

        g.DrawRectangle(Pens.Black, rect_odgovoraOtisak)
        g.DrawRectangle(Pens.Black, rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se)

        str_format = New StringFormat
        ' Label text is right-aligned and vertically centred. The same format is then switched to
        ' centred alignment for the cell text.
        str_format.Alignment = StringAlignment.Far
        str_format.LineAlignment = StringAlignment.Center

        'ispis u text boxove
        g.DrawString(text_celija, fontnormal, one_brush, rect_odgovoraOtisak, str_format)

        'ispis u celije
        str_format.Alignment = StringAlignment.Center
        g.DrawString(txt_celije, fontcelije, one_brush, rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se, str_format)
        ' Only the pens, fonts and format created here are disposed. The Graphics belongs to the
        ' print event and is left open.
        str_format.Dispose()
        fontcelije.Dispose()
        fontnormal.Dispose()
        one_brush.Dispose()

        ' The return value is the vertical space used: box height plus fromx above it plus
        ' leftMargin as a trailing gap. For example, 78 + 5 + 10 = 93.
        DrawBoxedRow = rect_celijeOtisak_max_visina_reda_teksta_celije_popuni_shrafuru_ne_vraca_se.Height + leftMargin + fromx

    End Function


    Private Sub PrintPage(ByRef e As System.Drawing.Printing.PrintPageEventArgs)

        Dim g As Graphics = CreateGraphics()
        Dim dpi_screen_x As Single = g.DpiX
        Dim dpi_screen_y As Single = g.DpiY
        g.Dispose()

        ' BeginPrint sets _pageNumber to 0, so the first call of a print job handles page 1.
        _pageNumber += 1

        ' Past page 100 a message is shown, Y returns to the top margin and the page is marked
        ' last, unless a later step in this call sets HasMorePages again.
        If _pageNumber > 100 Then
            MsgBox(StringLookup.GetString(-457121385))
            _currentY = _marginTop
            e.HasMorePages = False
        End If

        _currentX = _marginLeft

        Dim counter As Integer
        Dim odgo_brojka_richtextbox As String
        Dim odgo_print_RichTextBox As String
        Dim odgovor As String
        Dim s_skip As String
        Dim t_izracun As String
        Dim for_podatke_te_stranice As UInt32
        Dim for_tabove_te_stranice As UInt32
        Dim e_skip As String
        Dim nadza As String
        Dim opis As String
        Dim style As String
        Dim findbox() As Control
        Dim tmp_ostaliPodaciRichTextBox As PrintableRichTextBox
        Dim ms As IO.MemoryStream
        Dim items As ListViewItem

        ' Page one draws only fixed form content. Each helper's returned height goes to
        ' PrintFixedElement, and the bare numbers 40 and 20 pass vertical gaps through the same
        ' call.
        If _pageNumber = 1 Then
            _currentY = _marginTop
            _listIndex = 0

            'strana 1
            PrintFixedElement(e, DrawImageBlock(e.Graphics, ReportPictureBox.Image, _currentY, 20, 20, 400, 400))
            PrintFixedElement(e, DrawCenteredText(e.Graphics, naslovReport_red1_msg, _currentY))
            PrintFixedElement(e, DrawCenteredText(e.Graphics, naslovReport_red2_msg, _currentY))

            PrintFixedElement(e, 40)

            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, DataLabel24.Text, DataTextBox12.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, DataLabel19.Text, DataTextBox11.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, DataLabel23.Text, DataTextBox13.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, DataLabel21.Text, DataTextBox14.Text, _currentY, 0, 0))

            PrintFixedElement(e, 20)

            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, DataLabel20.Text, ExtraTextBox1.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, DataLabel18.Text, ExtraTextBox2.Text, _currentY, 0, 0))

            PrintFixedElement(e, 20)

            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, QuaternaryLabel.Text, ExtraTextBox3.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, TertiaryLabel.Text, ExtraTextBox4.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, SecondaryLabel.Text, SecondaryInput.Text, _currentY, 0, 0))
            PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, PrimaryLabel.Text, DataTextBox15.Text, _currentY, 0, 0))

            PrintFixedElement(e, 20)

            PrintFixedElement(e, DrawLabeledNote(e.Graphics, DataLabel15.Text, DataTextBox8.Text, _currentY, 8))

            PrintFixedElement(e, 20)

            ' The extra row appears only when DataRadioButton4 is checked. Combo index 0 or 1
            ' selects its text, and any other index prints nothing.
            If DataRadioButton4.Checked And GetOptionCombo28.SelectedIndex = 0 Then
                PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, nadlezniStandard_msg, StringLookup.GetString(-457121289), _currentY, 0, 0))
            ElseIf DataRadioButton4.Checked And GetOptionCombo28.SelectedIndex = 1 Then
                PrintFixedElement(e, DrawTwoColumnRow(e.Graphics, nadlezniStandard_msg, StringLookup.GetString(-457121303), _currentY, 0, 0))
            End If

            ' Page one always asks for another page. The list loop then starts at row 28, so rows
            ' 0 to 27 are not printed by it.
            e.HasMorePages = True
            _currentY = _marginTop
            _bitMaskE = 1
            _listIndex = 28
        Else

            ' Stage 1 draws the first section heading once, at the top of page two, and moves to
            ' stage 2.
            If _bitMaskE = 1 Then
                _currentY += DrawCenteredHeading(e.Graphics, podaciODizalu_msg, _currentY)
                _bitMaskE = 2
                _bitMaskB = 0
            End If

            ' The loop resumes wherever the previous page stopped. Every row must have at least
            ' eleven subitems, or the reads below throw.
            For counter = _listIndex To ListView1.Items.Count - 1
                items = ListView1.Items(counter)

                _currentX = _marginLeft

                odgovor = items.SubItems(0).Text
                t_izracun = items.SubItems(1).Text
                opis = items.SubItems(2).Text
                odgo_print_RichTextBox = items.SubItems(3).Text
                nadza = items.SubItems(4).Text
                style = items.SubItems(5).Text
                odgo_brojka_richtextbox = items.SubItems(6).Text
                s_skip = items.SubItems(7).Text
                e_skip = items.SubItems(8).Text

                ' Columns 9 and 10 hold offsets passed to the row helpers. An empty value means 0,
                ' and text that is not a UInt16 number throws.
                If items.SubItems(9).Text <> String.Empty Then
                    for_tabove_te_stranice = Convert.ToUInt16(items.SubItems(9).Text)
                Else
                    for_tabove_te_stranice = 0
                End If

                If items.SubItems(10).Text <> String.Empty Then
                    for_podatke_te_stranice = Convert.ToUInt16(items.SubItems(10).Text)
                Else
                    for_podatke_te_stranice = 0
                End If

                'prekid
                If _currentY > _bottomLimit Or _forcePageBreak Then
                    e.HasMorePages = True
                    _currentY = _marginTop
                    If _forcePageBreak Then
                        _listIndex = counter - 1
                        _forcePageBreak = False
                        Exit For
                    Else
                        _listIndex = counter
                        Exit For
                    End If
                End If

                ' A keyed row met during stage 2 ends the page and moves to stage 3. The row is
                ' handled again on the next page, where the stage-2 check no longer matches.
                If odgovor = StringLookup.GetString(-457107503) And _bitMaskE = 2 Then
                    e.HasMorePages = True
                    _currentY = _marginTop
                    _listIndex = counter
                    _bitMaskE = 3
                    _bitMaskB = 0
                    Exit For
                End If

                ' Stage 3 draws the second section heading above the row that started the page,
                ' then moves to stage 4.
                If _bitMaskE = 3 Then
                    _currentY += DrawCenteredHeading(e.Graphics, izracuniIKontrole_msg, _currentY)
                    _bitMaskE = 4
                    _bitMaskB = 0
                End If

                ' For this row kind, one odgovor value ends the whole job with a boxed notice
                ' drawn at Y 1000. Otherwise an image is drawn at fixed Y 300, followed by a
                ' numbered block unless odgovor matches one of two excluded values.
                If opis = StringLookup.GetString(-457121506) Then
                    If odgovor = StringLookup.GetString(-457086406) Then
                        DrawBoxedHeading(e.Graphics, ostatakReportaPunaVerzija_msg, 1000)
                        e.HasMorePages = False
                        Exit Sub
                    End If
                    DrawImageBlock(e.Graphics, ImageResources.BitmapResource101, 300, 20, 20, 400, 400)
                    If Not odgovor = StringLookup.GetString(-457177969) And Not odgovor = StringLookup.GetString(-457107503) Then
                        _currentY += DrawNumberedBlockNoPageCheck(e.Graphics, (1).ToString(), odgo_print_RichTextBox, _currentY, 40, 15)
                    End If
                End If

                ' The ElseIf chain draws at most one element per row, chosen by opis. Each branch
                ' adds its returned height to _currentY, and most branches also require nadza to
                ' be non-empty.
                If opis = StringLookup.GetString(-457121740) Then
                    ' And binds tighter than Or, so three (t_izracun, odgovor) pairs get the
                    ' sub-numbered layout with indents 18/8. Every other pair gets the 20/10
                    ' layout.
                    If t_izracun = StringLookup.GetString(-457121317) And odgovor = StringLookup.GetString(-457107503) Or t_izracun = StringLookup.GetString(-457101469) And odgovor = StringLookup.GetString(-457101553) Or t_izracun = StringLookup.GetString(-457101469) And odgovor = StringLookup.GetString(-457095998) Then
                        _currentY += DrawSubNumberedParagraph(e.Graphics, t_izracun, odgo_print_RichTextBox, _currentY, 18, 8)
                    Else
                        _currentY += DrawNumberedParagraph(e.Graphics, t_izracun, odgo_print_RichTextBox, _currentY, 20, 10)
                    End If
                ElseIf opis = StringLookup.GetString(-457121654) Then
                    _currentY += DrawNumberedParagraph(e.Graphics, t_izracun, s_skip, _currentY, 20, 10)
                ElseIf opis = StringLookup.GetString(-457121718) And Not nadza = String.Empty Then
                    _currentY += DrawTwoColumnRow(e.Graphics, String.Empty, nadza, _currentY, 0, 0)
                ElseIf opis = StringLookup.GetString(-457121608) Then

                    ' The row names a control. The control is searched for recursively on this
                    ' form, then on opterecenjaGradevina_Form. If it is found, a property named by
                    ' the looked-up string is read late-bound and cast to Image. The control's own
                    ' Width and Height set the drawing size.
                    findbox = Me.Controls.Find(odgo_print_RichTextBox, True)
                    If findbox.Length = 0 Then findbox = My.Forms.opterecenjaGradevina_Form.Controls.Find(odgo_print_RichTextBox, True)
                    If findbox.Length > 0 Then
                        _currentY += DrawImageBlock(e.Graphics, DirectCast(CallByName(findbox(0), StringLookup.GetString(-457121325), CallType.Get), Image), _currentY, 20, 20, findbox(0).Width, findbox(0).Height)
                    End If

                ElseIf opis = StringLookup.GetString(-457121625) And Not nadza = String.Empty Then
                    _currentY += DrawTwoColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, _currentY, 0, 0)

                ElseIf opis = StringLookup.GetString(-457121640) And Not nadza = String.Empty Then
                    _currentY += DrawNumberedBlockNoPageCheck(e.Graphics, t_izracun, nadza, _currentY, 40, 15)

                ElseIf opis = StringLookup.GetString(-457121755) And Not nadza = String.Empty Then
                    ' First-column text is chosen in this order: s_skip, then
                    ' odgo_brojka_richtextbox, then odgo_print_RichTextBox trimmed by 11 or 10
                    ' characters when it contains one of two markers. For example, a 30-character
                    ' value keeps its first 19 characters. The trim always cuts from the end,
                    ' wherever the marker sits.
                    If s_skip <> String.Empty Then
                        odgo_print_RichTextBox = s_skip
                    ElseIf odgo_brojka_richtextbox <> String.Empty Then
                        odgo_print_RichTextBox = odgo_brojka_richtextbox
                    ElseIf odgo_print_RichTextBox.Contains(StringLookup.GetString(-457121337)) Then
                        odgo_print_RichTextBox = odgo_print_RichTextBox.Substring(0, odgo_print_RichTextBox.Length - 11)
                        ' A default style is set only when the row has none, which turns the
                        ' two-column output into three columns.
                        If style = String.Empty Then
                            style = StringLookup.GetString(-457103001)
                        End If
                    ElseIf odgo_print_RichTextBox.Contains(StringLookup.GetString(-457121227)) Then
                        odgo_print_RichTextBox = odgo_print_RichTextBox.Substring(0, odgo_print_RichTextBox.Length - 10)
                        If style = String.Empty Then
                            style = StringLookup.GetString(-457103001)
                        End If
                    End If

                    ' This odgovor value always overrides any style chosen above.
                    If odgovor = StringLookup.GetString(-457050880) Then
                        style = StringLookup.GetString(-457102490)
                    End If

                    ' Column count follows the filled fields: a non-empty e_skip gives four
                    ' columns, a non-empty style gives three, and otherwise two.
                    If e_skip = String.Empty Then
                        If style = String.Empty Then
                            _currentY += DrawTwoColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)
                        Else
                            _currentY += DrawThreeColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, style, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)
                        End If
                    Else
                        _currentY += DrawFourColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, style, e_skip, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)
                    End If

                ElseIf opis = StringLookup.GetString(-457121689) And Not nadza = String.Empty Then
                    ' Same column choice as the branch above, but without the marker trimming or
                    ' the style overrides.
                    If s_skip <> String.Empty Then
                        odgo_print_RichTextBox = s_skip
                    ElseIf odgo_brojka_richtextbox <> String.Empty Then
                        odgo_print_RichTextBox = odgo_brojka_richtextbox
                    End If
                    If e_skip = String.Empty Then
                        If style = String.Empty Then
                            _currentY += DrawTwoColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)
                        Else
                            _currentY += DrawThreeColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, style, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)
                        End If
                    Else
                        _currentY += DrawFourColumnRow(e.Graphics, odgo_print_RichTextBox, nadza, style, e_skip, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)
                    End If

                ElseIf opis = StringLookup.GetString(-457121538) And Not nadza = String.Empty Then
                    ' nadza is drawn centred in red, using the row's two offsets.
                    _currentY += DrawCenteredRedText(e.Graphics, nadza, _currentY, for_tabove_te_stranice, for_podatke_te_stranice)

                End If
                items = Nothing
                ' _listIndex follows the loop, so after the loop it holds the last row handled, or
                ' the resume row set by a break.
                _listIndex = counter
            Next

            ' When the stage is 6, the rich text is rebuilt on every page call.
            ' _previousCalculation is cleared, filled with a Base64 RTF header and then the RTF of
            ' _currentCalculation. _calcIndex stays valid across pages only if this rebuild yields
            ' the same text each time.
            If _bitMaskE = 6 Then

                _previousCalculation.Clear()
                tmp_ostaliPodaciRichTextBox = New PrintableRichTextBox
                ms = New IO.MemoryStream(Convert.FromBase64String(ostaliPodaciODizaluNaslov64_msg))
                Try
                    ms.Position = 0
                    ' The header RTF is loaded into a temporary box because SelectedRtf only
                    ' accepts RTF text, not a stream.
                    tmp_ostaliPodaciRichTextBox.LoadFile(ms, RichTextBoxStreamType.RichText)
                    ms.Close()
                Finally
                    ms.Dispose()
                End Try

                _previousCalculation.SelectedRtf = tmp_ostaliPodaciRichTextBox.Rtf
                tmp_ostaliPodaciRichTextBox.Dispose()

                _previousCalculation.SelectedRtf = _currentCalculation.Rtf

                ' FormatPage prints from _calcIndex and returns the index of the next unprinted
                ' character. More pages are needed while that index is below TextLength.
                _calcIndex = _previousCalculation.FormatPage(False, e, _calcIndex, _previousCalculation.TextLength)

                If _calcIndex < _previousCalculation.TextLength Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                End If

                ' Once the rich text is fully printed, the stage moves to 7 and this block no
                ' longer runs.
                If e.HasMorePages = False Then
                    _bitMaskE = 7
                    _bitMaskB = 0
                End If
            End If

            ' In stage 4, once the list reaches its last two rows, one more page is requested and
            ' the index is set past the end so the loop does not run again. For example, with 50
            ' rows this triggers when _listIndex is 48 or more.
            If _bitMaskE = 4 And _listIndex >= ListView1.Items.Count - 2 Then
                e.HasMorePages = True
                _listIndex = ListView1.Items.Count
                _currentY = _marginTop
                _bitMaskE = 5
                _bitMaskB = 0
            End If
        End If

        ' And binds before Or, so this reads (index > 0 And page 23) Or page 26. Page 26 therefore
        ' ends the job with the notice whatever the combo selection.
        If GetOptionCombo28.SelectedIndex > 0 And _pageNumber = 23 Or _pageNumber = 26 Then
            DrawBoxedHeading(e.Graphics, ostatakReportaPunaVerzija_msg, 1000)
            e.HasMorePages = False
            Exit Sub
        End If

        ' Every page that reaches this point gets the image drawn at fixed Y 300.
        DrawImageBlock(e.Graphics, ImageResources.BitmapResource101, 300, 20, 20, 400, 400)

    End Sub

    Private Sub BeginPrint(ByVal a As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        ' Only counters and stages are reset here. _currentY and _listIndex are set at the start
        ' of page one.
        _calcIndex = 0
        _pageNumber = 0 'broj stranice
        _bitMaskE = 0
        _bitMaskB = 0
        _bitMaskC = 0
        _bitMaskD = 0

        ' ListView.Clear removes columns as well as items, so the setup branch below runs on every
        ' BeginPrint and the rows are rebuilt from current form values.
        ListView1.Clear()

        If ListView1.Columns.Count = 0 Then
            ListView1.View = View.Details
            ListView1.GridLines = False
            ListView1.FullRowSelect = True
            ListView1.HideSelection = False
            ListView1.MultiSelect = False
            ListView1.Width = 600
            ListView1.Height = 300
            ListView1.Location = New Point(500, 200)
            ListView1.Columns.Add(naziv_msg)
            ListView1.Columns.Add(vrijednost_msg)
            ListView1.Columns.Add(jedinica_msg)
            ListView1.Columns.Add(usporedba_msg)
            ListView1.Columns(0).Width = 100
            ListView1.Columns(1).Width = 80
            ListView1.Columns(2).Width = 40
            ' A width of -2 makes the list view auto-size the last column.
            ListView1.Columns(3).Width = -2

            ' Item order in ListView1 follows the order of these calls. PrintPage starts the list
            ' at index 28 and switches sections on a keyed item, so reordering or skipping a form
            ' changes what lands on which page.
            ' Under Mono a list view lays all its items out again on every Add; held until the
            ' list is complete, the rows take milliseconds instead of seconds.
            ListView1.BeginUpdate()
            AddAllControls(Me)
            AddAllControls(My.Forms.izracunVodilice_Form)
            AddAllControls(My.Forms.opterecenjaGradevina_Form)

            ' Calculation forms tied to a tab page are added only when that tab is currently in
            ' MainTabControl, so the row count and pagination depend on which tabs are present.
            If MainTabControl.Controls.Contains(SecondTabPage) Then
                AddAllControls(My.Forms.izracunPogonUzadTrakcija_Form)
            End If

            If MainTabControl.Controls.Contains(GetDataTabPage) Then
                AddAllControls(My.Forms.izracunHidraulicniPogon_Form)
            End If

            AddAllControls(My.Forms.energetskaUcinkovitost_Form)
            ListView1.EndUpdate()

        End If
    End Sub

#Region "Dodatna potprogramiranje"
    Private Sub OnBrowseImageClick(ByVal a As Object, ByVal e As System.EventArgs)
        Dim result As Integer
        Dim openDialogBox As OpenFileDialog = New OpenFileDialog()
        openDialogBox.InitialDirectory = StringLookup.GetString(-457121244)
        openDialogBox.Title = StringLookup.GetString(-457121254)
        openDialogBox.Filter = StringLookup.GetString(-457121274)
        ' Any result other than Cancel continues to load the file.
        result = openDialogBox.ShowDialog()
        If result <> DialogResult.Cancel Then
            Dim filepath As String = String.Empty
            Try
                filepath = openDialogBox.FileName
                Dim Converted As Bitmap
                Dim source_image As Image = System.Drawing.Image.FromFile(filepath)
                ' The file image is copied into a new Bitmap and then disposed, so the file is
                ' released and only the copy is used afterward.
                Dim thumbnail_image As New Bitmap(source_image)
                source_image.Dispose()
                ' The picture is stretched to exactly 300×300 without keeping its aspect ratio. It
                ' is drawn one pixel larger in each direction so it reaches the right and bottom
                ' edges.
                Converted = New Bitmap(300, 300)
                Dim loadImage As Graphics = Graphics.FromImage(Converted)

                loadImage.DrawImage(thumbnail_image, 0, 0, Converted.Width + 1,
                Converted.Height + 1)
                thumbnail_image.Dispose()
                loadImage.Dispose()

                ReportPictureBox.Image = Converted

                openDialogBox.Reset()
            Catch end_error As Exception

                MessageBox.Show(StringLookup.GetString(-457121097))
            Finally

            End Try

        End If
    End Sub

    Private Sub OnCompensationCheckChanged(ByVal a As Object, ByVal e As System.EventArgs)
        dep_kompenzacija_Checkbox()
    End Sub

    Private Sub OnDrChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' The value is validated into the range 120 to 1200 before it is stored in ModelData.
        ModelData._dr = InputValidator.ValidateUIntControl(a, 120, 1200, True)
    End Sub

    Private Sub NoOpHandler01(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler02(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler03(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler04(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler05(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnIminChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' The value must be zero or more. The dependent routine runs only in metric mode, and in
        ' other modes only the stored value changes.
        ModelData.IminCr = InputValidator.ValidateNumericControl(a, 0, Double.MaxValue, True, Double.MinValue)

        If ModelData._isMetric Then
            dep_imin_cr()
        End If

    End Sub

    Private Sub OnLambdaChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' Same pattern as the Imin handler: validate to zero or more, store it, and recalculate
        ' only in metric mode.
        ModelData._lambdaCr = InputValidator.ValidateNumericControl(a, 0, Double.MaxValue, True, Double.MinValue)

        If ModelData._isMetric Then
            dep_lambda_cr()
        End If

    End Sub

    Private Sub OnOmegaRChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' Same validate, store and metric-only recalculation pattern for this value.
        ModelData._omegaRCr = InputValidator.ValidateNumericControl(a, 0, Double.MaxValue, True, Double.MinValue)

        If ModelData._isMetric Then
            dep_omegaR_cr()
        End If

    End Sub

    Private Sub NoOpHandler06(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler07(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnIminWrChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' The Cwr variants mirror the Cr handlers above, each storing into its own ModelData
        ' member.
        ModelData.IminCwr = InputValidator.ValidateNumericControl(a, 0, Double.MaxValue, True, Double.MinValue)

        If ModelData._isMetric Then
            dep_imin_cwr()
        End If
    End Sub

    Private Sub OnLambdaWrChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' Validated to zero or more. The dependent update runs only when ModelData._isMetric is
        ' set.
        ModelData._lambdaCwr = InputValidator.ValidateNumericControl(a, 0, Double.MaxValue, True, Double.MinValue)

        If ModelData._isMetric Then
            dep_lambda_cwr()
        End If

    End Sub

    Private Sub OnOmegaRWrChanged(ByVal a As Object, ByVal e As System.EventArgs)
        ' Validated to zero or more. The dependent update runs only when ModelData._isMetric is
        ' set.
        ModelData._omegaRCwr = InputValidator.ValidateNumericControl(a, 0, Double.MaxValue, True, Double.MinValue)

        If ModelData._isMetric Then
            dep_omegaR_cwr()
        End If

    End Sub

    Private Sub NoOpHandler08(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler09(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler10(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler11(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler12(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler13(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler14(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler15(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler16(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler17(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NoOpHandler18(ByVal a As Object, ByVal e As System.EventArgs)
    End Sub
#End Region

End Class
