' Sets which input boxes and labels on this form are in use, seeds default values, picks pictures,
' and keeps matching controls on OutputForm and izracunVodilice_Form in step, all driven by this
' form's combo boxes, radio buttons and check boxes. A control is taken out of use by an
' InputValidator.ApplyEnabledState call and by appending a marker string from StringLookup to a
' Tag. It is brought back by the opposite call and by removing that marker from the Tag with
' Replace. Two fields hold selector indexes that are cleared on the switch to free text, so they
' can be restored on the switch back. Each of the three report-slot methods ties one radio button,
' three text boxes, a Tag and a numbered case on izracunVodilice_Form together.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Holds SelectorOne's SelectedIndex, saved by postaviKorDefVodilice_cr just before it clears
    ''' the selection for free-text entry. It is read back only when no item is selected on the
    ''' return to list mode, and it starts at 0.
    ''' </summary>
    Private _activeMode As Integer
    ''' <summary>
    ''' Holds SelectorFour's SelectedIndex, saved and restored by postaviKorDefVodilice_cwr in the
    ''' same way.
    ''' </summary>
    Private _lastMode As Integer

    ''' <summary>
    ''' Acts only when GetOptionCombo28 has index 1. DataRadioButton3, then DataRadioButton2, then
    ''' neither picks one of three layouts. Boxes seeded from index 1 of the ModelData arrays form
    ''' one group and boxes seeded from index 2 form another. DataRadioButton2 handles the first
    ''' group exactly as the last branch does, and leaves the second group as DataRadioButton3
    ''' leaves it.
    ''' </summary>
    Public Sub postaviKlipove()
        If GetOptionCombo28.SelectedIndex = 1 Then
            If DataRadioButton3.Checked Then
                InputValidator.ApplyEnabledState(InputBox062, False, True)
                InputValidator.ApplyEnabledState(tbDin3, False, True)
                InputValidator.ApplyEnabledState(InputBox092, False, True)
                InputValidator.ApplyEnabledState(InputBox082, False, True)
                InputValidator.ApplyEnabledState(InputBox122, False, True)
                InputValidator.ApplyEnabledState(InputBox11, False, True)
                ' InputBox19 and GetValueBox06 are the only calls in this branch that pass False
                ' as the last argument; every other box here gets (False, True).
                InputValidator.ApplyEnabledState(InputBox19, False, False)
                InputValidator.ApplyEnabledState(InputBox17, False, True)
                InputValidator.ApplyEnabledState(InputBox15, False, True)
                InputValidator.ApplyEnabledState(GetValueBox06, False, False)
                GetValueLabel12.Enabled = True
                GetValueLabel13.Enabled = True
                InputValidator.ApplyEnabledState(GetValueBox05, False, True)
                GetValueLabel10.Enabled = False
                GetValueLabel11.Enabled = False
                InputValidator.ApplyEnabledState(InputTextBox16, False, True)
                InfoLabel26.Enabled = False
                GetValueLabel01.Enabled = False
                InfoLabel112.Enabled = False
                InfoLabel102.Enabled = False
                OutputForm.cbdop1.Enabled = False
                OutputForm.cbdop2.Enabled = False

                ' Appends the marker to the Tags of six OutputForm controls; the other branches
                ' strip it with Replace, which removes every occurrence in one call. ToString is
                ' called on each Tag without a check, so all six Tags must already be set.
                OutputForm.RBalocr_dopuno.Tag = OutputForm.RBalocr_dopuno.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.cball_dop.Tag = OutputForm.cball_dop.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.tcball_dop.Tag = OutputForm.tcball_dop.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.cbdoplogu2.Tag = OutputForm.cbdoplogu2.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.tcbalo_dop.Tag = OutputForm.tcbalo_dop.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.cbalo_dop.Tag = OutputForm.cbalo_dop.Tag.ToString() & StringLookup.GetString(-457109450)

                InputValidator.ApplyEnabledState(InputBox16, False, True)
                InputValidator.ApplyEnabledState(InputBox142, False, True)
            ElseIf DataRadioButton2.Checked Then
                ' A default is written only when the matching ModelData entry is exactly 0, so a
                ' nonzero value survives the switch, while ApplyEnabledState runs either way.
                ' Double.ToString follows the current culture, so the text is "0.01" or "0,01"
                ' depending on the decimal separator.
                If ModelData.ks(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox062, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox062, True, False)
                ' The back colour is set after both validator calls, so Window is the colour that
                ' stays, whatever those calls chose.
                InputBox062.BackColor = SystemColors.Window
                InputValidator.ApplyEnabledState(tbDin3, False, True)

                If ModelData.kt(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox092, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox092, True, False)
                InputBox092.BackColor = SystemColors.Window
                InputValidator.ApplyEnabledState(InputBox082, False, True)

                If ModelData.ku(1) = 0 Then
                    ' The InputBox122 and InputBox11 defaults are negative (-0.01), unlike the
                    ' positive 0.01 used for every other guide value.
                    InputValidator.SetTextAndBackColor(InputBox122, (-0.01).ToString())
                End If
                ' InputBox122 gets no ApplyEnabledState call in this branch, only the back colour,
                ' so its enabled state stays as an earlier call left it.
                InputBox122.BackColor = SystemColors.Window
                InputValidator.ApplyEnabledState(InputBox11, False, True)

                InputValidator.ApplyEnabledState(InputBox19, False, False)
                InputValidator.ApplyEnabledState(GetValueBox06, False, False)
                GetValueLabel12.Enabled = True
                GetValueLabel13.Enabled = True

                If ModelData.kv(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox17, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox17, False, False)
                InputValidator.ApplyEnabledState(GetValueBox05, False, False)
                ' These labels, InfoLabel112 and OutputForm.cbdop1 go with the first group and are
                ' on here as in the last branch. InfoLabel26, GetValueLabel01, InfoLabel102 and
                ' cbdop2 stay off until the last branch.
                GetValueLabel10.Enabled = True
                GetValueLabel11.Enabled = True
                InputValidator.ApplyEnabledState(InputBox15, False, True)
                InputValidator.ApplyEnabledState(InputTextBox16, False, True)
                InfoLabel26.Enabled = False
                GetValueLabel01.Enabled = False
                InfoLabel112.Enabled = True
                InfoLabel102.Enabled = False
                OutputForm.cbdop1.Enabled = True
                OutputForm.cbdop2.Enabled = False

                If ModelData.kw(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox16, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox16, True, False)
                InputBox16.BackColor = SystemColors.Window
                InputValidator.ApplyEnabledState(InputBox142, False, True)

                ' Splits the six Tags: cball_dop, tcbalo_dop and cbalo_dop keep or gain the
                ' marker, while RBalocr_dopuno, tcball_dop and cbdoplogu2 lose it.
                OutputForm.cball_dop.Tag = OutputForm.cball_dop.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.RBalocr_dopuno.Tag = OutputForm.RBalocr_dopuno.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.tcball_dop.Tag = OutputForm.tcball_dop.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.cbdoplogu2.Tag = OutputForm.cbdoplogu2.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.tcbalo_dop.Tag = OutputForm.tcbalo_dop.Tag.ToString() & StringLookup.GetString(-457109450)
                OutputForm.cbalo_dop.Tag = OutputForm.cbalo_dop.Tag.ToString() & StringLookup.GetString(-457109450)
            Else
                ' Seeds and handles both groups. Each index-2 box sits next to its index-1
                ' partner; for example, tbDin3 is checked against ks(2) right after InputBox062
                ' against ks(1).
                If ModelData.ks(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox062, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox062, True, False)
                InputBox062.BackColor = SystemColors.Window

                If ModelData.ks(2) = 0 Then
                    InputValidator.SetTextAndBackColor(tbDin3, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(tbDin3, True, False)
                tbDin3.BackColor = SystemColors.Window

                If ModelData.kt(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox092, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox092, True, False)
                InputBox092.BackColor = SystemColors.Window

                If ModelData.kt(2) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox082, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox082, True, False)
                InputBox082.BackColor = SystemColors.Window

                ' As in the previous branch, both boxes seeded from ku are only given a value and
                ' a colour, with no ApplyEnabledState call.
                If ModelData.ku(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox122, (-0.01).ToString())
                End If
                InputBox122.BackColor = SystemColors.Window

                If ModelData.ku(2) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox11, (-0.01).ToString())
                End If
                InputBox11.BackColor = SystemColors.Window

                If ModelData.kv(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox17, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox17, False, False)
                InputValidator.ApplyEnabledState(GetValueBox05, False, False)
                GetValueLabel10.Enabled = True
                GetValueLabel11.Enabled = True

                If ModelData.kv(2) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox15, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox15, False, False)
                ' InputTextBox16 gets (False, False) here, as InputBox15 and InputBox17 do, and
                ' the four labels that stay off in the DataRadioButton2 layout are switched on.
                InputValidator.ApplyEnabledState(InputTextBox16, False, False)
                InfoLabel26.Enabled = True
                GetValueLabel01.Enabled = True
                InfoLabel112.Enabled = True
                InfoLabel102.Enabled = True
                OutputForm.cbdop1.Enabled = True
                OutputForm.cbdop2.Enabled = True

                If ModelData.kw(1) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox16, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox16, True, False)
                InputBox16.BackColor = SystemColors.Window

                If ModelData.kw(2) = 0 Then
                    InputValidator.SetTextAndBackColor(InputBox142, (0.01).ToString())
                End If
                InputValidator.ApplyEnabledState(InputBox142, True, False)
                InputBox142.BackColor = SystemColors.Window

                ' Every one of the six OutputForm Tags loses the marker in this branch, which
                ' undoes both earlier layouts.
                OutputForm.RBalocr_dopuno.Tag = OutputForm.RBalocr_dopuno.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.cball_dop.Tag = OutputForm.cball_dop.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.tcball_dop.Tag = OutputForm.tcball_dop.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.cbdoplogu2.Tag = OutputForm.cbdoplogu2.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.tcbalo_dop.Tag = OutputForm.tcbalo_dop.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
                OutputForm.cbalo_dop.Tag = OutputForm.cbalo_dop.Tag.ToString().Replace(StringLookup.GetString(-457109450), String.Empty)
            End If
        End If
    End Sub

    ''' <summary>
    ''' When SelectorTwo has index 1, tocz_cr shows one of three bitmaps chosen by SelectorOne's
    ''' index, and PicturePrimary is disabled. Any other SelectorTwo index, -1 for no selection
    ''' included, shows BitmapResource116 and re-enables PicturePrimary.
    ''' </summary>
    Public Sub postaviSlike_cr()
        If SelectorTwo.SelectedIndex.Equals(1) Then
            ' The thresholds split SelectorOne's index into 0–2, 3–4 and 5 upward. For example,
            ' index 4 fails < 3, passes < 5, and gets BitmapResource113. An index of -1 passes < 3
            ' and gets BitmapResource112.
            If SelectorOne.SelectedIndex < 3 Then
                tocz_cr.Image = ImageResources.BitmapResource112
            ElseIf SelectorOne.SelectedIndex < 5 Then
                tocz_cr.Image = ImageResources.BitmapResource113
            Else
                tocz_cr.Image = ImageResources.BitmapResource114
            End If
            PicturePrimary.Enabled = False
        Else
            tocz_cr.Image = ImageResources.BitmapResource116
            PicturePrimary.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Makes the same choice as postaviSlike_cr, with SelectorThree as the switch, SelectorFour's
    ''' index choosing the bitmap, GetImageBox3 showing it and GetImageBox1 as the control that is
    ''' disabled.
    ''' </summary>
    Public Sub postaviSlike_cwr()
        If SelectorThree.SelectedIndex.Equals(1) Then
            If SelectorFour.SelectedIndex < 3 Then
                GetImageBox3.Image = ImageResources.BitmapResource112
            ElseIf SelectorFour.SelectedIndex < 5 Then
                GetImageBox3.Image = ImageResources.BitmapResource113
            Else
                GetImageBox3.Image = ImageResources.BitmapResource114
            End If
            GetImageBox1.Enabled = False
        Else
            GetImageBox3.Image = ImageResources.BitmapResource116
            GetImageBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' GetCheckBox08 is consulted only when GetOptionCombo28 has index 0: BitmapResource33 when
    ''' checked, BitmapResource34 otherwise. Every other index, -1 included, shows BitmapResource53.
    ''' </summary>
    Public Sub postaviSlike_vrstaDizala()
        If GetOptionCombo28.SelectedIndex = 0 Then
            If GetCheckBox08.Checked = True Then
                GetImageBox26.Image = ImageResources.BitmapResource33
            Else
                GetImageBox26.Image = ImageResources.BitmapResource34
            End If
        Else
            GetImageBox26.Image = ImageResources.BitmapResource53
        End If
    End Sub


    ''' <summary>
    ''' Switches SelectorOne between preset sizes (DropDownList) and free text (Simple). In
    ''' free-text mode the guide-rail form's car guide type combo is disabled.
    ''' </summary>
    Public Sub postaviKorDefVodilice_cr()

        If OptionTwo.Checked = True Then
            izracunVodilice_Form.GetModeCombo.Enabled = False

            SelectorOne.DropDownStyle = ComboBoxStyle.Simple
            ' The index is saved before SelectedIndex is set to -1; swapping the two lines would
            ' store -1 and lose the selection.
            _activeMode = SelectorOne.SelectedIndex
            SelectorOne.SelectedIndex = -1
            SelectorOne.Text = String.Empty

            ' The partner combo becomes an editable DropDown with empty text, while staying
            ' disabled from the first line of this branch.
            izracunVodilice_Form.GetModeCombo.DropDownStyle = ComboBoxStyle.DropDown
            izracunVodilice_Form.GetModeCombo.Text = String.Empty

            enableDimvod_cr()
        Else
            ' SelectorOne.Enabled is set True only on this path; the free-text path leaves it as
            ' it was.
            SelectorOne.Enabled = True
            SelectorOne.DropDownStyle = ComboBoxStyle.DropDownList
            izracunVodilice_Form.GetModeCombo.DropDownStyle = ComboBoxStyle.DropDownList
            izracunVodilice_Form.GetModeCombo.Enabled = True

            ' The saved index comes back only when nothing is selected, so a selection made
            ' meanwhile wins. Restoring it before updateDimensions_cr keeps -1 from being passed
            ' there.
            If SelectorOne.SelectedIndex < 0 Then SelectorOne.SelectedIndex = _activeMode
            updateDimensions_cr(SelectorTwo.SelectedIndex, SelectorOne.SelectedIndex)

            disableDimvod_cr()
        End If

    End Sub

    ''' <summary>
    ''' Mirrors postaviKorDefVodilice_cr, using OptionFour, SelectorFour,
    ''' izracunVodilice_Form.GetMaterialCombo and _lastMode, and calls the _cwr dimension routines.
    ''' </summary>
    Public Sub postaviKorDefVodilice_cwr()

        If OptionFour.Checked = True Then
            izracunVodilice_Form.GetMaterialCombo.Enabled = False

            SelectorFour.DropDownStyle = ComboBoxStyle.Simple
            ' This must come before SelectedIndex is set to -1, or the saved value would be -1.
            _lastMode = SelectorFour.SelectedIndex
            SelectorFour.SelectedIndex = -1
            SelectorFour.Text = String.Empty

            izracunVodilice_Form.GetMaterialCombo.DropDownStyle = ComboBoxStyle.DropDown
            izracunVodilice_Form.GetMaterialCombo.Text = String.Empty

            enableDimvod_cwr()
        Else
            SelectorFour.Enabled = True
            SelectorFour.DropDownStyle = ComboBoxStyle.DropDownList
            izracunVodilice_Form.GetMaterialCombo.DropDownStyle = ComboBoxStyle.DropDownList
            izracunVodilice_Form.GetMaterialCombo.Enabled = True

            ' Restores the index first so updateDimensions_cwr receives SelectorThree's index and
            ' a valid SelectorFour index.
            If SelectorFour.SelectedIndex < 0 Then SelectorFour.SelectedIndex = _lastMode
            updateDimensions_cwr(SelectorThree.SelectedIndex, SelectorFour.SelectedIndex)

            disableDimvod_cwr()
        End If

    End Sub

    ''' <summary>
    ''' If baremJedanUlaz returns False, bezVi180 is forced on, so the test below then always takes
    ''' its first branch. Setting Checked raises CheckedChanged whenever the value actually changes.
    ''' </summary>
    Private Sub ApplyReportSlot0()
        If baremJedanUlaz() Then
            postaviSlikeUlaza()
        Else
            bezVi180.Checked = True
        End If

        If bezVi180.Checked = True Then
            ' This branch enables the three boxes with (True, False), removes the marker from the
            ' panel Tag, drops case 0 from the report, and calls the three handlers directly with
            ' a new EventArgs, as if the boxes had raised events.
            InputValidator.ApplyEnabledState(NinthTextBox, True, False)
            InputValidator.ApplyEnabledState(dim180va, True, False)
            InputValidator.ApplyEnabledState(dim180ra, True, False)

            ' The Tag is checked for Nothing here, but the other branch calls ToString on it
            ' directly, so pnlVi180.Tag must be set before that branch runs.
            If pnlVi180.Tag IsNot Nothing Then
                pnlVi180.Tag = pnlVi180.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            End If

            ' Slot 0 here matches postaviSlucajUReport(0) in the other branch; ApplyReportSlot1
            ' and ApplyReportSlot2 use slots 1 and 2.
            izracunVodilice_Form.makniSlucajIzReporta(0)
            ApplyHtFirst(NinthTextBox, New System.EventArgs)
            ApplyHgFirst(dim180va, New System.EventArgs)
            ApplyHhFirst(dim180ra, New System.EventArgs)

        Else
            InputValidator.ApplyEnabledState(NinthTextBox, False, True)
            InputValidator.ApplyEnabledState(dim180va, False, True)
            InputValidator.ApplyEnabledState(dim180ra, False, True)

            ' Appends the marker once per run of this branch and puts case 0 back into the report.
            pnlVi180.Tag = pnlVi180.Tag.ToString() & StringLookup.GetString(-457109450)
            izracunVodilice_Form.postaviSlucajUReport(0)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as ApplyReportSlot0, with bezVi360, SeventhTextBox, dim360va, dim360ra, pnlVi360,
    ''' the Second handlers and slot 1.
    ''' </summary>
    Private Sub ApplyReportSlot1()
        If baremJedanUlaz() Then
            postaviSlikeUlaza()
        Else
            bezVi360.Checked = True
        End If

        If bezVi360.Checked = True Then
            InputValidator.ApplyEnabledState(SeventhTextBox, True, False)
            InputValidator.ApplyEnabledState(dim360va, True, False)
            InputValidator.ApplyEnabledState(dim360ra, True, False)

            If pnlVi360.Tag IsNot Nothing Then
                pnlVi360.Tag = pnlVi360.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            End If

            izracunVodilice_Form.makniSlucajIzReporta(1)
            ApplyHtSecond(SeventhTextBox, New System.EventArgs)
            ApplyHgSecond(dim360va, New System.EventArgs)
            ApplyHhSecond(dim360ra, New System.EventArgs)
        Else
            InputValidator.ApplyEnabledState(SeventhTextBox, False, True)
            InputValidator.ApplyEnabledState(dim360va, False, True)
            InputValidator.ApplyEnabledState(dim360ra, False, True)

            ' pnlVi360.Tag gets ToString with no Nothing check, unlike the branch above, so it
            ' must already be set.
            pnlVi360.Tag = pnlVi360.Tag.ToString() & StringLookup.GetString(-457109450)
            izracunVodilice_Form.postaviSlucajUReport(1)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as ApplyReportSlot0, with bezHr360, SixthTextBox, dimhrva360, dimhrra360,
    ''' Section05, the Third handlers and slot 2.
    ''' </summary>
    Private Sub ApplyReportSlot2()
        If baremJedanUlaz() Then
            postaviSlikeUlaza()
        Else
            bezHr360.Checked = True
        End If

        If bezHr360.Checked = True Then
            InputValidator.ApplyEnabledState(SixthTextBox, True, False)
            InputValidator.ApplyEnabledState(dimhrva360, True, False)
            InputValidator.ApplyEnabledState(dimhrra360, True, False)

            If Section05.Tag IsNot Nothing Then
                Section05.Tag = Section05.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            End If

            izracunVodilice_Form.makniSlucajIzReporta(2)
            ApplyHtThird(SixthTextBox, New System.EventArgs)
            ApplyHgThird(dimhrva360, New System.EventArgs)
            ApplyHhThird(dimhrra360, New System.EventArgs)
        Else
            InputValidator.ApplyEnabledState(SixthTextBox, False, True)
            InputValidator.ApplyEnabledState(dimhrva360, False, True)
            InputValidator.ApplyEnabledState(dimhrra360, False, True)

            ' Section05.Tag must already be set here, since ToString is called on it without the
            ' Nothing check used in the branch above.
            Section05.Tag = Section05.Tag.ToString() & StringLookup.GetString(-457109450)
            izracunVodilice_Form.postaviSlucajUReport(2)
        End If
    End Sub

End Class
