' Keeps groups of input controls in step with checkbox and combo-box choices: it toggles their
' enabled state and edits their Tag strings with a looked-up marker, which is appended while a
' control is switched off and removed with Replace when it is switched back on.
' UpdateDeflectionPulleyChoices gates two checkbox-driven routines, postaviUzniceSkretanje_c and
' postaviUzniceSkretanje_cw. Each one either clears its boxes, or writes 0.01 defaults where the
' matching ModelData value is zero and then calls its Apply...Input routines. ApplyDrivePanelState
' does the same for two more checkbox and text-box pairs. The two Items routines rebuild the
' safety-gear lists from ModelData.vb, and postaviZahvatniUredajProtuutega mirrors the
' counterweight choice onto tags of izracunVodilice_Form, so its list must be filled before it is
' enabled.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Driven by ChoiceBox01. Unchecked, it clears and disables the InputBox04 to InputBox07 group
    ''' and its labels and marks GetPanel1; checked, it enables the group, seeds zero values and
    ''' strips the marker. ApplyEnabledState is called with (False, True) to switch off and (True,
    ''' False) to switch on, the pairing used throughout.
    ''' </summary>
    Public Sub postaviUzniceSkretanje_c()
        If Not ChoiceBox01.Checked Then
            ResetEsGroup()

            InputValidator.ApplyEnabledState(InputBox04, False, True)

            InputValidator.ApplyEnabledState(InputBox05, False, True)

            InputValidator.ApplyEnabledState(InputBox06, False, True)

            InputValidator.ApplyEnabledState(InputBox07, False, True)

            InfoLabel103.Enabled = False
            InfoLabel083.Enabled = False
            InfoLabel093.Enabled = False
            InfoLabel073.Enabled = False
            InfoLabel063.Enabled = False
            InfoLabel053.Enabled = False
            InfoLabel043.Enabled = False

            ' Each pass through this branch appends one more copy, and the Replace in the checked
            ' branch removes every copy at once. GetPanel1.Tag is read directly here, so it must
            ' already hold a value.
            GetPanel1.Tag = GetPanel1.Tag.ToString & StringLookup.GetString(-457109450)

            ' ChoiceGroup is marked only when ChoiceBox02 is unchecked as well, and
            ' postaviUzniceSkretanje_cw applies the mirror test; checking either box strips the
            ' marker.
            If Not ChoiceBox02.Checked Then
                ChoiceGroup.Tag = ChoiceGroup.Tag.ToString & StringLookup.GetString(-457109450)
            End If
        Else
            ' A zero in ModelData prefills the box with 0.01, formatted with a looked-up format
            ' string, before the Apply calls read it; InputBox04 gets no such default. Example: et
            ' = 2 and eu = 0 fills only InputBox06.
            If ModelData.et = 0 Then
                InputValidator.SetTextAndBackColor(InputBox05, (0.01).ToString(StringLookup.GetString(-457088206)))
            End If

            If ModelData.eu = 0 Then
                InputValidator.SetTextAndBackColor(InputBox06, (0.01).ToString(StringLookup.GetString(-457088206)))
            End If

            If ModelData.ev = 0 Then
                InputValidator.SetTextAndBackColor(InputBox07, (0.01).ToString(StringLookup.GetString(-457088206)))
            End If

            InputValidator.ApplyEnabledState(InputBox04, True, False)

            InputValidator.ApplyEnabledState(InputBox05, True, False)

            InputValidator.ApplyEnabledState(InputBox06, True, False)

            InputValidator.ApplyEnabledState(InputBox07, True, False)

            InfoLabel103.Enabled = True
            InfoLabel083.Enabled = True
            InfoLabel093.Enabled = True
            InfoLabel073.Enabled = True
            InfoLabel063.Enabled = True
            InfoLabel053.Enabled = True
            InfoLabel043.Enabled = True

            ' These calls come after the defaults and enabling, so each Apply routine sees the
            ' final text of its box without waiting for a user edit.
            ApplyEsInput(InputBox04, New EventArgs)
            ApplyEtInput(InputBox05, New EventArgs)
            ApplyEuInput(InputBox06, New EventArgs)
            ApplyEvInput(InputBox07, New EventArgs)

            ' Unlike the unchecked branch, a null Tag becomes an empty string first so ToString
            ' and Replace have a value.
            If IsNothing(GetPanel1.Tag) Then
                GetPanel1.Tag = String.Empty
            End If

            GetPanel1.Tag = GetPanel1.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)

            If Not ChoiceGroup.Tag Is Nothing Then
                ChoiceGroup.Tag = ChoiceGroup.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Mirror of postaviUzniceSkretanje_c for ChoiceBox02, GetPanel2 and the GetTextBox102,
    ''' GetTextBox112, InputBox01, InputBox022 group. Here GetTextBox102 is the box without a 0.01
    ''' default, and ModelData.ex, ey and ez decide the other three.
    ''' </summary>
    Public Sub postaviUzniceSkretanje_cw()
        If Not ChoiceBox02.Checked Then
            ResetEwGroup()

            InputValidator.ApplyEnabledState(GetTextBox102, False, True)

            InputValidator.ApplyEnabledState(GetTextBox112, False, True)

            InputValidator.ApplyEnabledState(InputBox01, False, True)

            InputValidator.ApplyEnabledState(InputBox022, False, True)

            GetLabel392.Enabled = False
            GetLabel372.Enabled = False
            GetLabel382.Enabled = False
            GetLabel362.Enabled = False
            InfoLabel033.Enabled = False
            InfoLabel023.Enabled = False
            InfoLabel012.Enabled = False

            ' In the enable branch below, the Replace is skipped entirely when GetPanel2.Tag is
            ' Nothing, instead of the Tag being initialised.
            GetPanel2.Tag = GetPanel2.Tag.ToString & StringLookup.GetString(-457109450)

            If Not ChoiceBox01.Checked Then
                ChoiceGroup.Tag = ChoiceGroup.Tag.ToString & StringLookup.GetString(-457109450)
            End If
        Else
            If ModelData.ex = 0 Then
                InputValidator.SetTextAndBackColor(GetTextBox112, (0.01).ToString(StringLookup.GetString(-457088206)))
            End If

            If ModelData.ey = 0 Then
                InputValidator.SetTextAndBackColor(InputBox01, (0.01).ToString(StringLookup.GetString(-457088206)))
            End If

            If ModelData.ez = 0 Then
                InputValidator.SetTextAndBackColor(InputBox022, (0.01).ToString(StringLookup.GetString(-457088206)))
            End If

            InputValidator.ApplyEnabledState(GetTextBox102, True, False)

            InputValidator.ApplyEnabledState(GetTextBox112, True, False)

            InputValidator.ApplyEnabledState(InputBox01, True, False)

            InputValidator.ApplyEnabledState(InputBox022, True, False)

            GetLabel392.Enabled = True
            GetLabel372.Enabled = True
            GetLabel382.Enabled = True
            GetLabel362.Enabled = True
            InfoLabel033.Enabled = True
            InfoLabel023.Enabled = True
            InfoLabel012.Enabled = True

            ApplyEwInput(GetTextBox102, New EventArgs)
            ApplyExInput(GetTextBox112, New EventArgs)
            ApplyEyInput(InputBox01, New EventArgs)
            ApplyEzInput(InputBox022, New EventArgs)

            If Not GetPanel2.Tag Is Nothing Then
                GetPanel2.Tag = GetPanel2.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            End If

            If Not ChoiceGroup.Tag Is Nothing Then
                ChoiceGroup.Tag = ChoiceGroup.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only index 0 of GetOptionCombo28 makes the two checkboxes available; any other index
    ''' disables the group and both panels and unchecks both boxes. Both routines are then handed to
    ''' ModelData.RunCallback in every case, after the checkbox states are settled, and with the
    ''' boxes unchecked each routine takes its clearing branch.
    ''' </summary>
    Private Sub UpdateDeflectionPulleyChoices()
        If GetOptionCombo28.SelectedIndex = 0 Then
            ChoiceGroup.Enabled = True
            ChoiceBox01.Enabled = True
            ChoiceBox02.Enabled = True
            GetPanel1.Enabled = True
            GetPanel2.Enabled = True
        Else
            ChoiceGroup.Enabled = False
            GetPanel1.Enabled = False
            GetPanel2.Enabled = False

            ChoiceBox01.Checked = False
            ChoiceBox02.Checked = False
        End If

        ModelData.RunCallback(AddressOf postaviUzniceSkretanje_c)
        ModelData.RunCallback(AddressOf postaviUzniceSkretanje_cw)
    End Sub

    Private Sub NoOpHandler()


    End Sub

    ''' <summary>
    ''' Null Tags become empty strings up front, so every ToString, Replace and concatenation below
    ''' has a value.
    ''' </summary>
    Private Sub ApplyDrivePanelState()

        If IsNothing(GetTextBox82.Tag) Then
            GetTextBox82.Tag = String.Empty
        End If

        If IsNothing(GetTextBox62.Tag) Then
            GetTextBox62.Tag = String.Empty
        End If

        If IsNothing(GetCheckBox01.Tag) Then
            GetCheckBox01.Tag = String.Empty
        End If

        If IsNothing(GetCheckBox3.Tag) Then
            GetCheckBox3.Tag = String.Empty
        End If

        ' Index 0 opens both checkboxes and their text boxes, and any other index unchecks and
        ' locks them. The two checks after this block then override per box, so a text box stays
        ' usable only while its checkbox is checked.
        If GetOptionCombo28.SelectedIndex = 0 Then

            InputValidator.ApplyEnabledState(GetTextBox82, True, False)

            InputValidator.ApplyEnabledState(GetTextBox62, True, False)

            GetCheckBox01.Enabled = True
            GetCheckBox3.Enabled = True

            GetTextBox82.Tag = GetTextBox82.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            GetTextBox62.Tag = GetTextBox62.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            GetCheckBox01.Tag = GetCheckBox01.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            GetCheckBox3.Tag = GetCheckBox3.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)

            GetLabel252.Enabled = True
            GetLabel263.Enabled = True
            GetLabel283.Enabled = True
            GetLabel272.Enabled = True

        Else

            GetCheckBox01.Checked = False
            GetCheckBox3.Checked = False

            GetLabel252.Enabled = False
            GetLabel263.Enabled = False
            GetLabel283.Enabled = False
            GetLabel272.Enabled = False

            InputValidator.ApplyEnabledState(GetTextBox82, False, True)

            InputValidator.ApplyEnabledState(GetTextBox62, False, True)

            GetCheckBox01.Enabled = False
            GetCheckBox3.Enabled = False

            GetTextBox82.Tag = GetTextBox82.Tag.ToString & StringLookup.GetString(-457109450)
            GetTextBox62.Tag = GetTextBox62.Tag.ToString & StringLookup.GetString(-457109450)
            GetCheckBox01.Tag = GetCheckBox01.Tag.ToString & StringLookup.GetString(-457109450)
            GetCheckBox3.Tag = GetCheckBox3.Tag.ToString & StringLookup.GetString(-457109450)

        End If


        ' GetCheckBox01 owns GetTextBox82 and labels GetLabel263 and GetLabel272. Unchecked, the
        ' box is disabled and given looked-up text, EgValue is zeroed and a marker is appended.
        ' Example: for a nonzero index both checkboxes were just unchecked, so this block and the
        ' next run after the else branch and each Tag ends holding the marker twice. With index 0
        ' and this box unchecked, the marker stripped above is appended once again.
        If Not GetCheckBox01.Checked Then
            GetLabel263.Enabled = False
            GetLabel272.Enabled = False

            InputValidator.ApplyEnabledState(GetTextBox82, False, True)

            InputValidator.SetTextAndBackColor(GetTextBox82, StringLookup.GetString(-457119959))

            ModelData.EgValue = 0UI

            GetTextBox82.Tag = GetTextBox82.Tag.ToString & StringLookup.GetString(-457109450)
        End If

        ' Same rule for GetCheckBox3, GetTextBox62, GetLabel252, GetLabel283 and
        ' ModelData.EiValue.
        If Not GetCheckBox3.Checked Then
            GetLabel252.Enabled = False
            GetLabel283.Enabled = False

            InputValidator.ApplyEnabledState(GetTextBox62, False, True)

            InputValidator.SetTextAndBackColor(GetTextBox62, StringLookup.GetString(-457119959))

            ModelData.EiValue = 0UI

            GetTextBox62.Tag = GetTextBox62.Tag.ToString & StringLookup.GetString(-457109450)
        End If

    End Sub

    ''' <summary>
    ''' The car's safety-gear choices narrow as rated speed vb rises. Below 0.63 there are four
    ''' types, from 0.63 up to and including 1 there are two, and above 1 only the progressive
    ''' type. For example, vb = 0.8 gives two entries.
    ''' </summary>
    Public Sub postaviZahvatniUredajKabineItems()
        ' Clearing first keeps repeated calls from stacking duplicate entries.
        SecondComboBox.Items.Clear()
        If ModelData.vb < 0.63 Then
            SecondComboBox.Items.Add(sTrenutnimDjelovanjem_msg)
            SecondComboBox.Items.Add(sTrenutnimDjelovanjemIValjkom_msg)
            SecondComboBox.Items.Add(sTrenutnimDjelovanjemIPrigusenjem_msg)
            SecondComboBox.Items.Add(sPostupnimDjelovanjem_msg)
        Else
            If ModelData.vb <= 1 Then
                SecondComboBox.Items.Add(sTrenutnimDjelovanjemIPrigusenjem_msg)
                SecondComboBox.Items.Add(sPostupnimDjelovanjem_msg)
            Else
                SecondComboBox.Items.Add(sPostupnimDjelovanjem_msg)
            End If
        End If

        ' One extra entry, added last, appears only when GetOptionCombo28 shows
        ' hidraulicnoDizalo_msg and GetOptionCombo27 shows direktni_msg, each matched in its
        ' item_en or item_hr form. Example: vb = 1.5 with both matches gives two items, with
        ' sPostupnimDjelovanjem_msg first.
        If ((GetOptionCombo28.Text = hidraulicnoDizalo_msg.item_en) Or _
            (GetOptionCombo28.Text = hidraulicnoDizalo_msg.item_hr)) And _
           ((GetOptionCombo27.Text = direktni_msg.item_en) Or _
            (GetOptionCombo27.Text = direktni_msg.item_hr)) Then
            SecondComboBox.Items.Add(protulomniVentil_msg)
        End If

        ' Every branch adds at least one entry, so index 0 always exists here.
        SecondComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The counterweight bound is inclusive (vb &lt;= 1), like the car's two-type bound. At vb = 1
    ''' the counterweight still offers four types while the car offers two.
    ''' </summary>
    Public Sub postaviZahvatniUredajProtuutegaItems()
        GetComboBox41.Items.Clear()
        If ModelData.vb <= 1 Then
            GetComboBox41.Items.Add(sTrenutnimDjelovanjem_msg)
            GetComboBox41.Items.Add(sTrenutnimDjelovanjemIValjkom_msg)
            GetComboBox41.Items.Add(sTrenutnimDjelovanjemIPrigusenjem_msg)
            GetComboBox41.Items.Add(sPostupnimDjelovanjem_msg)
        Else
            GetComboBox41.Items.Add(sPostupnimDjelovanjem_msg)
        End If

        ' postaviZahvatniUredajProtuutega also selects index 0 and relies on this list having been
        ' filled.
        GetComboBox41.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' GetCheckBox39 decides whether GetComboBox41 is usable, and the same choice is mirrored onto
    ''' controls of izracunVodilice_Form. Every Tag touched there is read without a null check, so
    ''' each must already hold a value.
    ''' </summary>
    Public Sub postaviZahvatniUredajProtuutega()
        If Not GetCheckBox39.Checked Then
            GetComboBox41.Enabled = False
            ' DropDown style lets the box show empty text with no selection; the enable branch
            ' returns it to DropDownList, which limits it to listed items.
            GetComboBox41.DropDownStyle = ComboBoxStyle.DropDown

            GetComboBox41.SelectedIndex = -1

            GetComboBox41.Text = String.Empty

            GetStatusLabel40.Enabled = False

            ' My.Forms returns the project's default instance, creating it on first access, so
            ' these changes land on that shared form.
            Dim ownerForm As izracunVodilice_Form = My.Forms.izracunVodilice_Form

            ownerForm.GetSectionGroup.Enabled = False

            ownerForm.GetSectionGroup.Tag = ownerForm.GetSectionGroup.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetRightTextBox.Tag = ownerForm.GetRightTextBox.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetLeftTextBox.Tag = ownerForm.GetLeftTextBox.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox15.Tag = ownerForm.GetTextBox15.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox18.Tag = ownerForm.GetTextBox18.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox182.Tag = ownerForm.GetTextBox182.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox20.Tag = ownerForm.GetTextBox20.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox23.Tag = ownerForm.GetTextBox23.Tag.ToString & StringLookup.GetString(-457109450)

            ' GetLabel362 and GetLabel422 run opposite to the rest and use a second looked-up
            ' marker: it is removed here and appended in the enable branch. This GetLabel362
            ' belongs to izracunVodilice_Form, not to the same-named label in
            ' postaviUzniceSkretanje_cw.
            ownerForm.GetLabel362.Tag = ownerForm.GetLabel362.Tag.ToString.Replace(StringLookup.GetString(-457111933), String.Empty)

            ownerForm.GetTextBox19.Tag = ownerForm.GetTextBox19.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox22.Tag = ownerForm.GetTextBox22.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox17.Tag = ownerForm.GetTextBox17.Tag.ToString & StringLookup.GetString(-457109450)

            ownerForm.GetTextBox142.Tag = ownerForm.GetTextBox142.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox122.Tag = ownerForm.GetTextBox122.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox16.Tag = ownerForm.GetTextBox16.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox21.Tag = ownerForm.GetTextBox21.Tag.ToString & StringLookup.GetString(-457109450)


            ownerForm.GetLabel422.Tag = ownerForm.GetLabel422.Tag.ToString.Replace(StringLookup.GetString(-457111933), String.Empty)


            ownerForm.GetTextBox14.Tag = ownerForm.GetTextBox14.Tag.ToString & StringLookup.GetString(-457109450)
            ownerForm.GetTextBox13.Tag = ownerForm.GetTextBox13.Tag.ToString & StringLookup.GetString(-457109450)

        Else

            GetComboBox41.Enabled = True
            GetComboBox41.DropDownStyle = ComboBoxStyle.DropDownList

            GetStatusLabel40.Enabled = True

            ' GetComboBox41 must already hold items; on an empty list, setting index 0 throws
            ' ArgumentOutOfRangeException.
            GetComboBox41.SelectedIndex = 0

            Dim ownerForm As izracunVodilice_Form = My.Forms.izracunVodilice_Form

            ownerForm.GetSectionGroup.Enabled = True

            ' Replace removes every copy of the marker, so one enable clears the Tag however many
            ' times the disable branch ran.
            ownerForm.GetSectionGroup.Tag = ownerForm.GetSectionGroup.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetRightTextBox.Tag = ownerForm.GetRightTextBox.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetLeftTextBox.Tag = ownerForm.GetLeftTextBox.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox15.Tag = ownerForm.GetTextBox15.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox18.Tag = ownerForm.GetTextBox18.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox182.Tag = ownerForm.GetTextBox182.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox20.Tag = ownerForm.GetTextBox20.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox23.Tag = ownerForm.GetTextBox23.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)

            ownerForm.GetLabel362.Tag = ownerForm.GetLabel362.Tag.ToString & StringLookup.GetString(-457111933)

            ownerForm.GetTextBox19.Tag = ownerForm.GetTextBox19.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox22.Tag = ownerForm.GetTextBox22.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox17.Tag = ownerForm.GetTextBox17.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)

            ownerForm.GetTextBox142.Tag = ownerForm.GetTextBox142.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox122.Tag = ownerForm.GetTextBox122.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox16.Tag = ownerForm.GetTextBox16.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox21.Tag = ownerForm.GetTextBox21.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)

            ownerForm.GetLabel422.Tag = ownerForm.GetLabel422.Tag.ToString & StringLookup.GetString(-457111933)

            ownerForm.GetTextBox14.Tag = ownerForm.GetTextBox14.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)
            ownerForm.GetTextBox13.Tag = ownerForm.GetTextBox13.Tag.ToString.Replace(StringLookup.GetString(-457109450), String.Empty)

        End If


    End Sub

End Class
