' Keeps the enabled and ticked state of this form's controls in line with the user's current
' choices. ApplyModeSettings reads four radio buttons, sets the Enabled and Checked state of four
' checkboxes, and passes a flag pair for each related text box to
' InputValidator.ApplyEnabledState. It then calls four further update routines.
' PopulateMessageLists rebuilds two combo boxes from the same message fields, chosen by
' GetCheckBox08 and the index of GetOptionCombo28, and selects the first entry in each. Both
' methods work only through the form's shared controls, so calling either one again recomputes the
' state from the current inputs.
Partial Public Class podaciDizalo_Form
    Inherits Form

#Region "Pozamašćivanje pedalama"
    ''' <summary>
    ''' The radio buttons are tested in the order GetRadioButton6, 5, 4, 32, and only the first one
    ''' that is checked is applied. If none is checked, no control is touched, but the four calls at
    ''' the end still run. In every branch, each text box gets either (True, False) or (False,
    ''' True), and each checkbox that is disabled is also unchecked.
    ''' </summary>
    Private Sub ApplyModeSettings()
        ' In this branch the Prebacivo checkbox is enabled and ticked, and all three of its boxes
        ' get (True, False). The DoleFiksirao checkbox stays enabled but unticked; its name and
        ' height boxes still get (True, False), while SixthTextBox gets (False, True). The
        ' GoreFiksirao and Dodatno groups are disabled.
        If GetRadioButton6.Checked Then
            CheckBoxGazistePrebacivoDaLiPre.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePo, True, False)
            'drugi
            InputValidator.ApplyEnabledState(TextBoxKuceGazistePo, True, False)

            ' Setting Checked raises the checkbox's CheckedChanged event whenever the value
            ' actually changes. Any attached handler therefore runs at this point, before the rest
            ' of this branch has set its controls.
            CheckBoxGazistePrebacivoDaLiPre.Checked = True
            InputValidator.ApplyEnabledState(NinthTextBox, True, False)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteGoreFiksiraoPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiraoPo, False, True)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SeventhTextBox, False, True)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePrenosivogaDoleFiksiranogaPo, True, False)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiranogaPrenosivogaPo, True, False)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SixthTextBox, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxNazivGazisteDodatnogPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDodatnogPo, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(FifthTextBox, False, True)

        ElseIf GetRadioButton5.Checked Then
            ' This branch matches the GetRadioButton6 branch, except that the DoleFiksirao name
            ' and height boxes get (False, True) instead of (True, False). The DoleFiksirao
            ' checkbox itself stays enabled.
            CheckBoxGazistePrebacivoDaLiPre.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePo, True, False)
            'drugi
            InputValidator.ApplyEnabledState(TextBoxKuceGazistePo, True, False)

            CheckBoxGazistePrebacivoDaLiPre.Checked = True
            InputValidator.ApplyEnabledState(NinthTextBox, True, False)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteGoreFiksiraoPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiraoPo, False, True)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SeventhTextBox, False, True)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePrenosivogaDoleFiksiranogaPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiranogaPrenosivogaPo, False, True)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SixthTextBox, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxNazivGazisteDodatnogPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDodatnogPo, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(FifthTextBox, False, True)

        ElseIf GetRadioButton4.Checked Then
            ' Prebacivo is enabled and ticked, as in the two branches above. GoreFiksirao and
            ' Dodatno are enabled but left unticked, and the DoleFiksirao group is disabled.
            CheckBoxGazistePrebacivoDaLiPre.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePo, True, False)
            'drugi
            InputValidator.ApplyEnabledState(TextBoxKuceGazistePo, True, False)

            CheckBoxGazistePrebacivoDaLiPre.Checked = True
            InputValidator.ApplyEnabledState(NinthTextBox, True, False)

            ' Within the GoreFiksirao and Dodatno groups, only TextBoxVisinaGazisteGoreFiksiraoPo
            ' and TextBoxVisinaGazisteDoleFiksiraoPo get (True, False). Every other box in those
            ' groups gets (False, True).
            CheckBoxGazisteGoreFiksiraoDaLiPren.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteGoreFiksiraoPo, True, False)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiraoPo, True, False)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SeventhTextBox, False, True)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePrenosivogaDoleFiksiranogaPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiranogaPrenosivogaPo, False, True)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SixthTextBox, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazisteDodatnogPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDodatnogPo, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(FifthTextBox, False, True)

        ElseIf GetRadioButton32.Checked Then
            ' This branch is the mirror of the others. DoleFiksirao becomes the only group enabled
            ' and ticked, with all three of its boxes given (True, False), and every other group
            ' is disabled, unticked and given (False, True).
            CheckBoxGazisteDoleFiksiraoDaLiPren.Enabled = True
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePrenosivogaDoleFiksiranogaPo, True, False)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiranogaPrenosivogaPo, True, False)

            CheckBoxGazisteDoleFiksiraoDaLiPren.Checked = True
            InputValidator.ApplyEnabledState(SixthTextBox, True, False)

            CheckBoxGazistePrebacivoDaLiPre.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxNazivGazistePo, False, True)

            InputValidator.ApplyEnabledState(TextBoxKuceGazistePo, False, True)

            CheckBoxGazistePrebacivoDaLiPre.Checked = False
            InputValidator.ApplyEnabledState(NinthTextBox, False, True)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteGoreFiksiraoPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDoleFiksiraoPo, False, True)

            CheckBoxGazisteGoreFiksiraoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(SeventhTextBox, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Enabled = False
            InputValidator.ApplyEnabledState(TextBoxNazivGazisteDodatnogPo, False, True)

            InputValidator.ApplyEnabledState(TextBoxVisinaGazisteDodatnogPo, False, True)

            CheckBoxGazisteDodatnoDaLiPren.Checked = False
            InputValidator.ApplyEnabledState(FifthTextBox, False, True)
        End If
        ' These four calls follow every branch, and they also run when no radio button is checked.
        ' Because they come last, the checkbox and text-box states set above are already in place
        ' when they start.
        ApplyReportSlot0()
        ApplyReportSlot1()
        ApplyReportSlot2()
        ApplyInputModeState()
    End Sub
#End Region

    ''' <summary>
    ''' Both combo boxes always end up with the same list. With GetCheckBox08 ticked and
    ''' GetOptionCombo28 at index 0, they get three entries. With it ticked and any other index,
    ''' including -1 when nothing is selected, they get the single uVoznomOknu_msg. With it unticked
    ''' they get the three strojarnici messages.
    ''' </summary>
    Private Sub PopulateMessageLists()
        ' Clearing first stops repeated calls from appending to the previous list and producing
        ' duplicates.
        GetComboBox16.Items.Clear()
        GetOptionCombo20.Items.Clear()
        If GetCheckBox08.Checked Then
            If GetOptionCombo28.SelectedIndex = 0 Then
                GetComboBox16.Items.Add(uVoznomOknuNaNosacu_msg)
                GetComboBox16.Items.Add(uVoznomOknuNaVodilicama_msg)
                GetComboBox16.Items.Add(naDnuVoznogOkna_msg)
                GetOptionCombo20.Items.Add(uVoznomOknuNaNosacu_msg)
                GetOptionCombo20.Items.Add(uVoznomOknuNaVodilicama_msg)
                GetOptionCombo20.Items.Add(naDnuVoznogOkna_msg)

            Else
                GetComboBox16.Items.Add(uVoznomOknu_msg)
                GetOptionCombo20.Items.Add(uVoznomOknu_msg)

            End If
        ElseIf GetOptionCombo28.SelectedIndex = 0 Then
            ' With GetCheckBox08 unticked, both branches add the same three messages in the same
            ' order, so GetOptionCombo28's index does not change the result.
            GetComboBox16.Items.Add(uStrojarniciIznadVoznogOkna_msg)
            GetComboBox16.Items.Add(uStrojarniciIspodVoznogOkna_msg)
            GetComboBox16.Items.Add(uStrojarniciPoredVoznogOkna_msg)
            GetOptionCombo20.Items.Add(uStrojarniciIznadVoznogOkna_msg)
            GetOptionCombo20.Items.Add(uStrojarniciIspodVoznogOkna_msg)
            GetOptionCombo20.Items.Add(uStrojarniciPoredVoznogOkna_msg)
        Else
            GetComboBox16.Items.Add(uStrojarniciIznadVoznogOkna_msg)
            GetComboBox16.Items.Add(uStrojarniciIspodVoznogOkna_msg)
            GetComboBox16.Items.Add(uStrojarniciPoredVoznogOkna_msg)
            GetOptionCombo20.Items.Add(uStrojarniciIznadVoznogOkna_msg)
            GetOptionCombo20.Items.Add(uStrojarniciIspodVoznogOkna_msg)
            GetOptionCombo20.Items.Add(uStrojarniciPoredVoznogOkna_msg)
        End If
        ' Every path above adds at least one item, so index 0 is valid here; on an empty list this
        ' assignment would throw ArgumentOutOfRangeException. Setting the index also raises
        ' SelectedIndexChanged when the selection changes, so any handler on either combo runs at
        ' this point.
        GetComboBox16.SelectedIndex = 0
        GetOptionCombo20.SelectedIndex = 0
    End Sub
End Class
