' Event handlers for the lift data form that move an edited control's value or selection into
' ModelData and then, in most cases, call the matching dep_ routine so dependent values update.
' Numeric counterweight rail inputs land in RailCwr's Value fields, Q is read as an unsigned
' integer, and beta and gamma are read from combos and echoed back in degrees. Many handlers first
' mirror a selected index between paired combos or onto izracunVodilice_Form, and most of that
' mirroring runs only when ModelData._isMetric is set. _hasUnsavedChanges is shared: the degree
' handlers raise it while they rewrite combo text, and the beta and gamma combo readers do nothing
' while it is raised.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Reads the sender as a number, passing 0 and Double.MaxValue as the range, and stores it in
    ''' RailCwr.Value11. dep_vodilica_cwr runs only in metric mode; otherwise the value is stored
    ''' with no further update. The handlers that follow repeat this pattern for other Value fields.
    ''' </summary>
    Private Sub ReadAgoInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value11 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgpInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value12 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgqInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value13 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgrInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value14 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgsInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value15 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgtInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value16 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAguInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value17 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgvInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value18 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgwInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value19 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgxInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value20 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    ''' <summary>
    ''' The handlers above fill Value11 to Value20 in order, but this one and the three after it
    ''' write Value32, Value22, Value25 and Value28 respectively, so the control-to-field mapping
    ''' cannot be inferred from position.
    ''' </summary>
    Private Sub ReadAhjInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value32 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAgzInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value22 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAhcInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value25 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub

    Private Sub ReadAhfInput(sender As Object, e As System.EventArgs)
        ModelData.RailCwr.Value28 = InputValidator.ValidateNumericControl(sender, 0, Double.MaxValue, True, Double.MinValue)
        If ModelData._isMetric Then dep_vodilica_cwr()

    End Sub


    ''' <summary>
    ''' Copies OptionCombo31's index onto GuideCountCombo only while CheckBox2 is cleared. The
    ''' inequality test means the assignment, and any change event it raises, happens only when the
    ''' two indexes actually differ.
    ''' </summary>
    Private Sub SyncComboIndexFromCheckbox(sender As Object, e As System.EventArgs)

        If GetCheckBox2().Checked = False AndAlso
            GetGuideCountCombo().SelectedIndex <> GetOptionCombo31().SelectedIndex Then
            GetGuideCountCombo().SelectedIndex = GetOptionCombo31().SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' Copies in the opposite direction, then reads Q, the rated load, from the sender with a lower
    ''' bound of 1.
    ''' </summary>
    Private Sub SyncIndexesAndReadQ(sender As Object, e As System.EventArgs)

        ' Same condition as SyncComboIndexFromCheckbox, but the index is copied the other way,
        ' from GuideCountCombo onto OptionCombo31.
        If GetCheckBox2().Checked = False AndAlso
            GetGuideCountCombo().SelectedIndex <> GetOptionCombo31().SelectedIndex Then
            GetOptionCombo31().SelectedIndex = GetGuideCountCombo().SelectedIndex

        End If

        ModelData.Q = InputValidator.ValidateUIntControl(sender, 1, UInteger.MaxValue, True)
        ' Writes the validated Q back as GuideCountCombo's text, so that control shows the stored
        ' number rather than the raw entry.
        GetGuideCountCombo().Text = ModelData.Q.ToString
        dep_Q()

    End Sub

    Private Sub ShowCabinGripperType(sender As Object, e As System.EventArgs)
        dep_tipZahvatnogUredajaKabine()

    End Sub


    ''' <summary>
    ''' In metric mode the chosen index is copied onto the matching combo of izracunVodilice_Form,
    ''' reached through its My.Forms default instance, which keeps both forms' selections in step.
    ''' The dep_ call runs in either mode. The next three handlers do the same for the other rail
    ''' and guide combos.
    ''' </summary>
    Private Sub ApplyRailTypeCr(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            My.Forms.izracunVodilice_Form.CabinRailTypeCombo().SelectedIndex = SelectorTwo().SelectedIndex
        End If
        dep_vrstaVodilice_cr()


    End Sub

    Private Sub ApplyRailTypeCwr(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            My.Forms.izracunVodilice_Form.CounterweightRailTypeCombo().SelectedIndex = SelectorThree().SelectedIndex
        End If
        dep_vrstaVodilice_cwr()


    End Sub

    Private Sub ApplyGuideTypeCr(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            My.Forms.izracunVodilice_Form.CabinGuideTypeCombo().SelectedIndex = SelectorOne().SelectedIndex
        End If
        dep_tipVodilice_cr()


    End Sub

    Private Sub ApplyGuideTypeCwr(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            My.Forms.izracunVodilice_Form.CounterweightGuideTypeCombo().SelectedIndex = SelectorFour().SelectedIndex
        End If
        dep_tipVodilice_cwr()


    End Sub

    Private Sub ValidateFactorIndex(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            ' When OptionCombo28 is at index 0, only suspension factor indexes 0 and 1 are
            ' accepted. A higher index is reset to CInt(DemoMaxFactor - 1), so a DemoMaxFactor of
            ' 2 gives index 1, and the message is shown.
            If GetOptionCombo28().SelectedIndex = 0 AndAlso GetSuspensionFactorCombo().SelectedIndex > 1 Then
                GetSuspensionFactorCombo().SelectedIndex = CInt(ModelData.DemoMaxFactor - 1)
                MsgBox(demoIzabraniFaktorOvjesaNijePodrzan_msg, MsgBoxStyle.OkOnly)
                ' Leaving here skips both the copy to ComboBox18 and dep_ik, so a rejected choice
                ' leaves those untouched.
                Exit Sub
            End If
            GetComboBox18().SelectedIndex = GetSuspensionFactorCombo().SelectedIndex
        End If
        ' dep_ik still runs outside metric mode, where no check or mirroring is done.
        dep_ik()

    End Sub

    ''' <summary>
    ''' Reverse of ValidateFactorIndex: it applies the same limit to ComboBox18, copies ComboBox18
    ''' onto SuspensionFactorCombo, and calls no dep_ routine.
    ''' </summary>
    Private Sub ValidateFactorIndexAlt(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            If GetOptionCombo28().SelectedIndex = 0 AndAlso GetComboBox18().SelectedIndex > 1 Then
                GetComboBox18().SelectedIndex = CInt(ModelData.DemoMaxFactor - 1)
                MsgBox(demoIzabraniFaktorOvjesaNijePodrzan_msg, MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            GetSuspensionFactorCombo().SelectedIndex = GetComboBox18().SelectedIndex
        End If

    End Sub

    ''' <summary>
    ''' In metric mode, copies ComboBox16's index to OptionCombo20 before dep_smjestajPogona runs.
    ''' SyncPositionCombo copies the other way and calls nothing.
    ''' </summary>
    Private Sub SyncPositionIndex(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            GetOptionCombo20().SelectedIndex = GetComboBox16().SelectedIndex
        End If
        dep_smjestajPogona()


    End Sub

    Private Sub SyncPositionCombo(sender As Object, e As System.EventArgs)
        If ModelData._isMetric Then
            GetComboBox16().SelectedIndex = GetOptionCombo20().SelectedIndex
        End If


    End Sub

    Private Sub UpdateModeFromSelection(sender As Object, e As System.EventArgs)
        ' And does not short-circuit, so every operand is evaluated. An index of 0, or -1 with
        ' nothing selected, picks mode 0; index 1 picks mode 1; any other index leaves the mode
        ' alone. The Mode <> test keeps ApplyMode from being called again for a mode that is
        ' already set, and nothing changes outside metric mode.
        If GetOptionCombo28().SelectedIndex <= 0 And SettingsStore.Mode <> 0 And ModelData._isMetric Then
            SettingsStore.Mode = 0
            SettingsStore.ApplyMode(0)
        ElseIf GetOptionCombo28().SelectedIndex = 1 And SettingsStore.Mode <> 1 And ModelData._isMetric Then
            SettingsStore.Mode = 1
            SettingsStore.ApplyMode(1)
        End If

    End Sub

    Private Sub ApplyPlantType(sender As Object, e As System.EventArgs)
        dep_vrstaPogona()


    End Sub

    Private Sub ApplyUsageType(sender As Object, e As System.EventArgs)
        dep_namjenaDizala()


    End Sub

    Private Sub ApplyClipPlacement(sender As Object, e As System.EventArgs)
        dep_smjestajKlipa()

    End Sub

    Private Sub ApplyCounterweightGripperType(sender As Object, e As System.EventArgs)
        dep_tipZahvatnogUredajaProtuutega()


    End Sub

    Private Sub ReadQInput(sender As Object, e As System.EventArgs)
        ' Same read as the end of SyncIndexesAndReadQ, without the index sync.
        ModelData.Q = InputValidator.ValidateUIntControl(sender, 1, UInteger.MaxValue, True)
        GetGuideCountCombo().Text = ModelData.Q.ToString
        dep_Q()

    End Sub

    Private Sub ReadBetaFromCombo(sender As Object, e As System.EventArgs)
        ' Skipped while _hasUnsavedChanges is raised, which ReadBetaDegrees does while rewriting
        ' combo text, so change events from those writes that reach this handler do not read beta
        ' again.
        If Not _hasUnsavedChanges Then
            ModelData.Beta = InputValidator.ValidateComboValue(CType(sender, ComboBox))
            dep_beta()
        End If

    End Sub

    Private Sub ReadGamaFromCombo(sender As Object, e As System.EventArgs)
        If Not _hasUnsavedChanges Then
            ModelData.Gamma = InputValidator.ValidateSecondComboValue(CType(sender, ComboBox))
            dep_gama()
        End If

    End Sub

    Private Sub ApplyTensionType(sender As Object, e As System.EventArgs)
        dep_tipUzadi()


    End Sub

    ''' <summary>
    ''' Reads gamma, then shows it in ComboBox02 in degrees as radians times 180 / π, so a gamma of
    ''' π/6 displays as 30 in the looked-up number format.
    ''' </summary>
    Private Sub ReadGamaDegrees(sender As Object, e As System.EventArgs)
        ModelData.Gamma = InputValidator.ValidateSecondComboValue(CType(sender, ComboBox))
        ' Raising the flag around the writes makes ReadGamaFromCombo ignore any change events they
        ' cause. The flag is cleared again before dep_gama runs.
        _hasUnsavedChanges = True
        ' Clearing the selection first leaves no list item chosen, so the computed value stands as
        ' free text in the combo.
        GetComboBox02().SelectedIndex = -1
        GetComboBox02().Text = (ModelData.Gamma * 180 / Math.PI).ToString(StringLookup.GetText(-457088206))
        _hasUnsavedChanges = False

        dep_gama()

    End Sub

    ''' <summary>
    ''' Same sequence as ReadGamaDegrees, applied to beta and writing to ComboBox03.
    ''' </summary>
    Private Sub ReadBetaDegrees(sender As Object, e As System.EventArgs)
        ModelData.Beta = InputValidator.ValidateComboValue(CType(sender, ComboBox))
        _hasUnsavedChanges = True
        GetComboBox03().SelectedIndex = -1
        GetComboBox03().Text = (ModelData.Beta * 180 / Math.PI).ToString(StringLookup.GetText(-457088206))
        _hasUnsavedChanges = False

        dep_beta()
    End Sub

    Private Sub ApplyClipPlacementOnCheck(sender As Object, e As System.EventArgs)
        dep_smjestajKlipa()

    End Sub


    ''' <summary>
    ''' Acts only when RadioButton5 is checked, so an event from the button being cleared does
    ''' nothing and the dep_ routine runs once per switch. The next three handlers follow the same
    ''' rule for their own buttons.
    ''' </summary>
    Private Sub ApplyCentralRadio(sender As Object, e As System.EventArgs)
        If GetRadioButton5().Checked Then dep_centralno_RadioButton()

    End Sub
    Private Sub ApplyEccentricRadio(sender As Object, e As System.EventArgs)
        If GetRadioButton6().Checked Then dep_ekscentricno_RadioButton()


    End Sub
    Private Sub ApplyConsoleRadio(sender As Object, e As System.EventArgs)
        If GetRadioButton4().Checked Then dep_konzolarno_RadioButton()


    End Sub
    Private Sub ApplyPanoramicRadio(sender As Object, e As System.EventArgs)
        If GetRadioButton32().Checked Then dep_panoramski_RadioButton()


    End Sub
    ''' <summary>
    ''' Empty handler: the event is received and nothing is changed.
    ''' </summary>
    Private Sub IgnoreEvent(sender As Object, e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Two buttons lead to dep_n_cyl, and each handler acts only when its own button is the one
    ''' checked.
    ''' </summary>
    Private Sub ApplyNCylRadio(sender As Object, e As System.EventArgs)
        If GetOptionButton05().Checked Then dep_n_cyl()


    End Sub
    Private Sub ApplyNCylRadioAlt(sender As Object, e As System.EventArgs)
        If GetOptionButton04().Checked Then dep_n_cyl()


    End Sub

    ''' <summary>
    ''' Three buttons share dep_n_stupnjeva_klipa, each acting only when it becomes checked.
    ''' </summary>
    Private Sub ApplyClipDegreesRadio(sender As Object, e As System.EventArgs)
        If DataRadioButton3().Checked Then dep_n_stupnjeva_klipa()


    End Sub
    Private Sub ApplyClipDegreesRadioAlt(sender As Object, e As System.EventArgs)
        If DataRadioButton2().Checked Then dep_n_stupnjeva_klipa()


    End Sub
    Private Sub ApplyClipDegreesRadioThird(sender As Object, e As System.EventArgs)
        If DataRadioButton1().Checked Then dep_n_stupnjeva_klipa()


    End Sub
    ''' <summary>
    ''' Five buttons share dep_utor_radiobutton under the same checked-only rule.
    ''' </summary>
    Private Sub ApplyUtorRadio(sender As Object, e As System.EventArgs)
        If GetRadioButton19().Checked Then dep_utor_radiobutton()
    End Sub
    Private Sub ApplyUtorRadioAlt(sender As Object, e As System.EventArgs)
        If GetRadioButton18().Checked Then dep_utor_radiobutton()
    End Sub
    Private Sub ApplyUtorRadioThird(sender As Object, e As System.EventArgs)
        If GetOptionButton03().Checked Then dep_utor_radiobutton()
    End Sub
    Private Sub ApplyUtorRadioFourth(sender As Object, e As System.EventArgs)
        If GetOptionButton02().Checked Then dep_utor_radiobutton()
    End Sub
    Private Sub ApplyUtorRadioFifth(sender As Object, e As System.EventArgs)
        If GetOptionButton01().Checked Then dep_utor_radiobutton()
    End Sub
    ''' <summary>
    ''' Second empty handler, behaving the same as IgnoreEvent.
    ''' </summary>
    Private Sub IgnoreEventAlt(sender As Object, e As System.EventArgs)
    End Sub

End Class
