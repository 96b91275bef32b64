' Keeps the form's controls and the shared ModelData consistent after a user choice. Most methods
' read radio buttons, check boxes or combo text, switch dependent inputs and labels on or off
' through InputValidator.ApplyEnabledState, and write derived numbers into ModelData before
' echoing them back into text boxes formatted with nfBroj. The dep_ methods mostly hold no logic
' of their own: they hand one or more recalculation routines to ModelData.oznaciDoKraja in a fixed
' order, so the order inside them is part of their meaning. Some results cross form boundaries,
' into izracunVodilice_Form's report cases, izracunPogonUzadTrakcija_Form's sfMinEn81TextBox and
' the Tag string of nazivReport_TextBox. UpdateIxValue and UpdateRamStagesAndGuiding produce
' values that RecalculateTotals and postavi_Prh_dPh read, so those pairs must run in that order.
Partial Public Class podaciDizalo_Form
    Inherits Form

    Private Sub ApplyInputModeState()
        '***********  GRANJE  **********
        If baremJedanUlaz() Then
            postaviSlikeUlaza()
        Else
            jedinicni_RadioButton.Checked = True
        End If
        ' The two branches mirror each other: the three boxes, the uzTag marker in the report Tag
        ' and report case 3 on izracunVodilice_Form are all switched together, so a change to one
        ' side needs the same change on the other.
        If jedinicni_RadioButton.Checked Then
            '------------------------------------------------------------------------
            Call InputValidator.ApplyEnabledState(FifthTextBox, True, False)
            Call InputValidator.ApplyEnabledState(dq_TextBox, True, False)
            Call InputValidator.ApplyEnabledState(dX_TextBox, True, False)
            '-----------------------------------------------------------------------------------------------
            If Not Me.nazivReport_TextBox.Tag Is Nothing Then
                ' Replace removes every occurrence of uzTag, so if the other branch appended it
                ' several times, one pass here strips all copies.
                Me.nazivReport_TextBox.Tag = Me.nazivReport_TextBox.Tag.ToString.Replace(uzTag, String.Empty)
            End If
            Call izracunVodilice_Form.makniSlucajIzReporta(3)
            ' The three Apply handlers are called directly with a fresh EventArgs, as if the
            ' re-enabled boxes had raised their own events, so their current text is processed
            ' again after being unlocked.
            Call ApplyHtFourth(FifthTextBox, New EventArgs())
            Call ApplyHgFourth(dq_TextBox, New EventArgs())
            Call ApplyHhFourth(dX_TextBox, New EventArgs())
        Else
            '------------------------------------------------------------------------
            Call InputValidator.ApplyEnabledState(FifthTextBox, False, True)
            Call InputValidator.ApplyEnabledState(dq_TextBox, False, True)
            Call InputValidator.ApplyEnabledState(dX_TextBox, False, True)
            '-----------------------------------------------------------------------------------------------
            Me.nazivReport_TextBox.Tag = Me.nazivReport_TextBox.Tag.ToString & uzTag
            Call izracunVodilice_Form.postaviSlucajUReport(3)
        End If
    End Sub

    ''' <summary>
    ''' Nt counts how many of the four radio buttons are checked, so it ranges from 0 to 4, and the
    ''' allowed range for Nt_kor is then derived from Ntp and Nt.
    ''' </summary>
    Private Sub RecalculateTotals()
        ModelData.Nt = 0
        If pogonE_RadioButton.Checked Then
            ModelData.Nt += 1
        End If
        If pogonT3_RadioButton.Checked Then
            ModelData.Nt += 1
        End If
        If pogonT1_RadioButton.Checked Then
            ModelData.Nt += 1
        End If
        If jedinicni_RadioButton.Checked Then
            ModelData.Nt += 1
        End If

        'korekcija
        If ModelData.Ntp >= 2 Then
            ' When Ntp is below 2, _minimumCount is not touched and keeps whatever value it held
            ' before this call.
            ModelData._minimumCount = ModelData.Ntp
        End If

        ' Example: Ntp = 2 with pogonE and jedinicni checked gives Nt = 2, so the bounds passed
        ' below are 2 and 4; with nothing checked, Nt = 0 and the maximum becomes 0.
        ModelData._maximumCount = ModelData.Ntp * ModelData.Nt

        ' The value returned for GetInputBox02 under these bounds is stored in Nt_kor and then
        ' written back, so the box always shows what the model holds.
        Dim Pg As UInteger = InputValidator.ValidateUIntControl(GetInputBox02, ModelData._minimumCount, ModelData._maximumCount, True)
        ModelData.Nt_kor = Pg
        GetInputBox02.Text = ModelData.Nt_kor.ToString

    End Sub

    ''' <summary>
    ''' The allowed l_cr range is 20 to 250 times IminCr. For example, IminCr = 4 gives 80 to 1000.
    ''' </summary>
    Private Sub UpdateLCrRange()
        ModelData._lCrMin = ModelData.IminCr * 20
        ModelData._lCrMax = ModelData.IminCr * 250

        ' Out-of-range values go to the maximum, not to the nearest bound. With IminCr = 4, l_cr = 50
        ' becomes 1000, not 80.
        If (ModelData._lCr < ModelData._lCrMin) Or (ModelData._lCr > ModelData._lCrMax) Then
            ModelData._lCr = ModelData._lCrMax
        End If
        ' The box is rewritten even when _lCr was already in range, so it also normalises the
        ' displayed number to the nfBroj format.
        FieldFour.Text = ModelData._lCr.ToString(nfBroj)
    End Sub

    ''' <summary>
    ''' This follows the same rule as UpdateLCrRange, applied to _lCwr and scaled by IminCwr.
    ''' </summary>
    Private Sub UpdateLCwrRange()
        ModelData._lCwrMin = ModelData.IminCwr * 20
        ModelData._lCwrMax = ModelData.IminCwr * 250

        ' Example: IminCwr = 3 gives a range of 60 to 750, and both 50 and 800 become 750.
        If (ModelData._lCwr < ModelData._lCwrMin) Or (ModelData._lCwr > ModelData._lCwrMax) Then
            ModelData._lCwr = ModelData._lCwrMax
        End If
        FieldFive.Text = ModelData._lCwr.ToString(nfBroj)
    End Sub

    ''' <summary>
    ''' Only indices 1 and 2 enable the check box; any other index, including -1 when nothing is
    ''' selected, disables it.
    ''' </summary>
    Private Sub UpdateDependentCheckbox()
        If SelectionComboBox.SelectedIndex = 1 Or SelectionComboBox.SelectedIndex = 2 Then
            promjenaSmjeraUzeta_CheckBox.Enabled = True
        Else
            promjenaSmjeraUzeta_CheckBox.Enabled = False
            ' Clearing Checked as well as disabling it means no checked value survives while the
            ' user cannot see or change it.
            promjenaSmjeraUzeta_CheckBox.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' OptionCheckBox02 governs the whole section and GetCheckBox1 only a sub-group inside it; when
    ''' the outer box is off, the sub-group is disabled explicitly whatever GetCheckBox1's state is.
    ''' </summary>
    Private Sub ToggleSectionControls()
        If OptionCheckBox02.Checked Then
            '**********************************************************************************
            GetCheckBox1.Enabled = True
            GetStatusLabel22.Enabled = True
            GetStatusLabel25.Enabled = True
            GetStatusLabel23.Enabled = True
            InfoLabel17.Enabled = True
            '----------------------------------------------------------------------------------
            If GetCheckBox1.Checked Then
                '**********************************************************************************
                rkG_TextBox.Enabled = True
                '**********************************************************************************
                Call InputValidator.ApplyEnabledState(InputTextBox02, True, False)
                Call InputValidator.ApplyEnabledState(GetInputBox52, True, False)
                Call InputValidator.ApplyEnabledState(GetInputBox54, True, False)
                Call InputValidator.ApplyEnabledState(GetInputBox48, True, False)
                '**********************************************************************************
                InfoLabel02.Enabled = True
                GetStatusLabel53.Enabled = True
                InfoLabel01.Enabled = True
                GetStatusLabel50.Enabled = True
                GetStatusLabel51.Enabled = True
                GetStatusLabel49.Enabled = True
                GetStatusLabel47.Enabled = True
                '**********************************************************************************
            Else
                '**********************************************************************************
                rkG_TextBox.Enabled = False
                '**********************************************************************************
                Call InputValidator.ApplyEnabledState(InputTextBox02, False, True)
                Call InputValidator.ApplyEnabledState(GetInputBox52, False, True)
                Call InputValidator.ApplyEnabledState(GetInputBox54, False, True)
                Call InputValidator.ApplyEnabledState(GetInputBox48, False, True)
                '**********************************************************************************
                InfoLabel02.Enabled = False
                GetStatusLabel53.Enabled = False
                InfoLabel01.Enabled = False
                GetStatusLabel50.Enabled = False
                GetStatusLabel51.Enabled = False
                GetStatusLabel49.Enabled = False
                GetStatusLabel47.Enabled = False
                '**********************************************************************************
            End If
            '----------------------------------------------------------------------------------
            Call InputValidator.ApplyEnabledState(InputTextBox11, True, False)
            Call InputValidator.ApplyEnabledState(GetInputBox21, True, False)
            '----------------------------------------------------------------------------------
        Else
            '**********************************************************************************
            GetCheckBox1.Enabled = False
            ' GetCheckBox1 is only disabled here, not unchecked; the sub-group controls that it
            ' would otherwise govern are switched off directly below.
            Call ResetFiGroup()
            '**********************************************************************************
            Call InputValidator.ApplyEnabledState(InputTextBox11, False, True)
            Call InputValidator.ApplyEnabledState(GetInputBox21, False, True)
            '**********************************************************************************
            Call InputValidator.ApplyEnabledState(InputTextBox02, False, True)
            Call InputValidator.ApplyEnabledState(GetInputBox52, False, True)
            Call InputValidator.ApplyEnabledState(GetInputBox54, False, True)
            Call InputValidator.ApplyEnabledState(GetInputBox48, False, True)
            '**********************************************************************************
            InfoLabel02.Enabled = False
            GetStatusLabel53.Enabled = False
            InfoLabel01.Enabled = False
            GetStatusLabel50.Enabled = False
            GetStatusLabel51.Enabled = False
            GetStatusLabel49.Enabled = False
            GetStatusLabel47.Enabled = False
            '**********************************************************************************
            rkG_TextBox.Enabled = False
            GetStatusLabel22.Enabled = False
            GetStatusLabel25.Enabled = False
            GetStatusLabel23.Enabled = False
            InfoLabel17.Enabled = False
            '----------------------------------------------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' Two ropes (nr = 2) give 16; any other nr, including 0, gives 12.
    ''' </summary>
    Private Sub UpdateSfMinEn81()
        If ModelData.nr = 2 Then
            ModelData._sfMinEn81 = 16
        Else
            ModelData._sfMinEn81 = 12
        End If
        ' The result goes to a text box on izracunPogonUzadTrakcija_Form, not on this form.
        With izracunPogonUzadTrakcija_Form
            Call InputValidator.SetTextAndBackColor(.sfMinEn81TextBox, ModelData._sfMinEn81.ToString)
        End With
    End Sub

    ''' <summary>
    ''' Ntp is 1 when GetOptionButton05 is checked and 2 otherwise. RecalculateTotals reads Ntp for
    ''' its bounds, so those bounds are out of date until RecalculateTotals runs again after this.
    ''' </summary>
    Private Sub UpdateIxValue()
        If GetOptionButton05.Checked Then
            ModelData.Ntp = 1
        Else
            ModelData.Ntp = 2
        End If
        Call InputValidator.SetTextAndBackColor(ix_TextBox, ModelData.Ntp.ToString)
    End Sub

    Private Sub UpdateRamStagesAndGuiding()
        ' The combo text is compared with both item_en and item_hr so the indirect choice is
        ' recognised in either language.
        If GetOptionCombo27.Text = indirektni_msg.item_en Or GetOptionCombo27.Text = indirektni_msg.item_hr Then
            ' The indirect selection forces DataRadioButton3 and OptionCheck01 on and locks them,
            ' together with the other two radio buttons.
            DataRadioButton3.Checked = True
            DataRadioButton3.Enabled = False
            DataRadioButton2.Enabled = False
            DataRadioButton1.Enabled = False

            OptionCheck01.Checked = True
            OptionCheck01.Enabled = False
        Else
            DataRadioButton3.Enabled = True
            DataRadioButton2.Enabled = True
            DataRadioButton1.Enabled = True
            ' Outside the indirect case, DataRadioButton3 still forces OptionCheck01 on; with
            ' either of the other two radio buttons, OptionCheck01 is unlocked and keeps its
            ' previous Checked value.
            If DataRadioButton3.Checked Then
                OptionCheck01.Checked = True
                OptionCheck01.Enabled = False
            Else
                OptionCheck01.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The indirect selection pins DataComboBox1 to index 1 and locks it; otherwise the current
    ''' index is kept and the user can change it.
    ''' </summary>
    Private Sub UpdateSelectorIndex()
        If GetOptionCombo27.Text = indirektni_msg.item_en Or GetOptionCombo27.Text = indirektni_msg.item_hr Then
            DataComboBox1.SelectedIndex = 1
            DataComboBox1.Enabled = False
        Else
            DataComboBox1.Enabled = True
        End If

        ' Text is copied from the selected item, and an index of -1 yields empty text rather than
        ' indexing Items with -1, which would throw.
        If DataComboBox1.SelectedIndex >= 0 Then
            DataComboBox1.Text = DataComboBox1.Items(DataComboBox1.SelectedIndex).ToString
        Else
            DataComboBox1.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' The second block overrides the tbDph state set by the first, so tbDph ends up
    ''' enabled only for the indirect selection. Keep the two blocks in this order.
    ''' </summary>
    Public Sub postavi_Prh_dPh()
        '*************************************************************************
        If OptionCheck01.Checked Then
            ' ApplyJgInput is rerun on PotrA_ctrl right after it is unlocked so its current text
            ' is handled as a fresh entry.
            Call InputValidator.ApplyEnabledState(PotrA_ctrl, True, False)
            InfoLabel092.Enabled = True
            InfoLabel082.Enabled = True
            Call ApplyJgInput(PotrA_ctrl, New EventArgs())
            Call InputValidator.ApplyEnabledState(tbDph, True, False)
            InfoLabel072.Enabled = True
            InfoLabel062.Enabled = True
            ' This runs whenever OptionCheck01 is checked, even if the block below then disables
            ' tbDph.
            Call OnJiValueChanged(tbDph, New EventArgs())
        Else
            ' When OptionCheck01 is off, PotrA_ctrl and labels 092 and 082 stay disabled; tbDph
            ' and labels 072 and 062 are decided again by the block below.
            Call InputValidator.ApplyEnabledState(PotrA_ctrl, False, True)
            InfoLabel092.Enabled = False
            InfoLabel082.Enabled = False
            Call InputValidator.ApplyEnabledState(tbDph, False, True)
            InfoLabel072.Enabled = False
            InfoLabel062.Enabled = False

        End If
        '*************************************************************************

        If GetOptionCombo27.Text = indirektni_msg.item_en Or GetOptionCombo27.Text = indirektni_msg.item_hr Then
            InfoLabel072.Enabled = True
            Call InputValidator.ApplyEnabledState(tbDph, True, False)
            InfoLabel062.Enabled = True
        Else
            InfoLabel072.Enabled = False
            Call InputValidator.ApplyEnabledState(tbDph, False, True)
            InfoLabel062.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike most disables in this class, the second argument to ApplyEnabledState is False in
    ''' both branches here.
    ''' </summary>
    Public Sub postavi_FRcw()
        If OptionThree.Checked Then
            Call InputValidator.ApplyEnabledState(FieldSix, True, False)
        Else
            Call InputValidator.ApplyEnabledState(FieldSix, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as postavi_FRcw, for FieldOne driven by EnableOption.
    ''' </summary>
    Public Sub postavi_FRc()
        If EnableOption.Checked Then
            Call InputValidator.ApplyEnabledState(FieldOne, True, False)

        Else
            Call InputValidator.ApplyEnabledState(FieldOne, False, False)
        End If
    End Sub

    Public Sub postavi_Fp()
        ' _fp is always reset to 0; no control is read.
        ModelData._fp = 0
    End Sub

    ''' <summary>
    ''' GetRadioButton19 is tested first and wins; the others are tried in the order 18, Option03,
    ''' Option02, Option01, and if none is checked the combo is left as it was.
    ''' </summary>
    Public Sub postavi_beta()
        If GetRadioButton19.Checked Then
            '.**********
            GetComboBox03.Enabled = True
            ' The enabled cases select the first item, so GetComboBox03 must hold at least one
            ' item or the Items lookup throws; the disabled cases clear both the selection and the
            ' text.
            GetComboBox03.SelectedIndex = 0
            GetComboBox03.Text = GetComboBox03.Items(GetComboBox03.SelectedIndex).ToString
        Else
            If GetRadioButton18.Checked Then
                '*********
                GetComboBox03.Enabled = False
                GetComboBox03.SelectedIndex = -1
                GetComboBox03.Text = String.Empty
            ElseIf GetOptionButton03.Checked Then
                GetComboBox03.Enabled = True
                GetComboBox03.SelectedIndex = 0
                GetComboBox03.Text = GetComboBox03.Items(GetComboBox03.SelectedIndex).ToString
            ElseIf GetOptionButton02.Checked Then
                GetComboBox03.Enabled = True
                GetComboBox03.SelectedIndex = 0
                GetComboBox03.Text = GetComboBox03.Items(GetComboBox03.SelectedIndex).ToString
            ElseIf GetOptionButton01.Checked Then
                GetComboBox03.Enabled = False
                GetComboBox03.SelectedIndex = -1
                GetComboBox03.Text = String.Empty
            End If
        End If
    End Sub

    Public Sub postavi_gama()
        ' The first item is selected again on every call, discarding the user's choice; the combo
        ' needs at least one item.
        GetComboBox02.SelectedIndex = 0
    End Sub

    Public Sub postavi_dvostrukoOmotavanje_utor_checkbox()
        ' GetCheckBox02 is enabled only with GetOptionButton01; when disabled, its Checked state
        ' is left as it is.
        If GetOptionButton01.Checked Then
            'tu se moze dvostruko omotavanje
            GetCheckBox02.Enabled = True
        Else
            GetCheckBox02.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With GetRadioButton4 checked, the box is unlocked and shows C_cL; otherwise C_cL is set to 0
    ''' before the box is locked.
    ''' </summary>
    Public Sub postaviC_c()
        If GetRadioButton4.Checked Then

            '*****************************************************************
            Call InputValidator.ApplyEnabledState(GetTextBox12, True, False)
            Call InputValidator.SetTextAndBackColor(GetTextBox12, ModelData.C_cL.ToString(nfBroj))
            '------------------------------------------------------------
            GetLabel10.Enabled = True
            GetLabel11.Enabled = True

        Else
            ' Because C_cL is zeroed here, switching GetRadioButton4 back on shows 0, not the
            ' earlier value: C_cL = 5, switch off, switch on, box shows 0 in nfBroj format.
            ModelData.C_cL = 0
            Call InputValidator.ApplyEnabledState(GetTextBox12, False, True)

            '------------------------------------------------------------
            GetLabel10.Enabled = False
            GetLabel11.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' The dep_ methods from here on map a changed input to the ModelData routines that depend on
    ''' it. The cr variants lead to Do37, Do43, Do44 or dep_vireneSmice_MM_1, the cwr variants to
    ''' Do38, Do45, Do46 or Do47.
    ''' </summary>
    Public Sub dep_ixx_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo37)
    End Sub

    Public Sub dep_ixx_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo38)
    End Sub

    Public Sub dep_iyy_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo37)
    End Sub

    Public Sub dep_iyy_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo38)
    End Sub

    ''' <summary>
    ''' Two routines are passed, Do43 first and then dep_vireneSmice_MM_1; the order of the calls
    ''' sets the order of the routines.
    ''' </summary>
    Public Sub dep_lambda_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo43)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_omegaR_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_omegaR_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    Public Sub dep_lambda_cwr()
        ' Do46 is passed before Do45 here, the reverse of their numbering.
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo46)
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    Public Sub dep_A5_cr()
        ' The cr variant ends with dep_vireneSmice_MM_2, whereas dep_A5_cwr below ends with
        ' dep_vireneSmice_MM_4.
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo44)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_2)
    End Sub

    Public Sub dep_A5_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo47)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_4)
    End Sub

    Public Sub dep_vodilica_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_vodilica_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    Public Sub dep_sigmaPerm1_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_sigmaPerm1_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    Public Sub dep_sigmaPerm1e_cr()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_sigmaPerm1e_cwr()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    ''' <summary>
    ''' The centralno case zeroes hm and hn and locks both boxes; the other three mounting cases
    ''' below keep the model values and unlock them.
    ''' </summary>
    Public Sub dep_centralno_RadioButton()
        ModelData.hm = 0
        ModelData.hn = 0
        ' The boxes are written from the model after zeroing so they agree with ModelData.
        InputBox23.Text = ModelData.hm.ToString(nfBroj)
        InputBox22.Text = ModelData.hn.ToString(nfBroj)
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox23, False, False)
        InfoLabel29.Enabled = False
        InfoLabel30.Enabled = False
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox22, False, False)
        InfoLabel272.Enabled = False
        InfoLabel28.Enabled = False
        '------------------------------------------------------------
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf postaviSlikeUlaza)
        ModelData.oznaciDoKraja(AddressOf postaviC_c)
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(GetTextBox72, False, False)
        '------------------------------------------------------------
        ModelData.oznaciDoKraja(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' Unlike centralno, hm and hn keep their values and only their boxes are unlocked and
    ''' refreshed.
    ''' </summary>
    Public Sub dep_ekscentricno_RadioButton()
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox23, True, False)
        InfoLabel29.Enabled = True
        InfoLabel30.Enabled = True
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox22, True, False)
        InfoLabel272.Enabled = True
        InfoLabel28.Enabled = True
        '------------------------------------------------------------

        InputBox23.Text = ModelData.hm.ToString(nfBroj)
        InputBox22.Text = ModelData.hn.ToString(nfBroj)

        ' Here sigmaPgp_ldg_sacr_podaci_fzg is passed before the form updates, and the sequence
        ' ends with dep_vireneSmice_MM_2 rather than MM_1.
        ModelData.oznaciDoKraja(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf postaviSlikeUlaza)
        ModelData.oznaciDoKraja(AddressOf postaviC_c)
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(GetTextBox72, False, False)
        '------------------------------------------------------------
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_2)
    End Sub

    ''' <summary>
    ''' Same sequence as dep_ekscentricno_RadioButton, control by control and routine by routine.
    ''' </summary>
    Public Sub dep_konzolarno_RadioButton()
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox23, True, False)
        InfoLabel29.Enabled = True
        InfoLabel30.Enabled = True
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox22, True, False)
        InfoLabel272.Enabled = True
        InfoLabel28.Enabled = True
        '------------------------------------------------------------

        InputBox23.Text = ModelData.hm.ToString(nfBroj)
        InputBox22.Text = ModelData.hn.ToString(nfBroj)

        ModelData.oznaciDoKraja(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf postaviSlikeUlaza)
        ModelData.oznaciDoKraja(AddressOf postaviC_c)
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(GetTextBox72, False, False)
        '------------------------------------------------------------
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_2)
    End Sub

    ''' <summary>
    ''' Differs from the two cases above: sigmaPgp_ldg_sacr_podaci_fzg is not passed at all,
    ''' GetTextBox72 is enabled, and the sequence ends with dep_vireneSmice_MM_1.
    ''' </summary>
    Public Sub dep_panoramski_RadioButton()
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox23, True, False)
        InfoLabel29.Enabled = True
        InfoLabel30.Enabled = True
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(InputBox22, True, False)
        InfoLabel272.Enabled = True
        InfoLabel28.Enabled = True
        '------------------------------------------------------------

        InputBox23.Text = ModelData.hm.ToString(nfBroj)
        InputBox22.Text = ModelData.hn.ToString(nfBroj)

        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf postaviSlikeUlaza)
        ModelData.oznaciDoKraja(AddressOf postaviC_c)
        '------------------------------------------------------------
        Call InputValidator.ApplyEnabledState(GetTextBox72, True, False)
        '------------------------------------------------------------
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' The cabin variant passes postavi_FDn and then dep_vireneSmice_MM_1; the counterweight
    ''' variant below passes postavi_FFr and then Do45.
    ''' </summary>
    Public Sub dep_tipZahvatnogUredajaKabine()
        ModelData.oznaciDoKraja(AddressOf ModelData.postavi_FDn)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_tipZahvatnogUredajaProtuutega()
        ModelData.oznaciDoKraja(AddressOf ModelData.postavi_FFr)
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    ''' <summary>
    ''' dep_FFr, dep_FDn and dep_FC pass the same two routines, ddsigmaPgp_ldg_sacr_podaci_fzg and
    ''' then dep_vireneSmice_MM_1.
    ''' </summary>
    Public Sub dep_FFr()
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_FDn()
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_FC()
        ModelData.oznaciDoKraja(AddressOf ModelData.ddsigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' dep_Dx and dep_Dy pass sigmaPgp_ldg_sacr_podaci_fzg, not the dd variant used just above,
    ''' before dep_vireneSmice_MM_1.
    ''' </summary>
    Public Sub dep_Dx()
        ModelData.oznaciDoKraja(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_Dy()
        ModelData.oznaciDoKraja(AddressOf ModelData.sigmaPgp_ldg_sacr_podaci_fzg)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' dep_xC, dep_yC and dep_xn_yn pass only dep_vireneSmice_MM_1.
    ''' </summary>
    Public Sub dep_xC()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_yC()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_xn_yn()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

End Class
