' Switches the form between drive configurations, using the index chosen in GetOptionCombo28 and
' the text of cbTipPogona. It refills the dependent option list, turns input boxes, labels and
' group boxes on or off, and shows or hides tab pages both here and on izracunVodilice_Form. It
' also writes default values into izracunHidraulicniPogon_Form. The methods share no fields; they
' communicate through control state. postaviPrijenosnikSile sets GetGroupBox45.Enabled and then
' calls postaviTipUzadi, which branches on that value. postaviReduktor reads the text that
' postaviPogon leaves selected in GetOptionCombo27.
Partial Public Class podaciDizalo_Form
    Inherits Form

#Region "Podaci o dizalu (tab 1)"
    ''' <summary>
    ''' Fills GetOptionCombo27 with one pair of entries for the chosen drive and sets DataTextBox6,
    ''' DataTextBox7, DataComboBox1, their labels and the two buttons to match. Exactly one of
    ''' FirstButton and SecondButton ends up enabled. Any index other than 0 takes the second
    ''' branch, including -1 when nothing is selected.
    ''' </summary>
    Private Sub postaviPogon()
        ' Clearing first keeps the list at exactly two entries when this runs again; without it
        ' every call would append another pair.
        Call GetOptionCombo27.Items.Clear()
        If GetOptionCombo28.SelectedIndex = 0 Then 'Elektricni pogon (reduktorski/bezreduktorski).
            Call GetOptionCombo27.Items.Add(reduktorski_msg)
            Call GetOptionCombo27.Items.Add(bezreduktorski_msg)

            Call InputValidator.ApplyEnabledState(DataTextBox6, False, True)
            DataLabel11.Enabled = False
            Call InputValidator.ApplyEnabledState(DataTextBox7, False, False)
            DataLabel14.Enabled = False
            DataComboBox1.Enabled = False
            DataLabel12.Enabled = False
            FirstButton.Enabled = False
            SecondButton.Enabled = True

        Else 'Hidraulicni pogon (direktni/indirektni).
            Call GetOptionCombo27.Items.Add(direktni_msg)
            Call GetOptionCombo27.Items.Add(indirektni_msg)

            Call InputValidator.ApplyEnabledState(DataTextBox6, True, False)
            DataLabel11.Enabled = True
            Call InputValidator.ApplyEnabledState(DataTextBox7, True, False)
            DataLabel14.Enabled = True
            DataComboBox1.Enabled = True
            DataLabel12.Enabled = True
            FirstButton.Enabled = True
            SecondButton.Enabled = False

        End If
        ' The list was just cleared, which leaves the index at -1, so setting it to 0 is always a
        ' change. SelectedIndexChanged is therefore raised even if the first entry was selected
        ' before, and any handler on it sees the new pair.
        GetOptionCombo27.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' The shown text is compared with both the English and the Croatian text of reduktorski_msg,
    ''' so the match works in either language. Any other text takes the else branch: the other three
    ''' entries, an empty text, or a translation that differs from both.
    ''' </summary>
    Public Sub postaviReduktor()
        If GetOptionCombo27.Text = reduktorski_msg.item_en Or _
           GetOptionCombo27.Text = reduktorski_msg.item_hr Then
            GetGroupBox24.Enabled = True
            Call InputValidator.ApplyEnabledState(tbNp, True, False)
            Call InputValidator.ApplyEnabledState(GetTextBox25, True, False)
            Call InputValidator.ApplyEnabledState(tbReduktorL, True, False)
            GetLabel28.Enabled = True
        Else
            GetGroupBox24.Enabled = False
            Call InputValidator.ApplyEnabledState(tbNp, False, True)
            Call InputValidator.ApplyEnabledState(GetTextBox25, False, True)
            Call InputValidator.ApplyEnabledState(tbReduktorL, False, True)
            GetLabel28.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Each tab page has a fixed slot, and pages are inserted or removed to match the chosen drive.
    ''' When prikaziSve is True, every page is shown whatever the drive.
    ''' </summary>
    Public Sub postaviTabPages(Optional prikaziSve As Boolean = False)
        'Ako je prikaziSve = True, onda se prikazuju sve moguce stranice (tabPages),
        'inaće se stranice sortiraju ovisno jesu li relevantne dizalu koje se trenutno
        'nalazi na modulu za proračun.

        'Uklanjam dodatnu stranicu iz izracuna vodilica.
        With izracunVodilice_Form
            ' The second page of izracunVodilice_Form is taken out before anything else and put
            ' back only where a branch does so. If GetOptionCombo28.SelectedIndex is outside 0 to
            ' 2, no case runs and that page stays hidden.
            If .GetMainTabs.Controls.Contains(.GetSecondTabPage) Then
                Call .GetMainTabs.TabPages.Remove(.GetSecondTabPage)
            End If
        End With

        If prikaziSve Then
            'Prikazi sve moguce stranice.
            With MainTabControl
                ' The checks run in ascending slot order, so every page before the current one is
                ' already present and each Insert index is exact. For example, if only MainTab is
                ' missing, slots 0 to 2 are confirmed filled and Insert(3) puts it between
                ' GetTabPage43 and DetailsTab.
                If Not .Controls.Contains(DataTabPage1) Then
                    Call .TabPages.Insert(0, DataTabPage1)
                End If
                If Not .Controls.Contains(ThirdTabPage) Then
                    Call .TabPages.Insert(1, ThirdTabPage)
                End If
                If Not .Controls.Contains(GetTabPage43) Then
                    Call .TabPages.Insert(2, GetTabPage43)
                End If
                If Not .Controls.Contains(MainTab) Then
                    Call .TabPages.Insert(3, MainTab)
                End If
                If Not .Controls.Contains(DetailsTab) Then
                    Call .TabPages.Insert(4, DetailsTab)
                End If
                If Not .Controls.Contains(MainTabPage) Then
                    Call .TabPages.Insert(5, MainTabPage)
                End If
                If Not .Controls.Contains(GetTabPage20) Then
                    Call .TabPages.Insert(6, GetTabPage20)
                End If
                If Not .Controls.Contains(SecondTabPage) Then
                    Call .TabPages.Insert(7, SecondTabPage)
                End If
                If Not .Controls.Contains(GetDataTabPage) Then
                    Call .TabPages.Insert(8, GetDataTabPage)
                End If
                If Not .Controls.Contains(tpZavrsniIzracuni) Then
                    Call .TabPages.Insert(9, tpZavrsniIzracuni)
                End If
            End With

            'Vracam dodatnu stranicu u izracun vodilica.
            With izracunVodilice_Form
                If Not .GetMainTabs.Controls.Contains(.GetSecondTabPage) Then
                    ' Index 1 makes it the second page of the guide-rail form, matching where the
                    ' non-prikaziSve branches restore it.
                    Call .GetMainTabs.TabPages.Insert(1, .GetSecondTabPage)
                End If
            End With

        Else
            'Prikazi stranice koje su relevantne dizalu koje se trenutno nalazi na modulu za proracun.
            Select Case GetOptionCombo28.SelectedIndex
                ' Shows every page except GetDataTabPage. tpZavrsniIzracuni therefore moves to
                ' slot 8, because removing GetDataTabPage on the line before shifts it down by
                ' one.
                Case 0
                    With MainTabControl
                        If Not .Controls.Contains(DataTabPage1) Then
                            Call .TabPages.Insert(0, DataTabPage1)
                        End If
                        If Not .Controls.Contains(ThirdTabPage) Then
                            Call .TabPages.Insert(1, ThirdTabPage)
                        End If
                        If Not .Controls.Contains(GetTabPage43) Then
                            Call .TabPages.Insert(2, GetTabPage43)
                        End If
                        If Not .Controls.Contains(MainTab) Then
                            Call .TabPages.Insert(3, MainTab)
                        End If
                        If Not .Controls.Contains(DetailsTab) Then
                            Call .TabPages.Insert(4, DetailsTab)
                        End If
                        If Not .Controls.Contains(MainTabPage) Then
                            Call .TabPages.Insert(5, MainTabPage)
                        End If
                        If Not .Controls.Contains(GetTabPage20) Then
                            Call .TabPages.Insert(6, GetTabPage20)
                        End If
                        If Not .Controls.Contains(SecondTabPage) Then
                            Call .TabPages.Insert(7, SecondTabPage)
                        End If
                        If .Controls.Contains(GetDataTabPage) Then
                            .TabPages.Remove(GetDataTabPage)
                        End If
                        If Not .Controls.Contains(tpZavrsniIzracuni) Then
                            Call .TabPages.Insert(8, tpZavrsniIzracuni)
                        End If
                    End With

                    'Postavi/promijeni izglede stranice za izracun vodilica.
                    With izracunVodilice_Form
                        If Not .GetMainTabs.Controls.Contains(.GetSecondTabPage) Then
                            Call .GetMainTabs.TabPages.Insert(1, .GetSecondTabPage)
                        End If
                    End With


                ' Shows seven pages and removes DetailsTab, GetTabPage20 and SecondTabPage. Traced
                ' from the case 0 layout: removing DetailsTab leaves MainTabPage already at 4.
                ' After the two later removals, tpZavrsniIzracuni sits at 5, so GetDataTabPage is
                ' inserted at 5 ahead of it.
                Case 1
                    With MainTabControl
                        If Not .Controls.Contains(DataTabPage1) Then
                            Call .TabPages.Insert(0, DataTabPage1)
                        End If
                        If Not .Controls.Contains(ThirdTabPage) Then
                            Call .TabPages.Insert(1, ThirdTabPage)
                        End If
                        If Not .Controls.Contains(GetTabPage43) Then
                            Call .TabPages.Insert(2, GetTabPage43)
                        End If
                        If Not .Controls.Contains(MainTab) Then
                            Call .TabPages.Insert(3, MainTab)
                        End If
                        If .Controls.Contains(DetailsTab) Then
                            .TabPages.Remove(DetailsTab)
                        End If
                        If Not .Controls.Contains(MainTabPage) Then
                            Call .TabPages.Insert(4, MainTabPage)
                        End If
                        If .Controls.Contains(GetTabPage20) Then
                            .TabPages.Remove(GetTabPage20)
                        End If
                        If .Controls.Contains(SecondTabPage) Then
                            .TabPages.Remove(SecondTabPage)
                        End If
                        If Not .Controls.Contains(GetDataTabPage) Then
                            Call .TabPages.Insert(5, GetDataTabPage)
                        End If
                        If Not .Controls.Contains(tpZavrsniIzracuni) Then
                            Call .TabPages.Insert(6, tpZavrsniIzracuni)
                        End If
                    End With

                    'Postavi/promijeni izglede stranice za izracun vodilica.
                    With izracunVodilice_Form
                        ' This case keeps the guide-rail form's second page out, unlike cases 0
                        ' and 2.
                        If .GetMainTabs.Controls.Contains(.GetSecondTabPage) Then
                            Call .GetMainTabs.TabPages.Remove(.GetSecondTabPage)
                        End If
                    End With


                ' Shows every page except SecondTabPage. GetDataTabPage takes slot 7 and
                ' tpZavrsniIzracuni slot 8, one lower than in the prikaziSve layout.
                Case 2
                    With MainTabControl
                        If Not .Controls.Contains(DataTabPage1) Then
                            Call .TabPages.Insert(0, DataTabPage1)
                        End If
                        If Not .Controls.Contains(ThirdTabPage) Then
                            Call .TabPages.Insert(1, ThirdTabPage)
                        End If
                        If Not .Controls.Contains(GetTabPage43) Then
                            Call .TabPages.Insert(2, GetTabPage43)
                        End If
                        If Not .Controls.Contains(MainTab) Then
                            Call .TabPages.Insert(3, MainTab)
                        End If
                        If Not .Controls.Contains(DetailsTab) Then
                            Call .TabPages.Insert(4, DetailsTab)
                        End If
                        If Not .Controls.Contains(MainTabPage) Then
                            Call .TabPages.Insert(5, MainTabPage)
                        End If
                        If Not .Controls.Contains(GetTabPage20) Then
                            Call .TabPages.Insert(6, GetTabPage20)
                        End If
                        If .Controls.Contains(SecondTabPage) Then
                            .TabPages.Remove(SecondTabPage)
                        End If
                        If Not .Controls.Contains(GetDataTabPage) Then
                            Call .TabPages.Insert(7, GetDataTabPage)
                        End If
                        If Not .Controls.Contains(tpZavrsniIzracuni) Then
                            Call .TabPages.Insert(8, tpZavrsniIzracuni)
                        End If
                    End With

                    'Postavi/promijeni izglede stranice za izracun vodilica.
                    With izracunVodilice_Form
                        If Not .GetMainTabs.Controls.Contains(.GetSecondTabPage) Then
                            Call .GetMainTabs.TabPages.Insert(1, .GetSecondTabPage)
                        End If
                    End With


            End Select
        End If

    End Sub

#End Region

#Region "Prijenosnik sile (tab 3)"
    ''' <summary>
    ''' Enables or disables the rope group GetGroupBox45 for the chosen drive. For the second drive
    ''' it also sets defaults and enabled states on izracunHidraulicniPogon_Form, then refreshes the
    ''' rope-type controls.
    ''' </summary>
    Private Sub postaviPrijenosnikSile()
        If GetOptionCombo28.SelectedIndex = 0 Then 'elektricni pogon
            GetGroupBox45.Enabled = True

            Call InputValidator.ApplyEnabledState(SetInputBox3, True, False)
            GetCheckBox46.Enabled = True
        Else 'hidraulicni pogon
            ' Only the English text of hpu_direktni_pogon is compared. Any other text in
            ' cbTipPogona, including empty, goes to the indirect branch.
            If cbTipPogona.Text = hpu_direktni_pogon.item_en Then
                GetGroupBox45.Enabled = False

                With izracunHidraulicniPogon_Form
                    .GroupBox5.Enabled = False

                    ' These two boxes are written with "0" before the related inputs are disabled,
                    ' so values left from an earlier configuration are overwritten.
                    .tbBrojCijevi.Text = "0"
                    .DDminTextBox.Text = "0"

                    Call InputValidator.ApplyEnabledState(.SfHTextBox, False, True)
                    Call InputValidator.ApplyEnabledState(.DPhDrTextBox, False, True)

                    .Label86.Enabled = False
                    .DPhDrLabel.Enabled = False
                    .Label89.Enabled = False
                    .DDminLabel.Enabled = False
                    .cbLokacijaPrikljucka1.Enabled = False
                    .FaktorSigurnostiGroupBox.Enabled = False
                End With


            Else 'indirektni pogon
                GetGroupBox45.Enabled = True

                With izracunHidraulicniPogon_Form
                    .GroupBox5.Enabled = True

                    ' The indirect branch resets four boxes, and tbBrojCijevi gets "2" here
                    ' instead of the "0" it gets in the direct branch.
                    .SfHTextBox.Text = "0"
                    .tbBrojCijevi.Text = "2"
                    .DPhDrTextBox.Text = "0"
                    .DDminTextBox.Text = "0"

                    Call InputValidator.ApplyEnabledState(.SfHTextBox, True, False)
                    Call InputValidator.ApplyEnabledState(.DPhDrTextBox, True, False)

                    .Label86.Enabled = True
                    .DPhDrLabel.Enabled = True
                    .Label89.Enabled = True
                    .DDminLabel.Enabled = True
                    .cbLokacijaPrikljucka1.Enabled = True
                    .FaktorSigurnostiGroupBox.Enabled = True
                End With

            End If
        End If
        ' This call must stay after GetGroupBox45.Enabled is set above, because postaviTipUzadi
        ' branches on it. Calling it earlier would configure the rope controls for the previous
        ' drive.
        Call postaviTipUzadi()

    End Sub
    ''' <summary>
    ''' Postavlja vrijednosti odabranog tipa užadi u pripadna polja.
    ''' </summary>
    Public Sub postaviVrijednostiTipUzadi()
        ' The index is -1 when nothing is selected, for example after postaviTipUzadi clears the
        ' combo for manual entry. In that case the three boxes keep their current text.
        If GetComboBox51.SelectedIndex > -1 Then
            ' The list is loaded before reading and closed afterwards. The combo's SelectedIndex
            ' is used directly as the list index, so the combo items must be in the same order as
            ' My.Application.tipoviUzadi.
            Call ModelData.UcitajTipoveUzadi()

            With GetTextBox55
                .Text = My.Application.tipoviUzadi(GetComboBox51.SelectedIndex)._diameter.ToString
            End With
            With promjer_bubnja_troslojne_trake_TextBox
                .Text = My.Application.tipoviUzadi(GetComboBox51.SelectedIndex)._massPerMetre.ToString
            End With
            With GetTextBox47
                .Text = My.Application.tipoviUzadi(GetComboBox51.SelectedIndex)._breakingLoad.ToString
            End With

            Call ModelData.ZatvoriTipoveUzadi()
        End If


    End Sub
    ''' <summary>
    ''' Postavlja kontrole za tip užadi ovisno o pogonu.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub postaviTipUzadi()
        ' The branch depends on whether postaviPrijenosnikSile left GetGroupBox45 enabled. Inside
        ' it, GetCheckBox46 chooses between typing the three rope values by hand and picking a
        ' listed rope type.
        If GetGroupBox45.Enabled Then
            If GetCheckBox46.Checked Then
                GetComboBox51.Enabled = False
                ' DropDown style lets the text be set to empty. In DropDownList style the combo
                ' can show only list items.
                GetComboBox51.DropDownStyle = ComboBoxStyle.DropDown
                GetComboBox51.SelectedIndex = -1
                GetComboBox51.Text = String.Empty

                Call InputValidator.ApplyEnabledState(GetTextBox55, True, False)
                Call InputValidator.ApplyEnabledState(GetTextBox47, True, False)
                Call InputValidator.ApplyEnabledState(promjer_bubnja_troslojne_trake_TextBox, True, False)

                ' Manual entry starts from "0" in all three boxes, so no values from a previously
                ' selected rope type remain.
                GetTextBox55.Text = "0"
                GetTextBox47.Text = "0"
                promjer_bubnja_troslojne_trake_TextBox.Text = "0"

            Else
                Call InputValidator.ApplyEnabledState(GetTextBox55, False, False)
                Call InputValidator.ApplyEnabledState(GetTextBox47, False, False)
                Call InputValidator.ApplyEnabledState(promjer_bubnja_troslojne_trake_TextBox, False, False)

                GetComboBox51.Enabled = True
                GetComboBox51.DropDownStyle = ComboBoxStyle.DropDownList
                ' Setting 1 and then 0 always produces at least one SelectedIndexChanged and ends
                ' on the first entry. From 0 the sequence 0→1→0 raises it twice, and from 1 it
                ' raises it once. The combo must hold at least two items, otherwise setting 1
                ' throws ArgumentOutOfRangeException.
                GetComboBox51.SelectedIndex = 1
                GetComboBox51.SelectedIndex = 0

            End If

            Call InputValidator.ApplyEnabledState(SetInputBox3, True, False)
            Call InputValidator.ApplyEnabledState(GetValueBox09, True, False)

            ' Both the manual and the listed branch reset these two boxes to "1" whenever the
            ' group is enabled.
            SetInputBox3.Text = "1"
            GetValueBox09.Text = "1"

        Else
            ' With the group disabled, the combo is emptied the same way as for manual entry and
            ' all five boxes are disabled.
            GetComboBox51.Enabled = False
            GetComboBox51.DropDownStyle = ComboBoxStyle.DropDown
            GetComboBox51.SelectedIndex = -1
            GetComboBox51.Text = String.Empty

            Call InputValidator.ApplyEnabledState(GetTextBox55, False, True)
            Call InputValidator.ApplyEnabledState(GetTextBox47, False, True)
            Call InputValidator.ApplyEnabledState(promjer_bubnja_troslojne_trake_TextBox, False, True)
            Call InputValidator.ApplyEnabledState(SetInputBox3, False, True)
            Call InputValidator.ApplyEnabledState(GetValueBox09, False, True)
        End If


    End Sub

    ''' <summary>
    ''' Postavi ovjesne uznice kabine.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub postaviOvjesneUzniceKabine()
        ' Disables InfoGroupBox01 and calls ResetFaGroup in two cases: an index other than 0, or
        ' index 0 with cbTipPogona showing the English direct-drive text. Otherwise it enables the
        ' group's four inputs and seven labels and reapplies their values.
        If GetOptionCombo28.SelectedIndex = 0 Then
            If cbTipPogona.Text = hpu_direktni_pogon.item_en Then
                InfoGroupBox01.Enabled = False
                Call ResetFaGroup()
            Else
                InfoGroupBox01.Enabled = True

                Call InputValidator.ApplyEnabledState(InputTextBox06, True, False)
                Call InputValidator.ApplyEnabledState(InputTextBox04, True, False)
                Call InputValidator.ApplyEnabledState(InputTextBox05, True, False)
                Call InputValidator.ApplyEnabledState(InputTextBox03, True, False)

                InfoLabel09.Enabled = True
                InfoLabel07.Enabled = True
                InfoLabel08.Enabled = True
                InfoLabel05.Enabled = True
                InfoLabel06.Enabled = True
                InfoLabel04.Enabled = True
                InfoLabel03.Enabled = True

                ' The four input handlers are called directly, each with its own box as sender and
                ' a new EventArgs. Each one reprocesses the box's current text as if the user had
                ' just edited it. This order differs from the enabling order above, so keep it
                ' unless the handlers are known not to depend on one another.
                Call ApplyFcInput(InputTextBox05, New EventArgs)
                Call ApplyFaInput(InputTextBox06, New EventArgs)
                Call ApplyFdInput(InputTextBox03, New EventArgs)
                Call ApplyFbInput(InputTextBox04, New EventArgs)
            End If

        Else
            InfoGroupBox01.Enabled = False
            Call ResetFaGroup()
        End If
    End Sub


    ''' <summary>
    ''' Unlike postaviOvjesneUzniceKabine, this depends only on the English direct-drive text in
    ''' cbTipPogona, not on GetOptionCombo28. Any other text enables InfoGroupBox02 and its inputs.
    ''' </summary>
    Public Sub postaviOvjesneUzniceProtuuteg()
        If cbTipPogona.Text = hpu_direktni_pogon.item_en Then
            InfoGroupBox02.Enabled = False
            Call ResetFeGroup()
        Else
            InfoGroupBox02.Enabled = True

            Call InputValidator.ApplyEnabledState(InputTextBox07, True, False)
            Call InputValidator.ApplyEnabledState(InputTextBox09, True, False)
            Call InputValidator.ApplyEnabledState(InputTextBox10, True, False)
            Call InputValidator.ApplyEnabledState(InputTextBox08, True, False)

            InfoLabel16.Enabled = True
            InfoLabel14.Enabled = True
            InfoLabel15.Enabled = True
            InfoLabel12.Enabled = True
            InfoLabel13.Enabled = True
            InfoLabel11.Enabled = True
            InfoLabel10.Enabled = True

            ' As in the cabin method, each handler gets its box as sender so the values already
            ' typed are processed again once the group is enabled.
            Call ApplyFgInput(InputTextBox10, New EventArgs)
            Call ApplyFeInput(InputTextBox07, New EventArgs)
            Call ApplyFhInput(InputTextBox08, New EventArgs)
            Call ApplyFfInput(InputTextBox09, New EventArgs)
        End If
    End Sub


#End Region

End Class
