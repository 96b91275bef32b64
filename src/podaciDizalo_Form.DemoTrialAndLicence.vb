Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    Private Sub OnSpinnerValueChanged(ByVal a As System.Object, ByVal e As System.EventArgs)

        Dim txtR As Control
        txtR = a
        Dim v As Double
        ' Bounds passed here are 0 and 5000; the returned value is stored in ModelData.MaeValue,
        ' but NotifyMAe runs only in metric mode.
        v = InputValidator.ValidateNumericControl(txtR, 0, 5000, True, Double.MinValue)
        a = txtR
        ModelData.IcValue = v
        If ModelData._isMetric Then NotifyMAe()

    End Sub

    Private Sub UpdateComboBoxStyles(ByVal a As System.Object, ByVal e As System.EventArgs)

        ' When checked, combos 30 and 31 accept typed text (DropDown); otherwise they accept only
        ' list items (DropDownList).
        If (GetCheckBox2.Checked) Then
            GetOptionCombo30.DropDownStyle = ComboBoxStyle.DropDown
            GetOptionCombo31.DropDownStyle = ComboBoxStyle.DropDown
        Else
            GetOptionCombo30.DropDownStyle = ComboBoxStyle.DropDownList
            GetOptionCombo31.DropDownStyle = ComboBoxStyle.DropDownList
        End If

    End Sub

    Private Sub OnEgValueChanged(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Control
        txtR = a
        Dim v As UInteger
        ' The upper bound is NprCMax plus NprCReserve, so the reserve raises the count allowed
        ' above the maximum.
        v = InputValidator.ValidateUIntControl(txtR, 0, ModelData.es + ModelData.fa, True)
        a = txtR
        ModelData.EgValue = v
        If ModelData._isMetric Then NotifyNprC()
    End Sub

    Private Sub OnEiValueChanged(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Control
        txtR = a
        Dim v As UInteger
        ' Same rule as the NprC handler, using NprCwMax plus NprCwReserve.
        v = InputValidator.ValidateUIntControl(txtR, 0, ModelData.Count04 + ModelData.fe, True)
        a = txtR
        ModelData.EiValue = v
        If ModelData._isMetric Then NotifyNprCw()
    End Sub

    Private Sub OnSpareEventOne(ByVal a As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub OnSpareEventTwo(ByVal a As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Returns the text unchanged if the marker is already there, so titles set more than once get
    ''' it only once.
    ''' </summary>
    Public Function addDemoVersionString(ByVal s As String) As String
        If s.Contains(StringLookup.GetString(-457121122)) Then
            Return s
        End If
        Return s + StringLookup.GetString(-457121141)
    End Function
    Public Sub ogranici_Demo()

        ' The same two-code language test is used in locItem.ToString.
        If SettingsStore.LanguageCode = StringLookup.GetString(-457086440) Or SettingsStore.LanguageCode = StringLookup.GetString(-457086452) Then
            LogoPictureBox.Image = ImageResources.BitmapResource85
        Else
            LogoPictureBox.Image = ImageResources.BitmapResource84
        End If

        DataButton1.Enabled = False
        DataTextBox8.Text = demoVerzijaNapomena_msg
        DataTextBox8.Enabled = False
        ' The checkbox and both combos are disabled together, so the combo style can't be switched
        ' in this mode.
        GetCheckBox2.Enabled = False
        GetOptionCombo30.Enabled = False
        GetOptionCombo31.Enabled = False

        DemoHiddenControl.Visible = False

        ' GetRadioButton32 ends up disabled in both branches; only the choice between 4 and the
        ' pair 5 and 6 depends on the combo.
        If GetOptionCombo28.SelectedIndex = 0 Then


            GetRadioButton4.Enabled = False
            GetRadioButton32.Enabled = False

            GetRadioButton5.Enabled = True
            GetRadioButton6.Enabled = True

        Else

            GetRadioButton4.Enabled = True
            GetRadioButton32.Enabled = False

            GetRadioButton5.Enabled = False
            GetRadioButton6.Enabled = False

        End If

        GetRadioButton2.Enabled = False

        GetRadioButton1.Enabled = False

        GetRadioButton3.Enabled = True

        GetOptionButton04.Enabled = False

        frmOsnovniPodaci.Text = addDemoVersionString(frmOsnovniPodaci.Text)

        Me.Text = addDemoVersionString(Me.Text)

        frmNamjena.Text = addDemoVersionString(frmNamjena.Text)
        frmVrstaDizala.Text = addDemoVersionString(frmVrstaDizala.Text)
        frmOpcije.Text = addDemoVersionString(frmOpcije.Text)
        frmGeometrija.Text = addDemoVersionString(frmGeometrija.Text)

    End Sub

    Public Sub init_zabiljeske()

        NotesGroupBox.Controls.Add(_currentCalculation)

        _currentCalculation.Name = StringLookup.GetString(-457121035)
        _currentCalculation.Location = New Point(20, 25)
        _currentCalculation.Size = New Size(930, 560)
        _currentCalculation.MaxLength = 100000

    End Sub


    ''' <summary>
    ''' Runs on Load; ogranici_Demo is called last so its locks apply after the controls are hidden.
    ''' </summary>
    Private Sub HideEditingControls(ByVal a As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGroupBox2.Visible = False

        ModelData.AuMaximum = 0

        GetDataLabel29.Visible = False
        GetDataTextBox15.Visible = False

        GetDataLabel28.Visible = False
        frmOpcije.cbMehanickaPrijestnica.Visible = False

        frmOpcije.lblKompresor.Visible = False
        frmOpcije.cbKompresor.Visible = False

        ogranici_Demo()

    End Sub

    Private Sub ShowOptionsDialog(ByVal a As System.Object, ByVal e As System.EventArgs)
        frmOpenWizard.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on Shown, after the form is first displayed.
    ''' </summary>
    Private Sub CheckTrialPeriod(ByVal a As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        If Not SettingsStore.IsTrialValid(30) Then

            frmDemoLicenca.ShowDialog()

            If frmDemoLicenca.DialogResult = Windows.Forms.DialogResult.OK Then
                frmOpenWizard.ShowDialog()
            End If

            frmDemoLicenca.Dispose()
            End

            Me.Close()
        Else
            Me.Show()
        End If


        Dim pokDatum As Date
        Dim integer_pokusnoRazdoblje As UInteger
        Dim timespan_razlika As TimeSpan

        ' When the setting is missing, GetSetting returns the default, and the comparison below
        ' treats that as a full 30 days.
        pokDatum = GetSetting(StringLookup.GetString(-457081935), StringLookup.GetString(-457081947), StringLookup.GetString(-457081858), StringLookup.GetString(-457081969))

        If pokDatum = StringLookup.GetString(-457081969) Then
            integer_pokusnoRazdoblje = 30
        Else
            timespan_razlika = (Now() - pokDatum)
            ' Remaining days are 30 minus the elapsed value parsed from the TimeSpan text; an
            ' elapsed value of 12 shows 18.
            integer_pokusnoRazdoblje = 30 - Convert.ToUInt16(timespan_razlika.ToString(StringLookup.GetString(-457121066)))
        End If

        MsgBox(demoVremensko1_msg + integer_pokusnoRazdoblje.ToString() + demoVremensko2_msg)

        ' The licence check runs only after the remaining-days message.
        prikaziLicencu()

    End Sub

    ''' <summary>
    ''' FormatNumericTextBox1 to 11 are identical; each passes its sender to
    ''' RemoveInvalidCharacters.
    ''' </summary>
    Private Sub FormatNumericTextBox1(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox2(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox3(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox4(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox5(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox6(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox7(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox8(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox9(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox10(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub FormatNumericTextBox11(ByVal a As System.Object, ByVal e As System.EventArgs)
        Dim txtR As Object
        txtR = a
        InputValidator.RemoveInvalidCharacters(txtR)
    End Sub

    Private Sub CopyTextToComboBoxA(ByVal a As System.Object, ByVal e As System.EventArgs)
        ' The text is copied only in metric mode.
        If ModelData._isMetric Then frmOpcije.cbSelectorOne.Text = SelectorOne.Text

    End Sub

    Private Sub CopyTextToComboBoxB(ByVal a As System.Object, ByVal e As System.EventArgs)
        If ModelData._isMetric Then frmOpcije.cbSelectorFour.Text = SelectorFour.Text

    End Sub

    Private Sub OnPrintPage(ByVal a As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        _previousCalculation.ClearFormatCache()
    End Sub

    Public Sub postaviNaslovProjekta()

        Dim projDatoteka As String

        projDatoteka = System.IO.Path.GetFileName(SettingsStore.ProjectFilePath)

        ' A file with this name counts as no project: the path is cleared and the title shows the
        ' new-project text.
        If projDatoteka = StringLookup.GetString(-457080895) Then
            SettingsStore.ProjectFilePath = String.Empty
        End If

        If SettingsStore.ProjectFilePath = String.Empty Then
            Me.Text = naslov_msg + StringLookup.GetString(-457121075) + noviProjekt_msg
        Else
            Me.Text = naslov_msg + StringLookup.GetString(-457121075) + System.IO.Path.GetFileName(SettingsStore.ProjectFilePath)
        End If

        ' The marker is added again because Me.Text was just replaced.
        Me.Text = addDemoVersionString(Me.Text)

    End Sub

    Private Sub ShowSecondaryDialog(ByVal a As System.Object, ByVal e As System.EventArgs)
        frmPostavkeCtp.ShowDialog()
    End Sub

    Private Sub ShowLicenseDialog(ByVal a As System.Object, ByVal e As System.EventArgs)
        ' The accept button is hidden only while the agreements are viewed, and shown again so the
        ' first-start check still gets it.
        Licenca.OkButton.Visible = False
        Licenca.ShowDialog()
        Licenca.OkButton.Visible = True
    End Sub

    ''' <summary>
    ''' prikazuje formu sa ugovorima ukoliko je prvo pokretanje programa
    ''' </summary>
    Public Sub prikaziLicencu()

        Dim vrijemeInstaliranja As Date

        vrijemeInstaliranja = GetSetting(StringLookup.GetString(-457081935), StringLookup.GetString(-457081947), StringLookup.GetString(-457121085), StringLookup.GetString(-457081969))

        ' A missing install-time setting means first start.
        If vrijemeInstaliranja = StringLookup.GetString(-457081969) Then

            ' Only Cancel counts as refusal; any other result stores the current time, so the
            ' agreements are not shown again.
            If (Licenca.ShowDialog() = DialogResult.Cancel) Then
                MsgBox(licencaNijePrihvacena_msg)
                Me.Close()
            Else
                SaveSetting(StringLookup.GetString(-457081935), StringLookup.GetString(-457081947), StringLookup.GetString(-457121085), Now().ToString(StringLookup.GetString(-457081868)))
            End If

        End If
    End Sub

    Private Sub ShowDemoMessage(ByVal a As System.Object, ByVal e As System.EventArgs)
        MsgBox(StringLookup.GetString(-457120967))
    End Sub

    ''' <summary>
    ''' Holds two texts; ToString chooses item_hr for either of the two language codes and item_en
    ''' otherwise.
    ''' </summary>
    Public Class locItem
        Public item_hr As String
        Public item_en As String

        Public Sub New(ByVal pitem_hr As String, ByVal pitem_en As String)
            item_hr = pitem_hr
            item_en = pitem_en
        End Sub

        Public Overrides Function ToString() As String
            If SettingsStore.LanguageCode = StringLookup.GetString(-457086440) Or SettingsStore.LanguageCode = StringLookup.GetString(-457086452) Then
                Return item_hr
            End If
            Return item_en
        End Function

        Public Function ToStringFull() As String
            ' Joins both texts whatever the current language.
            Return item_hr + StringLookup.GetString(-457050784) + item_en
        End Function
    End Class

End Class
