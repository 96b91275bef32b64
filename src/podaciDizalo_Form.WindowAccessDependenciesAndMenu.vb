Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The format of the numbers written back into the boxes: the key podaciDizalo_Form.ReadAllInputs.vb
    ''' formats with.
    ''' </summary>
    Private ReadOnly nfBroj As String = StringLookup.GetString(-457088206)

    ''' <summary>
    ''' The Tag marker that leaves a control out of the report, the same key the other report
    ''' switches of this form append and remove.
    ''' </summary>
    Private ReadOnly uzTag As String = StringLookup.GetString(-457109450)

    ''' <summary>
    ''' The catalogue entries of the car and the counterweight guide rail last loaded by
    ''' updateDimensions_cr and updateDimensions_cwr.
    ''' </summary>
    Private vod As ModelData.RailProfile
    Private vod_n As ModelData.RailProfile

    ''' <summary>
    ''' The direct drive of a hydraulic lift as it stands in the drive list.
    ''' </summary>
    Private ReadOnly Property hpu_direktni_pogon As locItem
        Get
            Return direktni_msg
        End Get
    End Property

#Region "Za druge prozore"
    ''' <summary>
    ''' The car rail kind, kept in step with the guide-rail window.
    ''' </summary>
    Public Function GetCarRailKindCombo() As ComboBox
        Return SelectorTwo
    End Function

    ''' <summary>
    ''' The car rail profile.
    ''' </summary>
    Public Function GetCarRailProfileCombo() As ComboBox
        Return SelectorOne
    End Function

    ''' <summary>
    ''' The counterweight rail kind.
    ''' </summary>
    Public Function GetCwtRailKindCombo() As ComboBox
        Return SelectorThree
    End Function

    ''' <summary>
    ''' The counterweight rail profile.
    ''' </summary>
    Public Function GetCwtRailProfileCombo() As ComboBox
        Return SelectorFour
    End Function

    ''' <summary>
    ''' l_cr, read by ApplyFtValue.
    ''' </summary>
    Public Function GetLCrTextBox() As TextBox
        Return FieldFour
    End Function

    ''' <summary>
    ''' l_crt, read by ApplyFxValue.
    ''' </summary>
    Public Function GetLCrtTextBox() As TextBox
        Return FieldThree
    End Function

    ''' <summary>
    ''' n_cr, read by ApplyFwValue.
    ''' </summary>
    Public Function GetNCrTextBox() As TextBox
        Return FieldTwo
    End Function

    ''' <summary>
    ''' n_cwr, read by ApplyGeValue.
    ''' </summary>
    Public Function GetNCwrTextBox() As TextBox
        Return FieldEight
    End Function

    ''' <summary>
    ''' l_cwr, read by ApplyGbValue.
    ''' </summary>
    Public Function GetLCwrTextBox() As TextBox
        Return FieldFive
    End Function

    ''' <summary>
    ''' l_cwrt, read by ApplyGfValue.
    ''' </summary>
    Public Function GetLCwrtTextBox() As TextBox
        Return FieldNine
    End Function

    ''' <summary>
    ''' Fp, read by ApplyFrValue.
    ''' </summary>
    Public Function GetFpTextBox() As TextBox
        Return GetDataTextBox15
    End Function

    ''' <summary>
    ''' The lift type: index 0 electric, 1 hydraulic.
    ''' </summary>
    Public Function GetMachineTypeCombo() As ComboBox
        Return GetOptionCombo28
    End Function

    ''' <summary>
    ''' The key the report lists this window's rows under (AddControlRow reads it from every printed
    ''' window).
    ''' </summary>
    Public ReadOnly Property Form As String
        Get
            Return "podaciDizalo"
        End Get
    End Property

    ''' <summary>
    ''' The name the report's header row shows for this window.
    ''' </summary>
    Public Function GetFormNazivi() As String
        Return Me.Text
    End Function

#End Region

    ''' <summary>
    ''' The pass of procitajPolja over the twelve measurement boxes, which only ApplyMeasurements
    ''' reads.
    ''' </summary>
    Private Sub UpdateDerivedFields()
        ApplyMeasurements()
    End Sub

