' Maps each input change on this form to the model calculations that depend on it. Most methods
' only pass the addresses of ModelData calculation methods to ModelData.Recalculate, in a fixed
' order. That call list and its order are the dependency list for one input. The rail type methods
' for the car and the counterweight first rebuild the rail selectors, reload dimensions, call
' UpdateImin and the matching dep_imin method, and then pass on the rail calculations. The
' ConvertZ methods divide a ...Mm field by 1000 into its Z field before passing on calculations.
' The handlers in the region store a validated number, write it back formatted and then call the
' dependency method for that value.
Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a change of car rail type. It rebuilds the selectors, reloads dimensions when
    ''' OptionTwo allows it, and then passes on the car rail calculations followed by the car
    ''' calculation.
    ''' </summary>
    Sub dep_vrstaVodilice_cr()
        ' SelectorTwo and SelectorOne are refilled from the mode combo of izracunVodilice_Form.
        ' The counterweight version passes GetMaterialCombo instead, so the two rail sides fill
        ' their lists from different combos.
        postaviPopisVodilica(SelectorTwo, SelectorOne, izracunVodilice_Form.GetModeCombo)

        ' The rail type loads its dimensions only while OptionTwo is unchecked. When it is checked,
        ' the rail keeps its current dimensions, but the calculations below are still queued.
        If OptionTwo.Checked = False Then
            ' An unselected combo box reports -1. It is set to the first entry so that
            ' updateDimensions_cr never receives a negative index.
            If SelectorTwo.SelectedIndex < 0 Then
                SelectorTwo.SelectedIndex = 0
            End If

            ' Dimensions are loaded before UpdateImin and dep_imin_cr run. This way the Imin
            ' values are derived from the newly selected rail and not the previous one.
            updateDimensions_cr(SelectorTwo.SelectedIndex, SelectorOne.SelectedIndex)
            ModelData.UpdateImin()
            dep_imin_cr()
        End If

        ' The same seven calls, from postaviSlike_cr through CalculateCarRail1 to 5 to
        ' CalculateCar last, are repeated in dep_tipVodilice_cr. A change to this list belongs in
        ' both places.
        ModelData.Recalculate(AddressOf postaviSlike_cr)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail1)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail3)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub
    ''' <summary>
    ''' Counterweight twin of dep_vrstaVodilice_cr. SelectorThree and SelectorFour, OptionFour,
    ''' updateDimensions_cwr, dep_imin_cwr and the CwtRail methods take the place of their car
    ''' counterparts, and CalculateCounterweight comes last.
    ''' </summary>
    Sub dep_vrstaVodilice_cwr()
        postaviPopisVodilica(SelectorThree, SelectorFour, izracunVodilice_Form.GetMaterialCombo)

        ' The counterweight rail type loads its dimensions only while OptionFour is unchecked. The
        ' calculations below are queued either way.
        If OptionFour.Checked = False Then
            ' An unselected combo box reports -1. It is set to the first entry so that
            ' updateDimensions_cwr never receives a negative index.
            If SelectorThree.SelectedIndex < 0 Then
                SelectorThree.SelectedIndex = 0
            End If

            ' As on the car side, dimensions come first so that UpdateImin and dep_imin_cwr work
            ' from the new counterweight rail values.
            updateDimensions_cwr(SelectorThree.SelectedIndex, SelectorFour.SelectedIndex)
            ModelData.UpdateImin()
            dep_imin_cwr()
        End If

        ' This seven-call list matches dep_tipVodilice_cwr exactly, so the two lists must be kept
        ' in step.
        ModelData.Recalculate(AddressOf postaviSlike_cwr)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail1)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail3)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub

    ''' <summary>
    ''' Promjena tipa profila čelika
    ''' </summary>
    Sub dep_tipVodilice_cr()
        ' The argument-free Recalculate runs before the dimensions and rail count change. The
        ' specific calculations are queued only after updateDimensions_cr and UpdateImin have
        ' set the new values.
        ModelData.Recalculate()
        ' Unlike dep_vrstaVodilice_cr, this method does not rebuild the selector lists and has no
        ' OptionTwo check or -1 guard. The current indexes of SelectorTwo and SelectorOne go
        ' straight to updateDimensions_cr.
        updateDimensions_cr(SelectorTwo.SelectedIndex, SelectorOne.SelectedIndex)
        ModelData.UpdateImin()
        dep_imin_cr()
        ' From here on the list is identical to the one in dep_vrstaVodilice_cr, ending with
        ' CalculateCar after all five rail calculations.
        ModelData.Recalculate(AddressOf postaviSlike_cr)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail1)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail3)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub

    ''' <summary>
    ''' Counterweight twin of dep_tipVodilice_cr, in the same order: the argument-free Recalculate,
    ''' dimensions from SelectorThree and SelectorFour, UpdateImin, dep_imin_cwr, then the
    ''' counterweight rail calculations.
    ''' </summary>
    Sub dep_tipVodilice_cwr()
        ' sve što ovisi o tipu vodilice
        ModelData.Recalculate()

        updateDimensions_cwr(SelectorThree.SelectedIndex, SelectorFour.SelectedIndex)
        ModelData.UpdateImin()
        dep_imin_cwr()


        ModelData.Recalculate(AddressOf postaviSlike_cwr)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail1)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail3)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub


    ' --------------------------------------------------------------------

    Sub NotifyNCr()
        ' The car count input affects only the car calculation. The NotifyLCrt method below passes
        ' on the same single call.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub


    Sub NotifyLCrt()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub
    Sub NotifyLCr()
        ' CalculateCarRail2 is passed on before CalculateCar. This matches the rail-before-car
        ' order used in the rail type methods.
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub

    Sub NotifyNCwr()
        ' The counterweight inputs NCwr and LCwrt pass on only CalculateCounterweight, mirroring
        ' NotifyNCr and NotifyLCrt on the car side.
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    Sub NotifyLCwrt()
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    Sub NotifyLCwr()
        ' CalculateCwtRail2 comes before CalculateCounterweight, as in the car version NotifyLCr.
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail2)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    Sub NotifyRmCr()
        ' The order here is rail 4, rail 5, then rail 3. This differs from the 1-to-5 order in the
        ' rail type methods, and NotifyRmCwr uses the same 4, 5, 3 order.
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCarRail3)
    End Sub
    Sub NotifyRmCwr()
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail4)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail5)
        ModelData.Recalculate(AddressOf ModelData.CalculateCwtRail3)
    End Sub

    ' --------------------------------------------------------------------
    ' PODACI VUČNE KOTURAČE
    Sub NotifyP()
        ' This is the widest list in the file, with eleven calculations. It starts with the sheave
        ' diameter, runs through car, counterweight, traction and rope values, and ends with
        ' pressure, hydraulics, buffers and masses. Hydraulics comes before buffers here.
        ModelData.Recalculate(AddressOf ModelData.CalculateSheaveDiameter)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub

    Sub NotifyFp()
        ' Only the car and counterweight calculations depend on this input. NotifyHCw passes on
        ' the same pair.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    Sub dep_Maet()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub
    Sub NotifyDr()
        ' CalculatePc and CalculatePcw come before the rope load, rope safety, deflection and
        ' pressure calculations. dep_tipUzadi also puts Pc and Pcw ahead of the rope calculations.
        ModelData.Recalculate(AddressOf ModelData.CalculatePc)
        ModelData.Recalculate(AddressOf ModelData.CalculatePcw)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculateDeflection)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub
    Sub NotifyNprC()
        ' NotifyNprC and NotifyNprCw both pass on only CalculateRopeLoad, so the car and
        ' counterweight values reach the same single calculation.
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub
    Sub NotifyNprCw()
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub
    Sub dep_razmak_uznice_RadioButton()
        ' The rope spacing calculation is passed on before the rope load calculation.
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSpacing)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub
    Sub NotifyG()
        ' These are the same six calculations as NotifyGkr and NotifyGk, plus CalculateBuffers and
        ' CalculateMasses at the end.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub
    Sub NotifyGkr()
        ' NotifyGkr and NotifyGk below pass on the identical six-call list, from the car
        ' calculation through rope safety.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub


    ' -------------------------------------------------
    Sub NotifyHCw()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    Sub NotifyMMch()
        ' NotifyMMch, NotifyMMbp and NotifyMAe each pass on only CalculateMasses.
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub
    Sub NotifyMMbp()
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub
    Sub NotifyMAe()
        ModelData.Recalculate(AddressOf ModelData.CalculateMasses)
    End Sub
    ' ------------------------------------------------------

    Sub NotifyGk()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub

    Sub NotifyQs()
        ' CalculateSuspension sits between the counterweight and traction calculations. It takes
        ' the same place in ConvertZ2Mm.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub
    ' -------------------------------------------------------------


    ' --------------------------------------------------
    ' PLATFORMA
    Sub ConvertZ1Mm()
        ' Z1 is derived by dividing Z1Mm by 1000; for example, 1500 gives 1.5. It is assigned
        ' before any calculation is passed on, so none of them can work from the previous Z1.
        ModelData.Z1 = ModelData.Z1Mm / 1000
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ' CalculateDeflection is passed on only for Z1 among the Z conversions.
        ModelData.Recalculate(AddressOf ModelData.CalculateDeflection)
    End Sub
    Sub ConvertZ2Mm()
        ' Z2 uses the same division by 1000. Of the Z values, only Z2 also passes on
        ' CalculateCounterweight.
        ModelData.Z2 = ModelData.Z2Mm / 1000
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub
    Sub ConvertZ3Mm()
        ' Z3 and Z4 pass on the same three calculations: car, suspension, traction.
        ModelData.Z3 = ModelData.Z3Mm / 1000
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub
    Sub ConvertZ4Mm()
        ModelData.Z4 = ModelData.Z4Mm / 1000
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub
    Sub ConvertZ5Mm()
        ' Z5 feeds only the car calculation.
        ModelData.Z5 = ModelData.Z5Mm / 1000
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub
    Sub ConvertZ6Mm()
        ' Z6 is the only Z value that skips the car calculation. It passes on pressure alone.
        ModelData.Z6 = ModelData.Z6Mm / 1000
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub
    Sub NotifyCC()
        ' NotifyCC and NotifyHC both pass on only CalculateCar.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub

    Sub NotifyHC()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub

    Sub NotifyK3Cw()
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    Sub NotifyBf()
        ' CalculateRopeForceCwt appears only in this method in the file. It is passed on between
        ' the car and counterweight calculations, and the sheave diameter comes first.
        ModelData.Recalculate(AddressOf ModelData.CalculateSheaveDiameter)
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeForceCwt)
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub

    Sub NotifyDCw()
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub

    Sub NotifyWCw()
        ModelData.Recalculate(AddressOf ModelData.CalculateCounterweight)
    End Sub
    ' ----------------------------------------------------------
    Sub NotifyNtc()
        ' The three travelling cable inputs, Ntc, Ltc and Mtc, all pass on only
        ' CalculateTravellingCable.
        ModelData.Recalculate(AddressOf ModelData.CalculateTravellingCable)
    End Sub

    Sub NotifyLtc()
        ModelData.Recalculate(AddressOf ModelData.CalculateTravellingCable)
    End Sub

    Sub NotifyMtc()
        ModelData.Recalculate(AddressOf ModelData.CalculateTravellingCable)
    End Sub

    Sub dep_alfa()
        ' dep_alfa, NotifyFrCw and NotifyFrC each pass on only CalculateTraction.
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub
    Sub NotifyFrCw()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub

    Sub NotifyFrC()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub

    Sub NotifyPtd()
        ' CalculatePtd precedes CalculateTraction. NotifyPtd stops there, while NotifyPCw,
        ' NotifyPC, NotifyDpC and NotifyDpCw add CalculateRopeLoad as a third call.
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub

    Sub NotifyPCw()
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Sub NotifyPC()
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Sub NotifyDpC()
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub
    '----------------------------------------------------------------
    Sub NotifyGl()
        ' This list starts at traction. It passes on neither the car nor the counterweight
        ' calculation, unlike NotifyG.
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub

    Sub NotifyNps()
        ' NotifyNps passes on only CalculateRopeLoad.
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Sub NotifyA()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub
    '---------------------------------------------
    Sub NotifyDTs()
        ' Rope safety comes before efficiency here. NotifyP, NotifyG and NotifyGl pass them in the
        ' reverse order.
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
    End Sub
    '----------------------------------------------
    Sub NotifyFrbl()
        ' Rope load is followed by pressure, with no safety or efficiency step in between.
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub

    Sub NotifyEta()
        ' NotifyEta, NotifyN and dep_dvostrukoOmotavanje_utor_CheckBox each pass on only
        ' CalculateEfficiency.
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
    End Sub

    Sub NotifyN()
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
    End Sub

    Sub NotifyEyg()
        ' NotifyEyg passes on only CalculateDeflection.
        ModelData.Recalculate(AddressOf ModelData.CalculateDeflection)
    End Sub

    Sub NotifyK3C()
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub
    Sub dep_Voil()
        ' Buffers come before hydraulics here, in dep_m_cyrt and in NotifyPrh. NotifyP passes
        ' hydraulics first.
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_m_cyrt()
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyPrh()
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyNbC()
        ' The buffer counts for the car and counterweight pass on only CalculateBuffers.
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
    End Sub

    Sub NotifyNbCw()
        ModelData.Recalculate(AddressOf ModelData.CalculateBuffers)
    End Sub
    '------------------------------------------------------

    Sub NotifyDpCw()
        ' This uses the same three calls as NotifyDpC, so both values reach Ptd, traction and rope
        ' load in the same order.
        ModelData.Recalculate(AddressOf ModelData.CalculatePtd)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Sub NotifyDCyl()
        ' The cylinder calculation is passed on before hydraulics for NotifyDCyl and NotifyEdnCyl.
        ModelData.Recalculate(AddressOf ModelData.CalculateCylinder)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyEdnCyl()
        ModelData.Recalculate(AddressOf ModelData.CalculateCylinder)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyDinCyl()
        ' This method and the cylinder, stage and rod inputs that follow pass on only
        ' CalculateHydraulics, with no intermediate calculation.
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyRmCyl()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyRp02Cyl()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyECyl()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyU1()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyR1()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyH1()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyS1()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyE1()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyR2()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyH2()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyBigR2()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyE2()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyU3()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyR3()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyE3()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyRmR()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub

    Sub NotifyRp02R()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyER()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_dvostrukoOmotavanje_utor_CheckBox()
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
    End Sub
    Sub dep_d1_klip()
        ' Each piston's d and Edn inputs pass on its own CalculatePiston method before hydraulics.
        ' The din, l and mc inputs of the same piston skip the piston calculation.
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston1)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_d2_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston2)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_d3_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston3)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyEdn1()
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston1)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyEdn2()
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston2)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyEdn3()
        ModelData.Recalculate(AddressOf ModelData.CalculatePiston3)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_din1_klip()
        ' The din, l and mc inputs for pistons 1 to 3 pass on only CalculateHydraulics.
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_din2_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_din3_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_l1_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_l2_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_l3_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_mc1_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_mc2_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub dep_mc3_klip()
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyOtu()
        ' The oil temperature calculation is passed on before hydraulics. NotifyOtd passes on the
        ' temperature calculation alone.
        ModelData.Recalculate(AddressOf ModelData.CalculateOilTemperature)
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyOtd()
        ModelData.Recalculate(AddressOf ModelData.CalculateOilTemperature)
    End Sub
    Sub NotifyLRt()
        ' NotifyLRt passes on only CalculateHydraulics.
        ModelData.Recalculate(AddressOf ModelData.CalculateHydraulics)
    End Sub
    Sub NotifyMRt()

    End Sub

    Sub NotifyDph()
        ' NotifyDph passes on only CalculatePressure.
        ModelData.Recalculate(AddressOf ModelData.CalculatePressure)
    End Sub


    Sub NotifyAe()
        ' NotifyAe passes on only CalculateTraction, like NotifyA.
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
    End Sub

    '--------------------------------------------
    Sub NotifyXsYs()
        ' NotifyXsYs passes on only the car calculation.
        ModelData.Recalculate(AddressOf ModelData.CalculateCar)
    End Sub

    Sub NotifyU()

    End Sub

    Sub NotifyF()


    End Sub

    Sub NotifyBigN()

    End Sub

    Sub dep_netc()
    End Sub

    Sub NotifySw()
    End Sub

    Sub NotifySd()
    End Sub
    Sub NotifyPd()

    End Sub

    Sub NotifyHh()

    End Sub

    Sub NotifyIch()

    End Sub

    Sub dep_beta()
        ' dep_beta and dep_gama pass on the same three calls: traction, rope load, rope safety.
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub

    Sub dep_gama()
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeSafety)
    End Sub

    ' --------------------------------------------------------------

    Sub dep_tipUzadi()
        ' postaviVrijednostiTipUzadi runs before any calculation is passed on. The five calls then
        ' go from Pc and Pcw through suspension and traction to rope load.
        postaviVrijednostiTipUzadi()
        ModelData.Recalculate(AddressOf ModelData.CalculatePc)
        ModelData.Recalculate(AddressOf ModelData.CalculatePcw)
        ModelData.Recalculate(AddressOf ModelData.CalculateSuspension)
        ModelData.Recalculate(AddressOf ModelData.CalculateTraction)
        ModelData.Recalculate(AddressOf ModelData.CalculateRopeLoad)
    End Sub

    Sub UpdateIrText()
        ' CalculateEfficiency is passed on before the label text is rebuilt.
        ModelData.Recalculate(AddressOf ModelData.CalculateEfficiency)
        ' The label joins the raw texts of tbNp and GetTextBox25 with " / "; for example, "40" and
        ' "1" give "40 / 1". Neither text is parsed or checked here.
        txt_omjerMaterijala.Text = tbNp.Text & " / " & GetTextBox25.Text

    End Sub




