' Mirrors this form's rail and machine inputs into podaciDizalo_Form, marks per-case result
' controls for a report, sets localized message texts and decides which tab pages show. Each
' UpdateX and RefreshX handler follows the same steps: validate the sender through InputValidator,
' store the result in a ModelData field, copy text into the matching box on podaciDizalo_Form,
' then call that form's matching Notify method. Because of that order, Notify always runs after
' the ModelData field is written. Update handlers also rewrite the local box from the stored
' value, while Refresh handlers forward the text as typed. makniSlucajIzReporta and
' postaviSlucajUReport edit the same fifteen per-case Tag strings with the same marker.
Imports System.Windows.Forms

Partial Public Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    ' Lines 6 to 23 repeat fields of izracunVodilice_Form.vb (see README): out of the build.
#If False Then
    Friend WithEvents label19 As System.Windows.Forms.Label
    Friend WithEvents label20 As System.Windows.Forms.Label
    Friend WithEvents deltaPermSc2CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaPerm1Sc2CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents label13 As System.Windows.Forms.Label
    Friend WithEvents label14 As System.Windows.Forms.Label
    Friend WithEvents label15 As System.Windows.Forms.Label
    Friend WithEvents normalLabel As System.Windows.Forms.Label
    Friend WithEvents deltaPermSc1CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaPerm1eSc1CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lambdaCrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents omegaRCrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents omegaRCrLabel As System.Windows.Forms.Label
    Friend WithEvents lambdaCrLabel As System.Windows.Forms.Label
    Friend WithEvents lambdaCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents omegaRCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents omegaRCwrLabel As System.Windows.Forms.Label
    Friend WithEvents lambdaCwrLabel As System.Windows.Forms.Label
