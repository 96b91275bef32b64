' Event handlers for the elevator data form. Option, radio and input changes are passed to dep_
' update routines. Menu items run a group of ModelData calculations and then open the matching
' result window, or only show a demo notice. Each calculation handler first reads the
' dep_afterCalcExsample_CheckBox on ElevatorViewForm: when it is ticked, no calculation runs and
' the window opens as it is. Printing shares DocumentToPrint among page setup, print and preview.
' Print and preview go through ConfigureA4Paper first, and the page handler saves the page bounds
' into fields before drawing.
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

#Region "opce"
    ''' <summary>
    ''' Runs the shared base-cylinder update only while GetRadioButton3 is checked, so a change that
    ''' leaves that button cleared does nothing here. The two handlers below follow the same pattern
    ''' but test GetRadioButton1 and GetRadioButton2, which do not match the numbers in their names.
    ''' </summary>
    Private Sub OnBazaCylRadio1Changed(sender As Object, e As System.EventArgs)
        If GetRadioButton3.Checked = True Then
            dep_bazaCyl_radiobutton()
        End If
    End Sub
    Private Sub OnBazaCylRadio2Changed(sender As Object, e As System.EventArgs)
        If GetRadioButton1.Checked = True Then
            dep_bazaCyl_radiobutton()
        End If
    End Sub
    Private Sub OnBazaCylRadio3Changed(sender As Object, e As System.EventArgs)
        If GetRadioButton2.Checked = True Then
            dep_bazaCyl_radiobutton()
        End If
    End Sub

    ''' <summary>
    ''' Same guard for the EN81 pair: the update runs only for the button that became checked,
    ''' either DataRadioButton4 or DataRadioButton5.
    ''' </summary>
    Private Sub OnEN81Radio1Changed(sender As Object, e As System.EventArgs)
        If DataRadioButton4.Checked = True Then
            dep_EN81_radiobutton()
        End If
    End Sub
    Private Sub OnEN81Radio2Changed(sender As Object, e As System.EventArgs)
        If DataRadioButton5.Checked = True Then
            dep_EN81_radiobutton()
        End If
    End Sub

    ''' <summary>
    ''' From here to the vodenjeKlipa handler, each handler forwards to its dep_ routine without
    ''' testing the new state of the control.
    ''' </summary>
    Private Sub OnKordefCrCheckChanged(sender As Object, e As System.EventArgs)
        dep_kordef_cr_CheckBox()
    End Sub
    Private Sub OnKordefCwrCheckChanged(sender As Object, e As System.EventArgs)
        dep_kordef_cwr_CheckBox()
    End Sub
    Private Sub OnBezStrojarniceCheckChanged(sender As Object, e As System.EventArgs)
        dep_bezStrojarnice_CheckBox()
    End Sub
    Private Sub OnUlaz1Changed(sender As Object, e As System.EventArgs)
        dep_ulaz1()
    End Sub
    Private Sub OnUlaz2Changed(sender As Object, e As System.EventArgs)
        dep_ulaz2()
    End Sub
    Private Sub OnUlaz3Changed(sender As Object, e As System.EventArgs)
        dep_ulaz3()
    End Sub
    Private Sub OnUlaz4Changed(sender As Object, e As System.EventArgs)
        dep_ulaz4()
    End Sub
    Private Sub OnKompenzacijaCheckChanged(sender As Object, e As System.EventArgs)
        dep_kompenzacija_Checkbox()
    End Sub
    Private Sub OnZahvatniCwtCheckChanged(sender As Object, e As System.EventArgs)
        dep_zahvatni_cwt_CheckBox()
    End Sub
    Private Sub OnNamjenaDizalaChanged(sender As Object, e As System.EventArgs)
        dep_namjenaDizala()
    End Sub
    Private Sub OnTipUzadiKordefCheckChanged(sender As Object, e As System.EventArgs)
        dep_tipUzadi_kordef_CheckBox()
    End Sub
    Private Sub OnFRcCheckChanged(sender As Object, e As System.EventArgs)
        dep_FRc_CheckBox()
    End Sub
    Private Sub OnFRcwCheckChanged(sender As Object, e As System.EventArgs)
        dep_FRcw_CheckBox()
    End Sub
    Private Sub OnDvostrukoOmotavanjeUtorCheckChanged(sender As Object, e As System.EventArgs)
        dep_dvostrukoOmotavanje_utor_CheckBox()
    End Sub
    Private Sub OnUzniceOkrecuCCheckChanged(sender As Object, e As System.EventArgs)
        dep_uzniceOkrecu_c_CheckBox()
    End Sub
    Private Sub OnUzniceOkrecuCwCheckChanged(sender As Object, e As System.EventArgs)
        dep_uzniceOkrecu_cw_CheckBox()
    End Sub
    Private Sub OnUzniceSkretanjeCCheckChanged(sender As Object, e As System.EventArgs)
        dep_uzniceSkretanje_c_CheckBox()
    End Sub
    Private Sub OnUzniceSkretanjeCwCheckChanged(sender As Object, e As System.EventArgs)
        dep_uzniceSkretanje_cw_CheckBox()
    End Sub
    Private Sub OnVodenjeKlipaCheckChanged(sender As Object, e As System.EventArgs)
        dep_vodenjeKlipa_CheckBox()
    End Sub
    ''' <summary>
    ''' Shows or hides the ElevatorViewForm default instance according to the menu item's check
    ''' state. My.Forms creates that instance on first access.
    ''' </summary>
    Private Sub OnAppWindowCheckChanged(sender As Object, e As System.EventArgs)
        If dep_pogledNaDizalo_ctrl_alt_Z_ToolStripMenuItem.Checked = True Then
            My.Forms.ElevatorViewForm.Show()
        Else
            My.Forms.ElevatorViewForm.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Order of steps: rebuild the tabs with False, show the demo notice, then calculate or skip.
    ''' The window is shown on both paths.
    ''' </summary>
    Private Sub OnSetupTabsClicked(sender As Object, e As System.EventArgs)
        postaviTabPages(False)
        MsgBox(demoPojedinacniIzracuniNisuPodrzani_msg)
        ' When this checkbox is ticked, no plan step runs. Only pending window messages are
        ' processed, so PlanForm opens without recomputing.
        If My.Forms.ElevatorViewForm.dep_afterCalcExsample_CheckBox.Checked = True Then
            My.Application.DoEvents()
        Else
            ' The twenty plan steps run one after another in their numbered order, each passed to
            ' RunCalculation as a delegate.
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation01)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation02)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation03)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation04)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation05)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation06)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation07)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation08)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation09)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation10)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation11)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation12)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation13)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation14)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation15)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation16)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation17)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation18)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation19)
            ModelData.RunCalculation(AddressOf ModelData.PlanCalculation20)

        End If

        ' BringToFront also raises the window when it is already open behind others.
        My.Forms.PlanForm.Show()
        My.Forms.PlanForm.BringToFront()
    End Sub
    ''' <summary>
    ''' Same pattern as the plan handler, with the single car mounting calculation, then
    ''' CarMountingForm.
    ''' </summary>
    Private Sub OnShowFetClicked(sender As Object, e As System.EventArgs)
        MsgBox(demoPojedinacniIzracuniNisuPodrzani_msg)
        If My.Forms.ElevatorViewForm.dep_afterCalcExsample_CheckBox.Checked = True Then
            My.Application.DoEvents()
        Else
            ModelData.RunCalculation(AddressOf ModelData.CarMountingCalculation)
        End If

        My.Forms.CarMountingForm.Show()
        My.Forms.CarMountingForm.BringToFront()
    End Sub
    Private Sub OnShowFeoClicked(sender As Object, e As System.EventArgs)
        MsgBox(demoPojedinacniIzracuniNisuPodrzani_msg)
        If My.Forms.ElevatorViewForm.dep_afterCalcExsample_CheckBox.Checked = True Then
            My.Application.DoEvents()
        Else
            ' The five cylinder head steps run in numbered order before CylinderHeadForm is shown.
            ModelData.RunCalculation(AddressOf ModelData.CylinderHeadCalculation1)
            ModelData.RunCalculation(AddressOf ModelData.CylinderHeadCalculation2)
            ModelData.RunCalculation(AddressOf ModelData.CylinderHeadCalculation3)
            ModelData.RunCalculation(AddressOf ModelData.CylinderHeadCalculation4)
            ModelData.RunCalculation(AddressOf ModelData.CylinderHeadCalculation5)
        End If
        My.Forms.CylinderHeadForm.Show()
        My.Forms.CylinderHeadForm.BringToFront()
    End Sub
    Private Sub OnShowFenClicked(sender As Object, e As System.EventArgs)
        MsgBox(demoPojedinacniIzracuniNisuPodrzani_msg)
        If My.Forms.ElevatorViewForm.dep_afterCalcExsample_CheckBox.Checked = True Then
            My.Application.DoEvents()
        Else
            ' The two machine frame steps run in order before MachineFrameForm is shown.
            ModelData.RunCalculation(AddressOf ModelData.MachineFrameCalculation1)
            ModelData.RunCalculation(AddressOf ModelData.MachineFrameCalculation2)
        End If
        My.Forms.MachineFrameForm.Show()
        My.Forms.MachineFrameForm.BringToFront()
    End Sub
    ''' <summary>
    ''' This handler and the save/load handlers only show a notice. Nothing is computed, read or
    ''' written.
    ''' </summary>
    Private Sub OnEnergyDemoClicked(sender As Object, e As System.EventArgs)
        MsgBox(demoIzracunEnergetskeNijeDostupan_msg)
    End Sub
    Private Sub OnSaveLoadDemoClicked(sender As System.Object, e As System.EventArgs)
        MsgBox(demoSpremanjeCitanjeProjektaNijeDostupno_msg)
    End Sub

    Private Sub OnSaveLoadDemo2Clicked(sender As System.Object, e As System.EventArgs)
        MsgBox(demoSpremanjeCitanjeProjektaNijeDostupno_msg)
    End Sub
    ''' <summary>
    ''' Closing this form closes the six other windows so that none stays open after it.
    ''' </summary>
    Private Sub OnFormClosedCloseWindows(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.ElevatorViewForm.Close()
        My.Forms.AuxiliaryForm.Close()
        My.Forms.MachineFrameForm.Close()
        My.Forms.CylinderHeadForm.Close()
        My.Forms.PlanForm.Close()
        My.Forms.CarMountingForm.Close()
    End Sub
    Private Sub OnSaveLoadDemo3Clicked(sender As Object, e As EventArgs)
        MsgBox(demoSpremanjeCitanjeProjektaNijeDostupno_msg)
    End Sub
    Private Sub OnSaveLoadDemo4Clicked(sender As Object, e As System.EventArgs)
        MsgBox(demoSpremanjeCitanjeProjektaNijeDostupno_msg)
    End Sub
    Private Sub OnSaveLoadDemo5Clicked(sender As Object, e As EventArgs)
        MsgBox(demoSpremanjeCitanjeProjektaNijeDostupno_msg)
    End Sub

    ''' <summary>
    ''' Close raises FormClosed, so the handler above then closes the other windows.
    ''' </summary>
    Private Sub OnExitClicked(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Called for each page printed or previewed. The page and margin rectangles are copied into
    ''' fields before any drawing call.
    ''' </summary>
    Private Sub OnPrintPageMeasure(ByVal sender As Object, ByVal e As _
System.Drawing.Printing.PrintPageEventArgs)
        ' Code to render the page.
        _pageLeft = System.Convert.ToInt32(e.PageBounds.Left)
        ' Example: for an 827 by 1169 page with the 100 margins set in ConfigureA4Paper,
        ' _columnIndex gets 827 and _lastSegment gets 1169. _marginRight gets 100 + 627 = 727, and
        ' _bottomLimit gets 100 + 969 = 1069.
        _columnIndex = System.Convert.ToInt32(e.PageBounds.Right)
        _pageTop = System.Convert.ToInt32(e.PageBounds.Top)
        _lastSegment = System.Convert.ToInt32(e.PageBounds.Bottom)
        _pageWidth = System.Convert.ToInt32(e.PageBounds.Width)
        _pageHeight = System.Convert.ToInt32(e.PageBounds.Height)
        _marginLeft = System.Convert.ToInt32(e.MarginBounds.X)
        _marginRight = System.Convert.ToInt32(e.MarginBounds.X + e.MarginBounds.Width)
        _marginTop = System.Convert.ToInt32(e.MarginBounds.Y)
        _bottomLimit = System.Convert.ToInt32(e.MarginBounds.Y + e.MarginBounds.Height)
        _contentWidth = System.Convert.ToInt32(e.MarginBounds.Width)
        _marginHeight = System.Convert.ToInt32(e.MarginBounds.Height)

        ' Grid lines are switched on before PrintPage runs, so they are already set when the list
        ' is rendered.
        ListView1.GridLines = True
        PrintPage(e)
        DrawTitleBlock(e.Graphics)
        DrawDateAndPageHeader(e.Graphics)
    End Sub
    ''' <summary>
    ''' The dialog is bound to the shared document. With margins, orientation, paper and printer all
    ''' locked, it only displays the settings; ConfigureA4Paper sets them itself before printing.
    ''' </summary>
    Private Sub OnPageSetupClicked(sender As Object, e As EventArgs)
        PageSetupDialog1.Document = DocumentToPrint
        PageSetupDialog1.AllowMargins = False
        PageSetupDialog1.AllowOrientation = False
        PageSetupDialog1.AllowPaper = False
        PageSetupDialog1.AllowPrinter = False
        PageSetupDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Returns True only when at least one printer is installed and the document's printer offers a
    ''' size named A4. On success that size becomes the default, with margins of 100 on every side
    ''' and portrait orientation. On either failure a message is shown and False is returned, and
    ''' the page settings are left unchanged.
    ''' </summary>
    Private Function ConfigureA4Paper() As Boolean
        Dim numberOfInstalledPrinters As Integer = PrinterSettings.InstalledPrinters.Count

        'Check if printer is availiable on the computer
        If numberOfInstalledPrinters < 1 Then
            MsgBox(stampacNijeInstaliran_msg)
            Return False
        End If

        'If printer is installed, check paper size
        If My.Forms.ElevatorViewForm.dep_afterCalcExsample_CheckBox.Checked = True Then
            My.Application.DoEvents()
        End If
        Dim i As Integer
        Dim foundA4 As Boolean = False

        Dim paper As PaperSize

        ' Searches the paper sizes of the printer currently on the document, which is the one
        ' chosen in the print dialog when called from OnPrintClicked. The first size named A4 is
        ' taken.
        For i = 0 To DocumentToPrint.PrinterSettings.PaperSizes.Count - 1
            paper = DocumentToPrint.PrinterSettings.PaperSizes(i)
            If paper.PaperName = "A4" Then
                foundA4 = True
                DocumentToPrint.DefaultPageSettings.PaperSize = DocumentToPrint.PrinterSettings.PaperSizes(i)
                Exit For
            End If
        Next i
        If foundA4 = False Then
            MsgBox(stampacNePodrzavaA4_msg)
            Return False
        Else
            'margins
            With DocumentToPrint.DefaultPageSettings
                ' Margins are in hundredths of an inch, so each side gets one inch.
                .Margins.Bottom = 100
                .Margins.Top = 100
                .Margins.Left = 100
                .Margins.Right = 100
                .Landscape = False
            End With
        End If
        Return True
    End Function
    ''' <summary>
    ''' Printing goes ahead only when the dialog returns OK and the A4 setup succeeds. Cancelling
    ''' either step prints nothing.
    ''' </summary>
    Private Sub OnPrintClicked(sender As Object, e As EventArgs)
        PrintDialogControl.Document = DocumentToPrint
        If PrintDialogControl.ShowDialog() = DialogResult.OK Then
            ' Processes pending messages so the closed dialog is cleared from the screen before
            ' the printer check and its possible message box.
            My.Application.DoEvents()
            If ConfigureA4Paper() = True Then
                DocumentToPrint.Print()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The A4 setup runs before the preview is shown. If it fails, the preview does not open.
    ''' </summary>
    Private Sub OnPrintPreviewClicked(sender As Object, e As EventArgs)
        PrintPreviewControl.Document = DocumentToPrint
        If ConfigureA4Paper() = True Then
            My.Application.DoEvents()
            PrintPreviewControl.Icon = ImageResources.IconResource02
            PrintPreviewControl.Text = pregledPrijeIspisa_msg
            PrintPreviewControl.UseAntiAlias = True
            PrintPreviewControl.StartPosition = FormStartPosition.CenterParent
            PrintPreviewControl.PrintPreviewControl.AutoZoom = True
            PrintPreviewControl.Height = Height
            ' The width is set from the height, close to A4's 210 by 297 ratio. For example, a
            ' form 1000 pixels high gives a preview 1000 high and 700 wide.
            PrintPreviewControl.Width = CInt(PrintPreviewControl.Height * 0.7)
            ' Mono's preview prints through the document's controller when that one already shows a
            ' status window (as a print leaves it), so to the printer, and it leaves its own preview
            ' controller on the document: the document gets the standard one before and after.
            DocumentToPrint.PrintController = New StandardPrintController()
            PrintPreviewControl.ShowDialog()
            DocumentToPrint.PrintController = New StandardPrintController()
        End If
    End Sub

#End Region
End Class