#Region "Ovisnosti"
    ''' <summary>
    ''' Each dep_ method marks what depends on its quantity: it runs the setters of the controls
    ''' that follow it and queues the calculations that read it.
    ''' </summary>
    Public Sub dep_EN81_radiobutton()
        postaviTabliceNeq_t()
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub

    Public Sub dep_FRc_CheckBox()
        postavi_FRc()
        NotifyFrC()
    End Sub

    Public Sub dep_FRcw_CheckBox()
        postavi_FRcw()
        NotifyFrCw()
    End Sub

    Public Sub dep_Q()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
        ModelData.Recalculate(AddressOf ModelData.CalculateDeflection)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
        ModelData.Recalculate(AddressOf ModelData.osvjeziVarijable)
    End Sub

    Public Sub dep_bazaCyl_radiobutton()
        postaviBazuCyl()
        postaviSlike_bazaCyl()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Public Sub dep_bezStrojarnice_CheckBox()
        PopulateMessageLists()
        postaviSlike_vrstaDizala()
    End Sub

    Public Sub dep_bigH()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculateTravellingCable)
    End Sub

    ''' <summary>
    ''' The suspension factor also gives the roping ratio, which opterecenje_AddressHandler reads
    ''' from the factor list.
    ''' </summary>
    Public Sub dep_ik()
        postaviSlike_Ovjes()
        ModelData.RunCalculation(AddressOf opterecenje_AddressHandler)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
        ModelData.Recalculate(AddressOf ModelData.CalculateDeflection)
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub

    ''' <summary>
    ''' i_min bounds the bracket distance l_cr (slenderness 20 to 250) and gives the slenderness,
    ''' so it marks what dep_lambda_cr marks.
    ''' </summary>
    Public Sub dep_imin_cr()
        UpdateLCrRange()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo43)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' The counterweight counterpart, bounding l_cwr and marking what dep_lambda_cwr marks.
    ''' </summary>
    Public Sub dep_imin_cwr()
        UpdateLCwrRange()
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo46)
        ModelData.oznaciDoKraja(AddressOf ModelData.izracunK_DinamickaProraduAzurirajDo45)
    End Sub

    Public Sub dep_kompenzacija_Checkbox()
        ToggleSectionControls()
        postaviSlike_Ovjes()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub

    Public Sub dep_kordef_cr_CheckBox()
        postaviKorDefVodilice_cr()
        ModelData.Recalculate(AddressOf postaviSlike_cr)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail1)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail3)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub

    Public Sub dep_kordef_cwr_CheckBox()
        postaviKorDefVodilice_cwr()
        ModelData.Recalculate(AddressOf postaviSlike_cwr)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail1)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail3)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub

    Public Sub dep_n_cyl()
        UpdateIxValue()
        postaviSlike_Ovjes()
        ModelData.Recalculate(AddressOf ModelData.CalculateCylinder)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Public Sub dep_n_stupnjeva_klipa()
        postaviKlipove()
        UpdateRamStagesAndGuiding()
        postaviSlike_Ovjes()
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston1)
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston2)
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston3)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Public Sub dep_namjenaDizala()
        UpdateDependentCheckbox()
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' The rope count also sets the minimum safety factor (UpdateSfMinEn81).
    ''' </summary>
    Public Sub dep_nr()
        UpdateSfMinEn81()
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculatePc)
        ModelData.Recalculate(AddressOf ModelData.CalculatePcw)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculateDeflection)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub

    ''' <summary>
    ''' The stop count bounds the door count, which RecalculateTotals checks again.
    ''' </summary>
    Public Sub dep_nst()
        RecalculateTotals()
    End Sub

    Public Sub dep_smjestajKlipa()
        postaviSlike_Ovjes()
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Public Sub dep_smjestajPogona()
        postaviSlike_Ovjes()
        postaviSlike_opterecenjeGradevina()
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub

    Public Sub dep_tipUzadi_kordef_CheckBox()
        postaviTipUzadi()
        ModelData.Recalculate(AddressOf ModelData.CalculatePc)
        ModelData.Recalculate(AddressOf ModelData.CalculatePcw)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    ''' <summary>
    ''' An entrance changes the loading cases of the car rails and the entrance drawing, which
    ''' ApplyModeSettings redoes.
    ''' </summary>
    Public Sub dep_ulaz1()
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_ulaz2()
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_ulaz3()
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    Public Sub dep_ulaz4()
        ModelData.oznaciDoKraja(AddressOf ApplyModeSettings)
        ModelData.oznaciDoKraja(AddressOf ModelData.dep_vireneSmice_MM_1)
    End Sub

    ''' <summary>
    ''' The groove type decides whether the undercut angle applies and sets both angles to the
    ''' first entry of their lists. The angles are read again after that: a list entry chosen from
    ''' code once the list was cleared raises no TextChanged under Mono.
    ''' </summary>
    Public Sub dep_utor_radiobutton()
        postaviSlikeUtora()
        postavi_beta()
        postavi_gama()
        ReadBetaFromCombo(GetComboBox03, EventArgs.Empty)
        ReadGamaFromCombo(GetComboBox02, EventArgs.Empty)
        postavi_dvostrukoOmotavanje_utor_checkbox()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub

    Public Sub dep_uzniceOkrecu_c_CheckBox()
        ApplyDrivePanelState()
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Public Sub dep_uzniceOkrecu_cw_CheckBox()
        ApplyDrivePanelState()
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Public Sub dep_uzniceSkretanje_c_CheckBox()
        postaviUzniceSkretanje_c()
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Public Sub dep_uzniceSkretanje_cw_CheckBox()
        postaviUzniceSkretanje_cw()
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    ''' <summary>
    ''' The rated speed narrows both safety-gear lists. The counterweight list is refilled first
    ''' and then set back to the state its check box asks for.
    ''' </summary>
    Public Sub dep_v()
        postaviZahvatniUredajKabineItems()
        postaviZahvatniUredajProtuutegaItems()
        postaviZahvatniUredajProtuutega()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.osvjeziVarijable)
    End Sub

    Public Sub dep_vodenjeKlipa_CheckBox()
        postavi_Prh_dPh()
        postaviSlike_Ovjes()
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    ''' <summary>
    ''' The drive kind decides the gearbox, the rope and pulley groups, the piston options, the
    ''' safety-gear list and the suspension drawing.
    ''' </summary>
    Public Sub dep_vrstaPogona()
        postaviReduktor()
        postaviPrijenosnikSile()
        postaviOvjesneUzniceKabine()
        postaviOvjesneUzniceProtuuteg()
        UpdateSelectorIndex()
        UpdateRamStagesAndGuiding()
        postavi_Prh_dPh()
        postaviZahvatniUredajKabineItems()
        opterecenjeKlipa_Resize_kvacice()
        postaviSlike_Ovjes()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub

    Public Sub dep_zahvatni_cwt_CheckBox()
        postaviZahvatniUredajProtuutega()
        dep_tipZahvatnogUredajaProtuutega()
    End Sub