#End If

    ''' <summary>
    ''' WinForms reads CreateParams when the window handle is created, so this class style applies
    ''' from creation on and changing it later has no effect until the handle is recreated.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Starting from the base parameters and OR-ing in the bit keeps every other class
            ' style the base form sets.
            Dim cp As CreateParams = MyBase.CreateParams
            ' CS_NOCLOSE = &H200
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Each Sync handler copies a SelectedIndex one way, from this form to podaciDizalo_Form, and
    ''' assumes both combos list their items in the same order. An index missing from the target
    ''' combo makes the assignment throw, and -1 clears the target's selection. A changed index
    ''' raises the target combo's own SelectedIndexChanged.
    ''' </summary>
    Private Sub SyncCarRailKindIndex(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.podaciDizalo_Form.GetCarRailKindCombo().SelectedIndex = GetUnitCombo().SelectedIndex
    End Sub

    Private Sub SyncCarRailProfileIndex(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.podaciDizalo_Form.GetCarRailProfileCombo().SelectedIndex = GetModeCombo().SelectedIndex
    End Sub

    Private Sub SyncCwtRailKindIndex(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.podaciDizalo_Form.GetCwtRailKindCombo().SelectedIndex = GetSectionCombo().SelectedIndex
    End Sub

    Private Sub SyncCwtRailProfileIndex(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.podaciDizalo_Form.GetCwtRailProfileCombo().SelectedIndex = GetMaterialCombo().SelectedIndex
    End Sub

    ''' <summary>
    ''' The bounds come from ModelData, so changing _lCrMin or _lCrMax there changes this check and
    ''' both Refresh and Update handlers for this value together.
    ''' </summary>
    Private Sub UpdateLCr(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCr = InputValidator.ValidateNumericControl(sender, ModelData._lCrMin, ModelData._lCrMax, True, ModelData._lCrMax)
        ' The box is rewritten from the stored number, so it shows the validated value. That
        ' value, not the raw input, is what the next line copies to the main form.
        GetWidthBox().Text = ModelData._lCr.ToString()
        My.Forms.podaciDizalo_Form.GetLCrTextBox().Text = GetWidthBox().Text
        ' Notify is called last, after both the ModelData field and the main form's box hold the
        ' new value.
        My.Forms.podaciDizalo_Form.NotifyLCr()
    End Sub

    Private Sub UpdateLCrt(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Accepts whole numbers from 1 to 1000000. RefreshLCrtText and the two Cwrt handlers use
        ' the same limits.
        ModelData._lCrt = InputValidator.ValidateUIntControl(sender, 1UI, 1000000UI, True)
        GetDepthBox().Text = ModelData._lCrt.ToString()
        My.Forms.podaciDizalo_Form.GetLCrtTextBox().Text = GetDepthBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCrt()
    End Sub

    Private Sub UpdateNCr(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Accepts counts from 2 to 10. UpdateNCwr and both Refresh handlers for these counts
        ' repeat these limits, so they must be changed together.
        ModelData._nCr = InputValidator.ValidateUIntControl(sender, 2UI, 10UI, True)
        GetHeightBox().Text = ModelData._nCr.ToString()
        My.Forms.podaciDizalo_Form.GetNCrTextBox().Text = GetHeightBox().Text
        My.Forms.podaciDizalo_Form.NotifyNCr()
    End Sub

    Private Sub UpdateNCwr(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._nCwr = InputValidator.ValidateUIntControl(sender, 2UI, 10UI, True)
        GetLoadBox().Text = ModelData._nCwr.ToString()
        My.Forms.podaciDizalo_Form.GetNCwrTextBox().Text = GetLoadBox().Text
        My.Forms.podaciDizalo_Form.NotifyNCwr()
    End Sub

    Private Sub UpdateLCwr(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCwr = InputValidator.ValidateNumericControl(sender, ModelData._lCwrMin, ModelData._lCwrMax, True, ModelData._lCwrMax)
        GetLoadDistanceBox().Text = ModelData._lCwr.ToString()
        My.Forms.podaciDizalo_Form.GetLCwrTextBox().Text = GetLoadDistanceBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCwr()
    End Sub

    Private Sub UpdateLCwrt(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCwrt = InputValidator.ValidateUIntControl(sender, 1UI, 1000000UI, True)
        GetLoadLengthBox().Text = ModelData._lCwrt.ToString()
        My.Forms.podaciDizalo_Form.GetLCwrtTextBox().Text = GetLoadLengthBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCwrt()
    End Sub

    Private Sub UpdateFpValue(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The range is 0 to Double.MaxValue, and the fifth argument is Double.MinValue, whereas
        ' the length handlers pass their maximum in that place.
        ModelData._fp = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        ' A format string from StringLookup is used, so this box and the main form's box show that
        ' format rather than the default ToString text.
        GetModulusBox().Text = ModelData._fp.ToString(StringLookup.GetString(-457088206))
        My.Forms.podaciDizalo_Form.GetFpTextBox().Text = GetModulusBox().Text
        My.Forms.podaciDizalo_Form.NotifyFp()
    End Sub

    ''' <summary>
    ''' Unlike UpdateLCr, this does not rewrite the box. The main form receives the text
    ''' as typed, while ModelData._lCr holds the validated result.
    ''' </summary>
    Private Sub RefreshLCrText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCr = InputValidator.ValidateNumericControl(sender, ModelData._lCrMin, ModelData._lCrMax, True, ModelData._lCrMax)
        ' The forwarded text is read from GetWidthBox, not from sender, so the validated value and
        ' the forwarded text describe the same input only when this handler is wired to that box.
        My.Forms.podaciDizalo_Form.GetLCrTextBox().Text = GetWidthBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCr()
    End Sub

    ''' <summary>
    ''' Same pattern as RefreshLCrText. The depth box text is sent unchanged.
    ''' </summary>
    Private Sub RefreshLCrtText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCrt = InputValidator.ValidateUIntControl(sender, 1UI, 1000000UI, True)
        My.Forms.podaciDizalo_Form.GetLCrtTextBox().Text = GetDepthBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCrt()
    End Sub

    ''' <summary>
    ''' Uses the same 2 to 10 limits as UpdateNCr but forwards the height box text unchanged.
    ''' </summary>
    Private Sub RefreshNCrText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._nCr = InputValidator.ValidateUIntControl(sender, 2UI, 10UI, True)
        My.Forms.podaciDizalo_Form.GetNCrTextBox().Text = GetHeightBox().Text
        My.Forms.podaciDizalo_Form.NotifyNCr()
    End Sub

    Private Sub RefreshNCwrText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._nCwr = InputValidator.ValidateUIntControl(sender, 2UI, 10UI, True)
        My.Forms.podaciDizalo_Form.GetNCwrTextBox().Text = GetLoadBox().Text
        My.Forms.podaciDizalo_Form.NotifyNCwr()
    End Sub

    Private Sub RefreshLCwrText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCwr = InputValidator.ValidateNumericControl(sender, ModelData._lCwrMin, ModelData._lCwrMax, True, ModelData._lCwrMax)
        My.Forms.podaciDizalo_Form.GetLCwrTextBox().Text = GetLoadDistanceBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCwr()
    End Sub

    Private Sub RefreshLCwrtText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._lCwrt = InputValidator.ValidateUIntControl(sender, 1UI, 1000000UI, True)
        My.Forms.podaciDizalo_Form.GetLCwrtTextBox().Text = GetLoadLengthBox().Text
        My.Forms.podaciDizalo_Form.NotifyLCwrt()
    End Sub

    ''' <summary>
    ''' Unlike UpdateFpValue, no format string is applied, so the main form receives the modulus
    ''' text exactly as typed.
    ''' </summary>
    Private Sub RefreshFpText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ModelData._fp = InputValidator.ValidateNumericControl(sender, 0.0, Double.MaxValue, True, Double.MinValue)
        My.Forms.podaciDizalo_Form.GetFpTextBox().Text = GetModulusBox().Text
        My.Forms.podaciDizalo_Form.NotifyFp()
    End Sub

    ''' <summary>
    ''' Hide keeps the My.Forms default instance alive, so the control values stay in place and the
    ''' next Show reuses them.
    ''' </summary>
    Private Sub HideForm(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This and the next five handlers have empty bodies, so any event routed to them has no
    ''' effect.
    ''' </summary>
    Private Sub HandleIgnoredEvent1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleIgnoredEvent2(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleIgnoredEvent3(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleIgnoredEvent4(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleIgnoredEvent5(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleIgnoredEvent6(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Removes the marker from the Tag of each of the fifteen controls at index slucaj. slucaj must
    ''' be a valid index into every array, and each Tag must be set, since Tag.ToString on Nothing
    ''' throws. Replace removes every occurrence, so with marker m, a Tag of "A" that became "A"+m+m
    ''' after two postavi calls returns to "A" in one call. Any copy of the marker text that was in
    ''' the original Tag is removed as well.
    ''' </summary>
    Public Sub makniSlucajIzReporta(ByVal slucaj As Integer)
        normalanRadUkrcavanje_cr_arr_GroupBox(slucaj).Tag = normalanRadUkrcavanje_cr_arr_GroupBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        xQ_s3_TextBox(slucaj).Tag = xQ_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        yQ_s3_TextBox(slucaj).Tag = yQ_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        Fx_cr_s3_TextBox(slucaj).Tag = Fx_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        Fy_cr_s3_TextBox(slucaj).Tag = Fy_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        eMy_cr_s3_TextBox(slucaj).Tag = eMy_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        eMx_cr_s3_TextBox(slucaj).Tag = eMx_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        sigmax_cr_s3_TextBox(slucaj).Tag = sigmax_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        sigmay_cr_s3_TextBox(slucaj).Tag = sigmay_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        sigmam_cr_s3_TextBox(slucaj).Tag = sigmam_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        sigma_cr_s3_TextBox(slucaj).Tag = sigma_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        sigmac_cr_s3_TextBox(slucaj).Tag = sigmac_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        sigmaF_cr_s3_TextBox(slucaj).Tag = sigmaF_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        deltax_cr_s3_TextBox(slucaj).Tag = deltax_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
        deltay_cr_s3_TextBox(slucaj).Tag = deltay_cr_s3_TextBox(slucaj).Tag.ToString.Replace(StringLookup.GetString(-457109450), System.String.Empty)
    End Sub

    ''' <summary>
    ''' Appends the marker to the same fifteen Tags without checking whether it is already there, so
    ''' repeated calls stack copies. Each Tag becomes a String whatever type it held before. Keep
    ''' the control list identical to makniSlucajIzReporta so every mark can be removed.
    ''' </summary>
    Public Sub postaviSlucajUReport(ByVal slucaj As Integer)
        normalanRadUkrcavanje_cr_arr_GroupBox(slucaj).Tag = normalanRadUkrcavanje_cr_arr_GroupBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        xQ_s3_TextBox(slucaj).Tag = xQ_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        yQ_s3_TextBox(slucaj).Tag = yQ_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        Fx_cr_s3_TextBox(slucaj).Tag = Fx_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        Fy_cr_s3_TextBox(slucaj).Tag = Fy_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        eMy_cr_s3_TextBox(slucaj).Tag = eMy_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        eMx_cr_s3_TextBox(slucaj).Tag = eMx_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        sigmax_cr_s3_TextBox(slucaj).Tag = sigmax_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        sigmay_cr_s3_TextBox(slucaj).Tag = sigmay_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        sigmam_cr_s3_TextBox(slucaj).Tag = sigmam_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        sigma_cr_s3_TextBox(slucaj).Tag = sigma_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        sigmac_cr_s3_TextBox(slucaj).Tag = sigmac_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        sigmaF_cr_s3_TextBox(slucaj).Tag = sigmaF_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        deltax_cr_s3_TextBox(slucaj).Tag = deltax_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
        deltay_cr_s3_TextBox(slucaj).Tag = deltay_cr_s3_TextBox(slucaj).Tag.ToString + StringLookup.GetString(-457109450)
    End Sub

    ''' <summary>
    ''' Only sets the seven message fields and touches no control, so it must run before code that
    ''' reads those fields. Both RomanianCyrillic and RomanianLatin get the Cyrillic texts, and
    ''' every other language value gets the second set.
    ''' </summary>
    Public Sub initLanguage()
        If SettingsStore.language = "RomanianCyrillic" Or SettingsStore.language = "RomanianLatin" Then
            nazivniPrednji_msg = "Радна ширина багера спереди:"
            nazivniDesni_msg = "Радна ширина багера с десне стране:"
            nazivniStraznji_msg = "Радна ширина багера позади:"
            nazivniLijevi_msg = "Радна ширина багера с леве стране:"
            djelovanjeSigurnosnog_msg = "Делање серурносне ударне силе"
            normalanRad_msg = "Нормалан рад"
            normalanRadUkrcavanje_msg = "Нормалан рад-чекање на укрцавање"
        Else
            nazivniPrednji_msg = "Prednji nazivni radni raspon:"
            nazivniDesni_msg = "Desni nazivni radni raspon:"
            nazivniStraznji_msg = "Straznji nazivni radni raspon:"
            nazivniLijevi_msg = "Lijevi nazivni radni raspon:"
            djelovanjeSigurnosnog_msg = "Djelovanje sigurnosnog udara"
            normalanRad_msg = "Normalan rad"
            normalanRadUkrcavanje_msg = "Normalan rad-čekanje na ukrcavanje"

        End If
    End Sub

    ''' <summary>
    ''' Form.Shown is raised only the first time a form instance is displayed. Because HideForm
    ''' keeps the instance, hiding and showing again does not rerun this, so a later change of
    ''' machine type is not reflected here.
    ''' </summary>
    Private Sub UpdateTabPages(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' This removal runs first, so the checks below always start with the page absent. The net
        ' effect is that the page is removed and then put back only when the machine type index is
        ' not 1.
        If (Me.GetMainTabs().Controls.Contains(GetSecondTabPage())) Then
            Me.GetMainTabs().TabPages.Remove(GetSecondTabPage())
        End If

        ' Traced with the page absent after the removal above: with index 1 neither branch runs
        ' and the page stays out, and with index 0 the ElseIf runs.
        If (GetMainTabs().Controls.Contains(GetSecondTabPage()) And My.Forms.podaciDizalo_Form.GetMachineTypeCombo().SelectedIndex = 1) Then
            GetMainTabs().TabPages.Remove(GetSecondTabPage())

        ElseIf (Not GetMainTabs().Controls.Contains(GetSecondTabPage()) And Not My.Forms.podaciDizalo_Form.GetMachineTypeCombo().SelectedIndex = 1) Then
            ' Inserting at index 1 places the page second, right after the first tab page.
            GetMainTabs().TabPages.Insert(1, GetSecondTabPage())
        End If

    End Sub


End Class
