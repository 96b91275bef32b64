Imports System.Text.RegularExpressions
Imports System.Text

Public Class narudzbaForm

    Dim errorBrojacName As String
    Dim errorIndicator As String
    Dim sendMailName As String
    Dim sendMailLastName As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initLanguage()

    End Sub

    ''' <summary>
    ''' The message and label strings stay Nothing until this runs. Clearing the items first
    ''' replaces the two entries the designer loads from resources.
    ''' </summary>
    Public Sub initLanguage()
        'clear the combobox itself.
        language_ComboBox.Items.Clear()
        'add items.
        language_ComboBox.Items.Add(New podaciDizalo_Form.locItem("Croatian", "hr-HR")) ' 1-0
        language_ComboBox.Items.Add(New podaciDizalo_Form.locItem("English", "en-US")) 'iNDEX 1-1
        'setting language for the error messages
        If SettingsStore.SoftLanguage = "en-US" Or SettingsStore.SoftLanguage = "en-GB" Then
            errorIndicator = "Null indicator"
            language_ComboBox.SelectedIndex = 0
            errorBrojacName = "You did not enter your first name."
            sendMailName = "Name"
            sendMailLastName = "Last Name"
        Else
            errorIndicator = "Pogreška"
            language_ComboBox.SelectedIndex = 1
            errorBrojacName = "Niste unijeli ime!!."
            sendMailName = "Ime"
            sendMailLastName = "Prezime"

        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        'throwing an error if nazivTvrtke_TextBox has not been filled in.
        If nazivTvrtke_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if adresa_TextBox has not been filled in.
        If adresa_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if OIB_TextBox has not been filled in.
        If OIB_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if ime_textbox has not been filled in.
        If ime_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if prezime_TextBox has not been filled in.
        If prezime_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if email_Textbox has not been filled in.
        If email_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if telefon_TextBox has not been filled in.
        If telefon_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If
        'throwing an error if brojLicenci_TextBox has not been filled in.
        If brojLicenci_TextBox.Text.Length < 1 Then
            MsgBox(errorIndicator)
            Exit Sub
        End If


        Dim selectedLicenceVar As String
        ' Index 0 maps to hr-HR because initLanguage adds Croatian first; reordering those items
        ' must change this mapping. No selection (-1) falls through to en-US.
        If language_ComboBox.SelectedIndex = 0 Then
            selectedLicenceVar = "hr-HR"
        Else
            selectedLicenceVar = "en-US"
        End If

        Dim myBrojcic As Integer

        myBrojcic = nazivTvrtke_TextBox.MaxLength + adresa_TextBox.MaxLength + OIB_TextBox.MaxLength + ime_TextBox.MaxLength + prezime_TextBox.MaxLength + email_TextBox.MaxLength + telefon_TextBox.MaxLength + brojLicenci_TextBox.MaxLength + promo_TextBox.MaxLength + selectedLicenceVar.Length

        SettingsStore.LoadSettings()

        Dim base64Encoded As String

        ' Fields are tab-separated in a fixed order with a trailing tab, so a tab typed into any
        ' box shifts every later field. The promo code is the only field that may be empty.
        Dim textForEncrypt As String = SettingsStore.trialApllicationVersionTrier() & vbTab & nazivTvrtke_TextBox.Text.ToString & vbTab & adresa_TextBox.Text.ToString & vbTab & OIB_TextBox.Text.ToString & vbTab & ime_TextBox.Text.ToString & vbTab & prezime_TextBox.Text.ToString & vbTab & email_TextBox.Text.ToString & vbTab & telefon_TextBox.Text.ToString & vbTab & brojLicenci_TextBox.Text.ToString & vbTab & promo_TextBox.Text.ToString & vbTab & selectedLicenceVar & vbTab
        ' UTF-8 before Base64 keeps Croatian letters intact in the encoded order.
        Dim textbytes As Byte() = Encoding.UTF8.GetBytes(textForEncrypt)

        base64Encoded = Convert.ToBase64String(textbytes)

        Dim strToReplace As String
        strToReplace = Regex.Replace(nazivTvrtke_TextBox.Text, ("[\b]"), String.Empty)

        If strToReplace.Length > 20 Then
            strToReplace = strToReplace.Substring(0, 19)
        End If
        SettingsStore.sendOrderMail("Order Promo", strToReplace, "order@example.com", String.Empty, _
                             base64Encoded, _
                             errorBrojacName, sendMailName & base64Encoded & sendMailLastName)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Licenca.ShowDialog()
    End Sub
End Class