#End Region

#Region "Izbornik i izracuni"
    ''' <summary>
    ''' A new lift type (electric or hydraulic) refills the drive, machine-position and load lists,
    ''' sets the pulley and piston groups and the demo limits, and shows the tab pages that belong
    ''' to it. postaviPogon selects the first drive kind, which runs dep_vrstaPogona.
    ''' </summary>
    Private Sub ApplyLiftType(ByVal sender As Object, ByVal e As System.EventArgs)
        postaviPogon()
        PopulateMessageLists()
        postaviSlike_vrstaDizala()
        UpdateDeflectionPulleyChoices()
        ApplyDrivePanelState()
        postaviKlipove()
        postaviSlike_opterecenjeGradevina()
        ogranici_Demo()
        postaviTabPages(False)
    End Sub

    ''' <summary>
    ''' The calculation windows are default instances shown modeless; their OK button only hides
    ''' them, so their state stays for the next time.
    ''' </summary>
    Private Sub OnGuideRailsClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        izracunVodilice_Form.Show()
        izracunVodilice_Form.BringToFront()
    End Sub

    Private Sub OnTractionDriveClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        izracunPogonUzadTrakcija_Form.Show()
        izracunPogonUzadTrakcija_Form.BringToFront()
    End Sub

    Private Sub OnHydraulicDriveClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        izracunHidraulicniPogon_Form.Show()
        izracunHidraulicniPogon_Form.BringToFront()
    End Sub

    Private Sub OnBuildingLoadsClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        opterecenjaGradevina_Form.Show()
        opterecenjaGradevina_Form.BringToFront()
    End Sub

    Private Sub ShowOrderDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        narudzbaForm.ShowDialog()
    End Sub

    Private Sub ShowContactDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        kontakt_Form.ShowDialog()
    End Sub
#End Region

End Class
