' Keeps the form's suspension inputs, their labels and the preview picture in step with the
' current selections, and keeps the ratio/load combo boxes and the derived roping values
' consistent with one another. The picture method reads GetOptionCombo28 first: index 0 leads to a
' branch keyed on GetComboBox16, OptionCheckBox02 and the text of GetComboBox18, and index 1 leads
' to a branch keyed on GetOptionCombo27, the option buttons, DataComboBox1 and the data radio
' buttons. The combo-filling method changes which items GetComboBox18 offers, so it affects which
' picture the first branch can choose. It then hands opterecenje_AddressHandler to
' ModelData.RunCalculation, which sets RopingRatio and IndirectFlag from the same two option
' combos. The table method copies the default gamma and beta tables into the in-use tables unless
' DataRadioButton5 is checked.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Enables or disables the value boxes and their two labels, then chooses the picture in
    ''' GetImageBox10. Each enable or disable is a round trip through a: read the control, pass it
    ''' to ApplyEnabledState, then write a back through the same member. Across this file the first
    ''' flag is True when enabling and the second flag is always its opposite. Combinations that
    ''' match no branch leave both the enabled states and the picture as they were.
    ''' </summary>
    Public Sub postaviSlike_Ovjes()

        ' Scratch variable that carries each control through ApplyEnabledState and back to its
        ' member.
        Dim a As Control

        ' Index 0 disables boxes 05 to 08 and InputTextBox16 before anything else. None of the
        ' later steps in this branch re-enables 05, 06 or InputTextBox16, so they stay disabled on
        ' every path through it.
        If GetOptionCombo28().SelectedIndex = 0 Then

            a = GetValueBox08()
            Call InputValidator.ApplyEnabledState(a, False, True)
            GetValueBox08 = a
            GetValueLabel16().Enabled = False
            GetValueLabel17().Enabled = False


            a = GetValueBox07()
            Call InputValidator.ApplyEnabledState(a, False, True)
            GetValueBox07 = a
            GetValueLabel14().Enabled = False
            GetValueLabel15().Enabled = False


            a = GetValueBox06()
            Call InputValidator.ApplyEnabledState(a, False, True)
            GetValueBox06 = a
            GetValueLabel12().Enabled = False
            GetValueLabel13().Enabled = False


            a = GetValueBox05()
            Call InputValidator.ApplyEnabledState(a, False, True)
            GetValueBox05 = a
            GetValueLabel10().Enabled = False
            GetValueLabel11().Enabled = False


            ' InputTextBox16 is read into a and assigned back after the state change, in the same
            ' way as the value boxes.
            a = InputTextBox16()
            Call InputValidator.ApplyEnabledState(a, False, True)
            InputTextBox16 = a
            InfoLabel26().Enabled = False
            GetValueLabel01().Enabled = False
            ' Both cases run the same GetComboBox16 tests. They make the same choice of which
            ' boxes to enable and differ only in the picture set: Checked uses BitmapResource17 to
            ' 31 (odd numbers), unchecked uses 16 to 30 (even numbers).
            Select Case OptionCheckBox02().Checked
                Case True
                    ' Each position is matched in both its item_en and item_hr text, so the test
                    ' holds in either UI language. Or evaluates every comparison. A text that
                    ' matches neither this group nor the ElseIf group falls through with no box
                    ' enabled and no picture change.
                    If GetComboBox16().Text = uStrojarniciPoredVoznogOkna_msg.item_en Or
                            GetComboBox16().Text = uStrojarniciPoredVoznogOkna_msg.item_hr Or
                            GetComboBox16().Text = uStrojarniciIspodVoznogOkna_msg.item_en Or
                            GetComboBox16().Text = uStrojarniciIspodVoznogOkna_msg.item_hr Or
                            GetComboBox16().Text = naDnuVoznogOkna_msg.item_en Or GetComboBox16().Text = naDnuVoznogOkna_msg.item_hr Then
                        ' In this group all four boxes 01 to 04 become enabled.
                        a = GetValueBox04()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox04 = a
                        GetValueLabel08().Enabled = True
                        GetValueLabel09().Enabled = True
                        ' Each re-enabled box is passed straight to its Apply handler with an
                        ' empty EventArgs, so its current text is processed again now that it is
                        ' active rather than waiting for an edit.
                        ApplyGuValue(GetValueBox04(), New System.EventArgs)

                        a = GetValueBox03()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox03 = a
                        GetValueLabel06().Enabled = True
                        GetValueLabel07().Enabled = True
                        ApplyGvValue(GetValueBox03(), New System.EventArgs)

                        a = GetValueBox02()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox02 = a
                        GetValueLabel04().Enabled = True
                        GetValueLabel05().Enabled = True
                        ApplyGwValue(GetValueBox02(), New System.EventArgs)

                        a = GetValueBox01()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox01 = a
                        GetValueLabel02().Enabled = True
                        GetValueLabel03().Enabled = True
                        ApplyGxValue(GetValueBox01(), New System.EventArgs)


                        ' Repeats the disable already done at the top of this branch, so box 08
                        ' and its labels remain off after the enables above.
                        a = GetValueBox08()
                        Call InputValidator.ApplyEnabledState(a, False, True)
                        GetValueBox08 = a
                        GetValueLabel16().Enabled = False
                        GetValueLabel17().Enabled = False
                        ' The picture follows the text of GetComboBox18. In this branch that combo
                        ' is filled with "4", "6", "8" and "10", one picture for each.
                        Select Case GetComboBox18().Text
                            Case "4"
                                GetImageBox10().Image = ImageResources.BitmapResource17()
                            Case "6"
                                GetImageBox10().Image = ImageResources.BitmapResource19()
                            Case "8"
                                GetImageBox10().Image = ImageResources.BitmapResource21()
                            Case "10"
                                GetImageBox10().Image = ImageResources.BitmapResource23()
                            ' The placeholder text shows the same picture as "4".
                            Case izaberi_msg
                                GetImageBox10().Image = ImageResources.BitmapResource17()
                            ' Any other text, including an empty text when nothing is selected,
                            ' shows the error box and leaves the current picture in place.
                            Case Else
                                MsgBox("Desila se pogreška b.")
                        End Select
                    ElseIf GetComboBox16().Text = uStrojarniciIznadVoznogOkna_msg.item_en _
                                Or GetComboBox16().Text = uStrojarniciIznadVoznogOkna_msg.item_hr _
                                Or GetComboBox16().Text = uVoznomOknuNaNosacu_msg.item_en _
                                Or GetComboBox16().Text = uVoznomOknuNaNosacu_msg.item_hr _
                                Or GetComboBox16().Text = uVoznomOknuNaVodilicama_msg.item_en _
                                Or GetComboBox16().Text = uVoznomOknuNaVodilicama_msg.item_hr Then
                        ' The second group enables only boxes 03 and 04. Boxes 01 and 02 are
                        ' disabled below and their Apply handlers are not run.
                        a = GetValueBox04()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox04 = a
                        GetValueLabel08().Enabled = True
                        GetValueLabel09().Enabled = True
                        ApplyGuValue(GetValueBox04(), New System.EventArgs)

                        a = GetValueBox03()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox03 = a
                        GetValueLabel06().Enabled = True
                        GetValueLabel07().Enabled = True
                        ApplyGvValue(GetValueBox03(), New System.EventArgs)

                        a = GetValueBox02()
                        Call InputValidator.ApplyEnabledState(a, False, True)
                        GetValueBox02 = a
                        GetValueLabel04().Enabled = False
                        GetValueLabel05().Enabled = False

                        a = GetValueBox01()
                        Call InputValidator.ApplyEnabledState(a, False, True)
                        GetValueBox01 = a
                        GetValueLabel02().Enabled = False
                        GetValueLabel03().Enabled = False

                        ' Same mapping as the first group but from the BitmapResource25 to 31 set,
                        ' with the placeholder again sharing the "4" picture.
                        Select Case GetComboBox18().Text
                            Case "4"
                                GetImageBox10().Image = ImageResources.BitmapResource25()
                            Case "6"
                                GetImageBox10().Image = ImageResources.BitmapResource27()
                            Case "8"
                                GetImageBox10().Image = ImageResources.BitmapResource29()
                            Case "10"
                                GetImageBox10().Image = ImageResources.BitmapResource31()
                            Case izaberi_msg
                                GetImageBox10().Image = ImageResources.BitmapResource25()
                            Case Else
                                MsgBox("Desila se pogreška c.")
                        End Select
                    End If

                ' Unchecked path. Box 08 was already disabled at the top of the branch, so it is
                ' not touched again here.
                Case False
                    If GetComboBox16().Text = uStrojarniciPoredVoznogOkna_msg.item_en Or
                                                GetComboBox16().Text = uStrojarniciPoredVoznogOkna_msg.item_hr Or
                                                GetComboBox16().Text = uStrojarniciIspodVoznogOkna_msg.item_en Or
                                                GetComboBox16().Text = uStrojarniciIspodVoznogOkna_msg.item_hr Or
                                                GetComboBox16().Text = naDnuVoznogOkna_msg.item_en Or GetComboBox16().Text = naDnuVoznogOkna_msg.item_hr Then
                        a = GetValueBox04()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox04 = a
                        GetValueLabel08().Enabled = True
                        GetValueLabel09().Enabled = True
                        ApplyGuValue(GetValueBox04(), New System.EventArgs)

                        a = GetValueBox03()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox03 = a
                        GetValueLabel06().Enabled = True
                        GetValueLabel07().Enabled = True
                        ApplyGvValue(GetValueBox03(), New System.EventArgs)

                        a = GetValueBox02()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox02 = a
                        GetValueLabel04().Enabled = True
                        GetValueLabel05().Enabled = True
                        ApplyGwValue(GetValueBox02(), New System.EventArgs)

                        a = GetValueBox01()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox01 = a
                        GetValueLabel02().Enabled = True
                        GetValueLabel03().Enabled = True
                        ApplyGxValue(GetValueBox01(), New System.EventArgs)


                        ' Even-numbered counterparts of the checked set: "4" maps to 16, "6" to
                        ' 18, "8" to 20, "10" to 22, and the placeholder maps to 16.
                        Select Case GetComboBox18().Text
                            Case "4"
                                GetImageBox10().Image = ImageResources.BitmapResource16()
                            Case "6"
                                GetImageBox10().Image = ImageResources.BitmapResource18()
                            Case "8"
                                GetImageBox10().Image = ImageResources.BitmapResource20()
                            Case "10"
                                GetImageBox10().Image = ImageResources.BitmapResource22()
                            Case izaberi_msg
                                GetImageBox10().Image = ImageResources.BitmapResource16()
                            Case Else
                                MsgBox("Desila se pogreška e.")
                        End Select

                    ElseIf GetComboBox16().Text = uStrojarniciIznadVoznogOkna_msg.item_en _
                                Or GetComboBox16().Text = uStrojarniciIznadVoznogOkna_msg.item_hr _
                                Or GetComboBox16().Text = uVoznomOknuNaNosacu_msg.item_en _
                                Or GetComboBox16().Text = uVoznomOknuNaNosacu_msg.item_hr _
                                Or GetComboBox16().Text = uVoznomOknuNaVodilicama_msg.item_en _
                                Or GetComboBox16().Text = uVoznomOknuNaVodilicama_msg.item_hr Then
                        a = GetValueBox04()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox04 = a
                        GetValueLabel08().Enabled = True
                        GetValueLabel09().Enabled = True
                        ApplyGuValue(GetValueBox04(), New System.EventArgs)

                        a = GetValueBox03()
                        Call InputValidator.ApplyEnabledState(a, True, False)
                        GetValueBox03 = a
                        GetValueLabel06().Enabled = True
                        GetValueLabel07().Enabled = True
                        ApplyGvValue(GetValueBox03(), New System.EventArgs)

                        ' As in the checked case, this group leaves boxes 01 and 02 disabled.
                        a = GetValueBox02()
                        Call InputValidator.ApplyEnabledState(a, False, True)
                        GetValueBox02 = a
                        GetValueLabel04().Enabled = False
                        GetValueLabel05().Enabled = False

                        a = GetValueBox01()
                        Call InputValidator.ApplyEnabledState(a, False, True)
                        GetValueBox01 = a
                        GetValueLabel02().Enabled = False
                        GetValueLabel03().Enabled = False

                        ' Pictures 24 to 30. This Case Else reports the same letter as the one in
                        ' the first unchecked group.
                        Select Case GetComboBox18().Text
                            Case "4"
                                GetImageBox10().Image = ImageResources.BitmapResource24()
                            Case "6"
                                GetImageBox10().Image = ImageResources.BitmapResource26()
                            Case "8"
                                GetImageBox10().Image = ImageResources.BitmapResource28()
                            Case "10"
                                GetImageBox10().Image = ImageResources.BitmapResource30()
                            Case izaberi_msg
                                GetImageBox10().Image = ImageResources.BitmapResource24()
                            Case Else
                                MsgBox("Desila se pogreška e.")
                        End Select
                    End If
            End Select
        Else
            ' Only index 1 is handled. Any other index, including -1, leaves everything unchanged.
            ' In this branch all four boxes 01 to 04 are disabled first, whatever else is
            ' selected.
            If GetOptionCombo28().SelectedIndex = 1 Then
                a = GetValueBox04()
                Call InputValidator.ApplyEnabledState(a, False, True)
                GetValueBox04 = a
                GetValueLabel08().Enabled = False
                GetValueLabel09().Enabled = False
                a = GetValueBox03()
                Call InputValidator.ApplyEnabledState(a, False, True)
                GetValueBox03 = a
                GetValueLabel06().Enabled = False
                GetValueLabel07().Enabled = False
                a = GetValueBox02()
                Call InputValidator.ApplyEnabledState(a, False, True)
                GetValueBox02 = a
                GetValueLabel04().Enabled = False
                GetValueLabel05().Enabled = False
                a = GetValueBox01()
                Call InputValidator.ApplyEnabledState(a, False, True)
                GetValueBox01 = a
                GetValueLabel02().Enabled = False
                GetValueLabel03().Enabled = False
                ' The direct case (either language text of direktni_msg) disables boxes 07 and 08.
                ' The other case enables them and shows one of two fixed pictures.
                If GetOptionCombo27().Text = direktni_msg.item_en Or GetOptionCombo27().Text = direktni_msg.item_hr Then
                    a = GetValueBox08()
                    Call InputValidator.ApplyEnabledState(a, False, True)
                    GetValueBox08 = a
                    GetValueLabel16().Enabled = False
                    GetValueLabel17().Enabled = False
                    a = GetValueBox07()
                    Call InputValidator.ApplyEnabledState(a, False, True)
                    GetValueBox07 = a
                    GetValueLabel14().Enabled = False
                    GetValueLabel15().Enabled = False
                    ' The picture depends on four things: which option button is on, DataComboBox1
                    ' index 0 or 1, OptionCheck01, and which of DataRadioButton1 to 3 is checked.
                    ' If no radio button is checked, the picture is not changed.
                    If GetOptionButton05().Checked = True Then
                        If DataComboBox1().SelectedIndex = 0 Then
                            ' The disable of 07 and 08 was already done just above. Repeating it
                            ' does not change the result.
                            a = GetValueBox08()
                            Call InputValidator.ApplyEnabledState(a, False, True)
                            GetValueBox08 = a
                            GetValueLabel16().Enabled = False
                            GetValueLabel17().Enabled = False
                            a = GetValueBox07()
                            Call InputValidator.ApplyEnabledState(a, False, True)
                            GetValueBox07 = a
                            GetValueLabel14().Enabled = False
                            GetValueLabel15().Enabled = False
                            If OptionCheck01().Checked = True Then
                                ' DataRadioButton3 gets BitmapResource54 whether or not
                                ' OptionCheck01 is checked. Only radio buttons 2 and 1 have
                                ' separate checked and unchecked pictures.
                                If DataRadioButton3().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource54()
                                ElseIf DataRadioButton2().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource60()
                                ElseIf DataRadioButton1().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource64()
                                End If
                            Else
                                If DataRadioButton3().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource54()
                                ElseIf DataRadioButton2().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource57()
                                ElseIf DataRadioButton1().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource61()
                                End If
                            End If
                        ElseIf DataComboBox1().SelectedIndex = 1 Then
                            ' Index 1 follows the same pattern shifted by one. Radio button 3
                            ' always gets 55, and OptionCheck01 switches 2 and 1 between 59/63 and
                            ' 58/62.
                            If OptionCheck01().Checked = True Then
                                If DataRadioButton3().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource55()
                                ElseIf DataRadioButton2().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource59()
                                ElseIf DataRadioButton1().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource63()
                                End If
                            Else
                                If DataRadioButton3().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource55()
                                ElseIf DataRadioButton2().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource58()
                                ElseIf DataRadioButton1().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource62()
                                End If
                            End If
                        End If
                    ElseIf GetOptionButton04().Checked = True Then
                        ' With GetOptionButton04 on, index 0 is not accepted. The user gets a
                        ' message and the selection is moved to index 1.
                        If DataComboBox1().SelectedIndex = 0 Then
                            MsgBox(smjestajKlipaPostavljenSaStrane_msg)
                            ' Setting SelectedIndex from code raises the combo box's
                            ' SelectedIndexChanged event as if the user had changed it. This call
                            ' sets no picture itself.
                            DataComboBox1().SelectedIndex = 1
                        ElseIf DataComboBox1().SelectedIndex = 1 Then
                            a = GetValueBox08()
                            Call InputValidator.ApplyEnabledState(a, False, True)
                            GetValueBox08 = a
                            GetValueLabel16().Enabled = False
                            GetValueLabel17().Enabled = False
                            a = GetValueBox07()
                            Call InputValidator.ApplyEnabledState(a, False, True)
                            GetValueBox07 = a
                            GetValueLabel14().Enabled = False
                            GetValueLabel15().Enabled = False
                            ' Radio button 3 again shares one picture (65) across both
                            ' OptionCheck01 states. Buttons 2 and 1 choose between 68/70 and
                            ' 67/69.
                            If OptionCheck01().Checked = True Then
                                If DataRadioButton3().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource65()
                                ElseIf DataRadioButton2().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource68()
                                ElseIf DataRadioButton1().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource70()
                                End If
                            Else
                                If DataRadioButton3().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource65()
                                ElseIf DataRadioButton2().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource67()
                                ElseIf DataRadioButton1().Checked = True Then
                                    GetImageBox10().Image = ImageResources.BitmapResource69()
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Not the direct case: boxes 07 and 08 become editable again and are
                    ' re-applied through their handlers, in the same way as boxes 01 to 04 in the
                    ' index 0 branch.
                    a = GetValueBox08()
                    Call InputValidator.ApplyEnabledState(a, True, False)
                    GetValueBox08 = a
                    GetValueLabel16().Enabled = True
                    GetValueLabel17().Enabled = True
                    ApplyGyValue(GetValueBox08(), New System.EventArgs)

                    a = GetValueBox07()
                    Call InputValidator.ApplyEnabledState(a, True, False)
                    GetValueBox07 = a
                    GetValueLabel14().Enabled = True
                    GetValueLabel15().Enabled = True
                    ApplyGzValue(GetValueBox07(), New System.EventArgs)
                    ' In this case only the option button decides the picture. If neither button
                    ' is on, the picture stays as it was.
                    If GetOptionButton05().Checked = True Then
                        GetImageBox10().Image = ImageResources.BitmapResource02()
                    ElseIf GetOptionButton04().Checked = True Then
                        GetImageBox10().Image = ImageResources.BitmapResource66()
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the items of both GetPistonLoadComboBox and GetComboBox18 from scratch, and sets
    ''' their selection and enabled state from the two option combos. It then has
    ''' ModelData.RunCalculation call opterecenje_AddressHandler.
    ''' </summary>
    Private Sub opterecenjeKlipa_Resize_kvacice()

        ' Clearing the items resets SelectedIndex to -1, so any selection made before this call is
        ' lost. Both combos are enabled here and are only disabled again in the non-zero branch.
        GetPistonLoadComboBox().Items.Clear()
        GetPistonLoadComboBox().Enabled = True
        GetComboBox18().Items.Clear()
        GetComboBox18().Enabled = True
        ' Index 0 offers the same four values in both combos and stays editable. Only
        ' GetComboBox18 gets a selection. GetPistonLoadComboBox keeps index -1 until the user
        ' picks a value.
        If GetOptionCombo28().SelectedIndex = 0 Then
            GetPistonLoadComboBox().Items.Add("4")
            GetPistonLoadComboBox().Items.Add("6")
            GetPistonLoadComboBox().Items.Add("8")
            GetPistonLoadComboBox().Items.Add("10")
            GetComboBox18().Items.Add("4")
            GetComboBox18().Items.Add("6")
            GetComboBox18().Items.Add("8")
            GetComboBox18().Items.Add("10")
            ' Selecting index 0 ("4") is what opterecenje_AddressHandler reads later as
            ' RopingRatio 1.
            GetComboBox18().SelectedIndex = 0
        Else
            ' Any other index offers only the placeholder and "4". Both combos are then locked, so
            ' the choice comes from GetOptionCombo27 instead of the user.
            GetPistonLoadComboBox().Items.Add(izaberi_msg)
            GetPistonLoadComboBox().Items.Add("4")
            GetComboBox18().Items.Add(izaberi_msg)
            GetComboBox18().Items.Add("4")

            ' GetOptionCombo27 index 0 preselects "4" (index 1) in GetPistonLoadComboBox. Any
            ' other index leaves it on the placeholder (index 0). GetComboBox18 gets no selection
            ' in this branch, so after the Clear above its SelectedIndex is -1.
            If GetOptionCombo27().SelectedIndex = 0 Then
                GetPistonLoadComboBox().SelectedIndex = 1
                GetPistonLoadComboBox().Enabled = False
                GetComboBox18().Enabled = False
            Else
                GetPistonLoadComboBox().SelectedIndex = 0
                GetPistonLoadComboBox().Enabled = False
                GetComboBox18().Enabled = False
            End If
        End If

        ' The handler is passed as a delegate, so this method only decides which routine runs. The
        ' values RopingRatio and IndirectFlag are set inside opterecenje_AddressHandler.
        Call ModelData.RunCalculation(AddressOf opterecenje_AddressHandler)

    End Sub

    ''' <summary>
    ''' Sets ModelData.RopingRatio and then IndirectFlag from the current selections. The order
    ''' matters, because IndirectFlag is derived from the RopingRatio value just written.
    ''' </summary>
    Private Sub opterecenje_AddressHandler()
        If GetOptionCombo28().SelectedIndex = 0 Then
            ' RopingRatio is the zero-based index plus one, not the displayed text. With items
            ' "4", "6", "8", "10", choosing "8" (index 2) gives 3. An index of -1 gives 0.
            ModelData.RopingRatio = GetComboBox18().SelectedIndex + 1
        Else
            ' Outside index 0 the ratio is fixed: GetOptionCombo27 index 0 gives 1, and any other
            ' index, -1 included, gives 2.
            If GetOptionCombo27().SelectedIndex = 0 Then
                ModelData.RopingRatio = 1
            Else
                ModelData.RopingRatio = 2
            End If
        End If
        ' IndirectFlag is 0 only when RopingRatio is exactly 1. Any other value gives 1, including
        ' 0 from an empty GetComboBox18 selection. For example, ratio 1 gives flag 0 and ratio 3
        ' gives flag 1.
        If ModelData.RopingRatio = 1 Then
            ModelData.IndirectFlag = 0
        Else
            ModelData.IndirectFlag = 1
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the four in-use coefficient tables from their default tables, unless
    ''' DataRadioButton5 is checked.
    ''' </summary>
    Public Sub postaviTabliceNeq_t()

        Dim i As Integer

        ' While DataRadioButton5 is checked, the in-use tables keep whatever values they already
        ' hold, and nothing here overwrites them.
        If DataRadioButton5().Checked = True Then
            Exit Sub
        End If

        ' Copies slots 0 to 6, seven entries per table, so every source and target array must have
        ' at least seven elements. Elements are assigned one at a time, so each in-use array
        ' remains the same array object and any entries beyond index 6 are left as they were.
        For i = 0 To 6
            ModelData._gammaTableInUse(i) = ModelData._gammaTable(i)
            ModelData._gammaNeqtTableInUse(i) = ModelData._gammaNeqtTable(i)
            ModelData._betaTableInUse(i) = ModelData._betaTable(i)
            ModelData._betaNeqtTableInUse(i) = ModelData._betaNeqtTable(i)
        Next i

    End Sub

End Class
