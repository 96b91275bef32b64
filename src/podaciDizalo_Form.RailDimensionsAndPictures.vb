' Fills two parallel sets of 32 dimension boxes from guide-rail tables, enables those boxes, and
' picks pictures on this form and on opterecenjaGradevina_Form from the current option selections.
' The _cr and _cwr methods mirror each other: the _cr pair works on vod and the EditBox/TextBox
' set, and the _cwr pair works on vod_n and the DataBox/DataTextBox set. Each enable method covers
' exactly the boxes its update method fills. The update methods choose a table row from
' vrstaVodilice and tipVodilice, keep it in a form field, and write its Value01 to Value32 into
' the boxes through nfBroj. The picture methods also add or remove a trailing "-" marker on
' control Tag strings.
Partial Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls InputValidator.ApplyEnabledState with the same flag pair (True, False) on each of the
    ''' 32 boxes that updateDimensions_cr writes. Keep this list in step with that method when a box
    ''' is added or removed.
    ''' </summary>
    Public Sub enableDimvod_cr()

        InputValidator.ApplyEnabledState(EditBox15, True, False)
        InputValidator.ApplyEnabledState(EditBox14, True, False)
        InputValidator.ApplyEnabledState(EditBox13, True, False)
        InputValidator.ApplyEnabledState(EditBox12, True, False)
        InputValidator.ApplyEnabledState(EditBox11, True, False)
        InputValidator.ApplyEnabledState(EditBox10, True, False)
        InputValidator.ApplyEnabledState(TextBox22, True, False)
        InputValidator.ApplyEnabledState(EditBox9, True, False)
        InputValidator.ApplyEnabledState(EditBox8, True, False)
        InputValidator.ApplyEnabledState(EditBox7, True, False)
        InputValidator.ApplyEnabledState(EditBox6, True, False)
        InputValidator.ApplyEnabledState(EditBox5, True, False)
        InputValidator.ApplyEnabledState(EditBox4, True, False)
        InputValidator.ApplyEnabledState(EditBox3, True, False)
        InputValidator.ApplyEnabledState(EditBox2, True, False)
        InputValidator.ApplyEnabledState(EditBox1, True, False)
        InputValidator.ApplyEnabledState(TextBox20, True, False)
        InputValidator.ApplyEnabledState(TextBox19, True, False)
        InputValidator.ApplyEnabledState(TextBox18, True, False)
        InputValidator.ApplyEnabledState(TextBox17, True, False)
        InputValidator.ApplyEnabledState(TextBox16, True, False)
        InputValidator.ApplyEnabledState(TextBox15, True, False)
        InputValidator.ApplyEnabledState(TextBox14, True, False)
        InputValidator.ApplyEnabledState(TextBox13, True, False)
        InputValidator.ApplyEnabledState(TextBox12, True, False)
        InputValidator.ApplyEnabledState(TextBox11, True, False)
        InputValidator.ApplyEnabledState(TextBox3, True, False)
        InputValidator.ApplyEnabledState(TextBox4, True, False)
        InputValidator.ApplyEnabledState(TextBox2, True, False)
        InputValidator.ApplyEnabledState(TextBox9, True, False)
        InputValidator.ApplyEnabledState(TextBox10, True, False)
        InputValidator.ApplyEnabledState(TextBox8, True, False)

    End Sub


    ''' <summary>
    ''' Counterpart of enableDimvod_cr for the box set that updateDimensions_cwr writes. It makes
    ''' the same ApplyEnabledState call on each of those 32 controls.
    ''' </summary>
    Public Sub enableDimvod_cwr()

        InputValidator.ApplyEnabledState(GetDataTextBox14, True, False)
        InputValidator.ApplyEnabledState(GetDataTextBox13, True, False)
        InputValidator.ApplyEnabledState(SetDataTextBox12, True, False)
        InputValidator.ApplyEnabledState(GetDataTextBox11, True, False)
        InputValidator.ApplyEnabledState(GetDataTextBox10, True, False)
        InputValidator.ApplyEnabledState(DataTextBox09, True, False)
        InputValidator.ApplyEnabledState(TextBox32, True, False)
        InputValidator.ApplyEnabledState(DataTextBox08, True, False)
        InputValidator.ApplyEnabledState(DataTextBox07, True, False)
        InputValidator.ApplyEnabledState(DataTextBox06, True, False)
        InputValidator.ApplyEnabledState(DataTextBox05, True, False)
        InputValidator.ApplyEnabledState(DataTextBox04, True, False)
        InputValidator.ApplyEnabledState(DataTextBox03, True, False)
        InputValidator.ApplyEnabledState(DataTextBox02, True, False)
        InputValidator.ApplyEnabledState(DataTextBox01, True, False)
        InputValidator.ApplyEnabledState(DataBox20, True, False)
        InputValidator.ApplyEnabledState(DataBox19, True, False)
        InputValidator.ApplyEnabledState(DataBox18, True, False)
        InputValidator.ApplyEnabledState(DataBox17, True, False)
        InputValidator.ApplyEnabledState(DataBox16, True, False)
        InputValidator.ApplyEnabledState(DataBox15, True, False)
        InputValidator.ApplyEnabledState(DataBox14, True, False)
        InputValidator.ApplyEnabledState(DataBox13, True, False)
        InputValidator.ApplyEnabledState(DataBox12, True, False)
        InputValidator.ApplyEnabledState(DataBox11, True, False)
        InputValidator.ApplyEnabledState(DataBox10, True, False)
        InputValidator.ApplyEnabledState(DataBox2, True, False)
        InputValidator.ApplyEnabledState(DataBox3, True, False)
        InputValidator.ApplyEnabledState(DataBox1, True, False)
        InputValidator.ApplyEnabledState(DataBox8, True, False)
        InputValidator.ApplyEnabledState(DataBox9, True, False)
        InputValidator.ApplyEnabledState(DataBox7, True, False)

    End Sub

    Public Sub updateDimensions_cr(vrstaVodilice As Integer, tipVodilice As Integer)

        ' When OptionTwo is checked, the method returns before vod or any box is touched, so the
        ' boxes keep whatever text they already hold.
        If OptionTwo.Checked = True Then
            Exit Sub
        End If

        ' A negative row index is clamped to 0, so -1 reads the first table row. Indices of 0 or
        ' more are used as given.
        If tipVodilice < 0 Then
            tipVodilice = 0
        End If


        ' Only vrstaVodilice = 1 reads vodiliceVrsta1. Every other value, whether 0, 2 or
        ' negative, falls back to vodiliceVrsta0. vod is a form field, so the chosen row stays
        ' available after this call returns.
        If vrstaVodilice = 0 Then
            vod = My.Application.vodiliceVrsta0(tipVodilice)
        ElseIf vrstaVodilice = 1 Then
            vod = My.Application.vodiliceVrsta1(tipVodilice)
        Else
            vod = My.Application.vodiliceVrsta0(tipVodilice)
        End If

        ' Value01 to Value32 go in order to the boxes listed in enableDimvod_cr, each formatted
        ' with nfBroj. Changing this mapping changes which dimension each box shows.
        EditBox15.Text = vod.Value01.ToString(nfBroj)
        EditBox14.Text = vod.Value02.ToString(nfBroj)
        EditBox13.Text = vod.Value03.ToString(nfBroj)
        EditBox12.Text = vod.Value04.ToString(nfBroj)
        EditBox11.Text = vod.Value05.ToString(nfBroj)
        EditBox10.Text = vod.Value06.ToString(nfBroj)
        TextBox22.Text = vod.Value07.ToString(nfBroj)
        EditBox9.Text = vod.Value08.ToString(nfBroj)
        EditBox8.Text = vod.Value09.ToString(nfBroj)
        EditBox7.Text = vod.Value10.ToString(nfBroj)
        EditBox6.Text = vod.Value11.ToString(nfBroj)

        EditBox5.Text = vod.Value12.ToString(nfBroj)
        EditBox4.Text = vod.Value13.ToString(nfBroj)
        EditBox3.Text = vod.Value14.ToString(nfBroj)
        EditBox2.Text = vod.Value15.ToString(nfBroj)
        EditBox1.Text = vod.Value16.ToString(nfBroj)
        TextBox20.Text = vod.Value17.ToString(nfBroj)
        TextBox19.Text = vod.Value18.ToString(nfBroj)
        TextBox18.Text = vod.Value19.ToString(nfBroj)
        TextBox17.Text = vod.Value20.ToString(nfBroj)
        TextBox16.Text = vod.Value21.ToString(nfBroj)
        TextBox15.Text = vod.Value22.ToString(nfBroj)
        TextBox14.Text = vod.Value23.ToString(nfBroj)
        TextBox13.Text = vod.Value24.ToString(nfBroj)
        TextBox12.Text = vod.Value25.ToString(nfBroj)
        TextBox11.Text = vod.Value26.ToString(nfBroj)
        TextBox3.Text = vod.Value27.ToString(nfBroj)
        TextBox4.Text = vod.Value28.ToString(nfBroj)
        TextBox2.Text = vod.Value29.ToString(nfBroj)
        TextBox9.Text = vod.Value30.ToString(nfBroj)
        TextBox10.Text = vod.Value31.ToString(nfBroj)
        TextBox8.Text = vod.Value32.ToString(nfBroj)

    End Sub

    Public Sub updateDimensions_cwr(vrstaVodilice As Integer, tipVodilice As Integer)

        ' Same guard as updateDimensions_cr, but it is keyed on OptionFour. When that option is
        ' checked, vod_n and the DataBox set stay as they are.
        If OptionFour.Checked = True Then
            Exit Sub
        End If

        ' Clamps negative indices to row 0, the same way the _cr variant does.
        If tipVodilice < 0 Then
            tipVodilice = 0
        End If

        ' Same table choice as the _cr variant: 1 selects vodiliceVrsta1 and anything else selects
        ' vodiliceVrsta0. The row is stored in vod_n, not vod, so the two box sets can hold
        ' different rails.
        If vrstaVodilice = 0 Then
            vod_n = My.Application.vodiliceVrsta0(tipVodilice)
        ElseIf vrstaVodilice = 1 Then
            vod_n = My.Application.vodiliceVrsta1(tipVodilice)
        Else
            vod_n = My.Application.vodiliceVrsta0(tipVodilice)
        End If

        ' Writes Value01 to Value32 into the second box set in the same order that
        ' enableDimvod_cwr lists those boxes.
        GetDataTextBox14.Text = vod_n.Value01.ToString(nfBroj)
        GetDataTextBox13.Text = vod_n.Value02.ToString(nfBroj)
        SetDataTextBox12.Text = vod_n.Value03.ToString(nfBroj)
        GetDataTextBox11.Text = vod_n.Value04.ToString(nfBroj)
        GetDataTextBox10.Text = vod_n.Value05.ToString(nfBroj)
        DataTextBox09.Text = vod_n.Value06.ToString(nfBroj)
        TextBox32.Text = vod_n.Value07.ToString(nfBroj)
        DataTextBox08.Text = vod_n.Value08.ToString(nfBroj)
        DataTextBox07.Text = vod_n.Value09.ToString(nfBroj)
        DataTextBox06.Text = vod_n.Value10.ToString(nfBroj)
        DataTextBox05.Text = vod_n.Value11.ToString(nfBroj)
        DataTextBox04.Text = vod_n.Value12.ToString(nfBroj)
        DataTextBox03.Text = vod_n.Value13.ToString(nfBroj)
        DataTextBox02.Text = vod_n.Value14.ToString(nfBroj)
        DataTextBox01.Text = vod_n.Value15.ToString(nfBroj)
        DataBox20.Text = vod_n.Value16.ToString(nfBroj)
        DataBox19.Text = vod_n.Value17.ToString(nfBroj)
        DataBox18.Text = vod_n.Value18.ToString(nfBroj)
        DataBox17.Text = vod_n.Value19.ToString(nfBroj)
        DataBox16.Text = vod_n.Value20.ToString(nfBroj)
        DataBox15.Text = vod_n.Value21.ToString(nfBroj)
        DataBox14.Text = vod_n.Value22.ToString(nfBroj)
        DataBox13.Text = vod_n.Value23.ToString(nfBroj)
        DataBox12.Text = vod_n.Value24.ToString(nfBroj)
        DataBox11.Text = vod_n.Value25.ToString(nfBroj)
        DataBox10.Text = vod_n.Value26.ToString(nfBroj)
        DataBox2.Text = vod_n.Value27.ToString(nfBroj)
        DataBox3.Text = vod_n.Value28.ToString(nfBroj)
        DataBox1.Text = vod_n.Value29.ToString(nfBroj)
        DataBox8.Text = vod_n.Value30.ToString(nfBroj)
        DataBox9.Text = vod_n.Value31.ToString(nfBroj)
        DataBox7.Text = vod_n.Value32.ToString(nfBroj)

    End Sub

    Public Sub postaviBotune()

        ' FirstButton is enabled for any SelectedIndex other than 0. That includes -1, which a
        ' ComboBox reports when nothing is selected.
        If OptionCombo28.SelectedIndex <> 0 Then
            FirstButton.Enabled = True
        Else
            FirstButton.Enabled = False
        End If

    End Sub


    Public Sub postaviSlike_opterecenjeGradevina()

        ' Only index 1 takes this branch. Index 0, -1 and every higher index take the Else branch
        ' below.
        If OptionCombo28.SelectedIndex = 1 Then

            With opterecenjaGradevina_Form

                .FcwrPictureBox.Image = ImageResources.BitmapResource51
                .FbcwPictureBox.Image = ImageResources.BitmapResource43
                .FmchPictureBox.Image = ImageResources.BitmapResource47
                .FcyrPictureBox.Image = ImageResources.BitmapResource46

                ' These Tag.ToString calls have no Nothing check, so the three picture boxes and
                ' SileProtuutegGroupBox must already carry a Tag. Each call appends one "-".
                .FcwrPictureBox.Tag = .FcwrPictureBox.Tag.ToString & "-"
                .FbcwPictureBox.Tag = .FbcwPictureBox.Tag.ToString & "-"
                .FmchPictureBox.Tag = .FmchPictureBox.Tag.ToString & "-"
                .SileProtuutegGroupBox.Tag = .SileProtuutegGroupBox.Tag.ToString & "-"

                ' FcyrPictureBox is the one control whose marker is removed in this branch.
                ' Replace strips every "-" in the tag, so "abc--" becomes "abc".
                If .FcyrPictureBox.Tag IsNot Nothing Then
                    .FcyrPictureBox.Tag = .FcyrPictureBox.Tag.ToString.Replace("-", String.Empty)
                End If
            End With

        Else

            ' The else branch mirrors the index-1 branch. It strips markers from FcwrPictureBox,
            ' FbcwPictureBox and SileProtuutegGroupBox, and it marks FcyrPictureBox.
            With opterecenjaGradevina_Form

                .FcwrPictureBox.Image = ImageResources.BitmapResource52
                .FbcwPictureBox.Image = ImageResources.BitmapResource44

                ' The combo text is compared with both the English and the Croatian item text, so
                ' the match works in either interface language.
                If ComboBox16.Text = uVoznomOknuNaVodilicama_msg.item_en Or ComboBox16.Text = uVoznomOknuNaVodilicama_msg.item_hr Then
                    .FmchPictureBox.Image = ImageResources.BitmapResource47
                    ' FmchTextBox is marked only here. The index-1 branch marks FmchPictureBox but
                    ' leaves FmchTextBox alone.
                    .FmchPictureBox.Tag = .FmchPictureBox.Tag.ToString & "-"
                    .FmchTextBox.Tag = .FmchTextBox.Tag.ToString & "-"
                Else
                    ' Any other ComboBox16 text gets a different picture and has the markers
                    ' stripped from both Fmch controls. Each strip is guarded against a Nothing
                    ' Tag.
                    .FmchPictureBox.Image = ImageResources.BitmapResource48
                    If .FmchPictureBox.Tag IsNot Nothing Then .FmchPictureBox.Tag = .FmchPictureBox.Tag.ToString.Replace("-", String.Empty)
                    If .FmchTextBox.Tag IsNot Nothing Then .FmchTextBox.Tag = .FmchTextBox.Tag.ToString.Replace("-", String.Empty)
                End If

                .FcyrPictureBox.Image = ImageResources.BitmapResource45
                If .FcwrPictureBox.Tag IsNot Nothing Then
                    .FcwrPictureBox.Tag = .FcwrPictureBox.Tag.ToString.Replace("-", String.Empty)
                End If
                If .FbcwPictureBox.Tag IsNot Nothing Then
                    .FbcwPictureBox.Tag = .FbcwPictureBox.Tag.ToString.Replace("-", String.Empty)
                End If
                ' This append has no Nothing guard, unlike the removals around it, so
                ' FcyrPictureBox must already have a Tag.
                .FcyrPictureBox.Tag = .FcyrPictureBox.Tag.ToString & "-"
                If .SileProtuutegGroupBox.Tag IsNot Nothing Then
                    .SileProtuutegGroupBox.Tag = .SileProtuutegGroupBox.Tag.ToString.Replace("-", String.Empty)
                End If
            End With

        End If

    End Sub

    Public Sub postaviSlikeUtora()

        ' The checks run in a fixed priority order: RadioButton19, then OptionButton01, then
        ' RadioButton18, OptionButton02 and OptionButton03. The first checked control decides the
        ' picture.
        If RadioButton19.Checked Then

            pb_utoriOkvira.Image = ImageResources.BitmapResource98

        Else

            If OptionButton01.Checked = True Then

                pb_utoriOkvira.Image = ImageResources.BitmapResource97

            Else

                ' This chain has no final Else. If none of the five controls is checked,
                ' pb_utoriOkvira keeps the image it already had.
                If RadioButton18.Checked = True Then

                    pb_utoriOkvira.Image = ImageResources.BitmapResource109
                ElseIf OptionButton02.Checked = True Then

                    pb_utoriOkvira.Image = ImageResources.BitmapResource110

                ElseIf OptionButton03.Checked = True Then

                    pb_utoriOkvira.Image = ImageResources.BitmapResource111

                End If

            End If

        End If


    End Sub

    Public Sub postaviSlike_bazaCyl()


        ' RadioButton3 wins over RadioButton2, and RadioButton2 wins over RadioButton1. When none
        ' of them is checked, PictureBox1 keeps its current image.
        If RadioButton3.Checked = True Then
            PictureBox1.Image = ImageResources.BitmapResource99
        Else
            If RadioButton2.Checked = True Then

                PictureBox1.Image = ImageResources.BitmapResource100
            Else

                If RadioButton1.Checked = True Then
                    PictureBox1.Image = ImageResources.BitmapResource119

                End If

            End If

        End If

    End Sub


End Class