#Region "dodatci_specifikacije_ulaznih_polja"
    ''' <summary>
    ''' Every handler in this region follows one pattern. It converts the sender to Control, stores
    ''' the number returned by ValidateNumericControl, writes that stored number back formatted with
    ''' the string StringLookup returns for one shared key, and calls the dependency method last.
    ''' This way the dependants see the stored value.
    ''' </summary>
    Private Sub OnValueChangedIxxCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ' The sender is converted to Control implicitly, so a sender of any other type throws an
        ' InvalidCastException here, before anything is stored.
        ctrl = a
        ' The lower bound passed is 0 and the upper bound is Double.MaxValue, followed by True and
        ' Double.MinValue. The returned number, not the typed text, is what RailCr.Value26
        ' receives.
        ModelData.RailCr.Value26 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        ' After this handler, TextBox11 shows the stored value in the shared format, not the text
        ' the user typed.
        TextBox11.Text = ModelData.RailCr.Value26.ToString(StringLookup.GetString(-457088206))
        dep_ixx_cr()
    End Sub

    ''' <summary>
    ''' Counterweight twin of the Ixx handler. It stores the value in RailCwr.Value26, shows it in
    ''' DataBox10 and calls dep_ixx_cwr.
    ''' </summary>
    Private Sub OnValueChangedIxxCwr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ModelData.RailCwr.Value26 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        DataBox10.Text = ModelData.RailCwr.Value26.ToString(StringLookup.GetString(-457088206))
        dep_ixx_cwr()
    End Sub

    Private Sub OnValueChangedIyyCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' The Iyy handlers use Value29, on RailCr here and on RailCwr in the next handler.
        ModelData.RailCr.Value29 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        TextBox2.Text = ModelData.RailCr.Value29.ToString(StringLookup.GetString(-457088206))
        dep_iyy_cr()
    End Sub

    Private Sub OnValueChangedIyyCwr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ModelData.RailCwr.Value29 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        txt_iyy_cwr.Text = ModelData.RailCwr.Value29.ToString(StringLookup.GetString(-457088206))
        dep_iyy_cwr()
    End Sub

    Private Sub OnValueChangedRmCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' Value30 is followed by NotifyRmCr. That method passes on the car rail 4, 5 and 3
        ' calculations directly, with no dep_ method in between.
        ModelData.RailCr.Value30 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        txt_Rm_cr.Text = ModelData.RailCr.Value30.ToString(StringLookup.GetString(-457088206))
        NotifyRmCr()
    End Sub

    Private Sub OnValueChangedRmCwr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' The counterweight version ends in NotifyRmCwr with the same 4, 5, 3 rail order.
        ModelData.RailCwr.Value30 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        txt_Rm_cwr.Text = ModelData.RailCwr.Value30.ToString(StringLookup.GetString(-457088206))
        NotifyRmCwr()
    End Sub

    Private Sub OnValueChangedA5Cr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' The A5 handlers are the only ones here that pass 8.0 rather than 0 as the second
        ' argument to ValidateNumericControl.
        ModelData.RailCr.Value31 = InputValidator.ValidateNumericControl(ctrl, 8.0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        TextBox10.Text = ModelData.RailCr.Value31.ToString(StringLookup.GetString(-457088206))
        dep_A5_cr()
    End Sub

    Private Sub OnValueChangedA5Cwr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' The same 8.0 argument is used for the counterweight A5 value in RailCwr.Value31.
        ModelData.RailCwr.Value31 = InputValidator.ValidateNumericControl(ctrl, 8.0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        DataBox9.Text = ModelData.RailCwr.Value31.ToString(StringLookup.GetString(-457088206))
        dep_A5_cwr()
    End Sub

    Private Sub OnValueChangedVodilicaCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' Value25, Value28, Value22 and Value32 of RailCr all end in dep_vodilica_cr. Changing any
        ' one of them triggers the same dependants.
        ModelData.RailCr.Value25 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        TextBox12.Text = ModelData.RailCr.Value25.ToString(StringLookup.GetString(-457088206))
        dep_vodilica_cr()
    End Sub

    Private Sub OnValueChangedVodilicaCrF(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' Value28 is shown in TextBox4 but uses the same dependency method as Value25.
        ModelData.RailCr.Value28 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        TextBox4.Text = ModelData.RailCr.Value28.ToString(StringLookup.GetString(-457088206))
        dep_vodilica_cr()
    End Sub

    Private Sub OnValueChangedAgzCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' Value22 goes to TextBox15 and again ends in dep_vodilica_cr.
        ModelData.RailCr.Value22 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        TextBox15.Text = ModelData.RailCr.Value22.ToString(StringLookup.GetString(-457088206))
        dep_vodilica_cr()
    End Sub

    Private Sub OnValueChangedAjCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' Value32 is echoed in txt_m_Osigurac_cr and shares dep_vodilica_cr with the three
        ' handlers above.
        ModelData.RailCr.Value32 = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        txt_m_Osigurac_cr.Text = ModelData.RailCr.Value32.ToString(StringLookup.GetString(-457088206))
        dep_vodilica_cr()
    End Sub
    Private Sub OnSigmaPerm1Cr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' SigmaPerm1Cr is stored on ModelData itself, not on RailCr like the rail values above.
        ModelData.SigmaPerm1Cr = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        TextBox7.Text = ModelData.SigmaPerm1Cr.ToString(StringLookup.GetString(-457088206))

        ' The formatted text is copied into two fields of the ResultsForm default instance, which
        ' My.Forms creates on first access. The results screen therefore shows the same text
        ' without parsing it again, and this happens before dep_sigmaPerm1_cr runs.
        My.Forms.ResultsForm.txt_sigmaPerm_a_Cr.Text = TextBox7.Text
        My.Forms.ResultsForm.txt_sigmaPerm_r_Cr.Text = TextBox7.Text

        dep_sigmaPerm1_cr()
    End Sub


    Private Sub OnSigmaPerm1Cwr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' Counterweight twin that stores SigmaPerm1Cwr and shows it in DataBox6.
        ModelData.SigmaPerm1Cwr = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        DataBox6.Text = ModelData.SigmaPerm1Cwr.ToString(StringLookup.GetString(-457088206))

        ' The same two-field copy is made for the counterweight results before dep_sigmaPerm1_cwr
        ' runs.
        My.Forms.ResultsForm.txt_sigmaPerm_a_Cwr.Text = DataBox6.Text
        My.Forms.ResultsForm.txt_sigmaPerm_r_Cwr.Text = DataBox6.Text

        dep_sigmaPerm1_cwr()
    End Sub
    Private Sub OnSigmaPerm1eCr(ByVal a As Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        ctrl = a
        ' SigmaPerm1eCr is also stored on ModelData and shown in txt_sigmaPerm1e_Cr.
        ModelData.SigmaPerm1eCr = InputValidator.ValidateNumericControl(ctrl, 0, Double.MaxValue, True, Double.MinValue)
        a = ctrl
        txt_sigmaPerm1e_Cr.Text = ModelData.SigmaPerm1eCr.ToString(StringLookup.GetString(-457088206))

        ' Only one results field receives this value, where the other SigmaPerm handlers fill two.
        My.Forms.ResultsForm.txt_sigmaPerm_re_Cr.Text = txt_sigmaPerm1e_Cr.Text

        dep_sigmaPerm1e_cr()
    End Sub

#End Region

End Class
