' Contact form that requires four text boxes to be non-empty, joins their text, Base64-encodes its
' UTF-8 bytes and passes the result to SettingsStore.sendMail. The constructor calls initLanguage
' after InitializeComponent, which sets the message strings before any submit.
Imports System.Text
Imports System.Convert

Public Class kontakt_Form

    Dim sInfoMissing As String
    Dim sSendMailF As String
    Dim sSendMailT As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initLanguage()

    End Sub

    Public Sub initLanguage()

        ' Both sl-SI and hr-HR get the Slovenian strings; any other culture code falls back to
        ' English.
        If SettingsStore.cc = "sl-SI" Or SettingsStore.cc = "hr-HR" Then
            sInfoMissing = "Obvezna polja so označena z rdečo!"
            sSendMailF = "POŠLJI"
            sSendMailT = "Pošiljam elektronsko pošto..."
        Else
            sInfoMissing = "Mandatory fileds are mark with red!"
            sSendMailF = "Sending Mail"
            sSendMailT = "Sending..."
        End If
        Return

    End Sub


    Private Sub SubmitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton.Click

        ' The first empty field stops the submit with one shared message.
        If NameTextBox.Text.Length < 1 Then
            MsgBox(sInfoMissing)
            Return
        End If

        If EmailTextBox.Text.Length < 1 Then
            MsgBox(sInfoMissing)
            Return
        End If

        If SubjectTextBox.Text.Length < 1 Then
            MsgBox(sInfoMissing)
            Return
        End If

        If MessageTextBox.Text.Length < 1 Then
            MsgBox(sInfoMissing)
            Return
        End If

        ' Fields are joined in name, email, subject, message order with four pipes between them,
        ' for example Ana||||a@b||||Hi||||Text.
        Dim txt As String = (NameTextBox.Text.ToString + "||||" + EmailTextBox.Text.ToString + "||||" + SubjectTextBox.Text.ToString + "||||" + MessageTextBox.Text.ToString)
        Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(txt)
        Dim encodedTxt As String = System.Convert.ToBase64String(bytes)
        SettingsStore.sendMail("Support Desk", "info@support.example", "%23%1", String.Empty, encodedTxt, sSendMailF, sSendMailT)

    End Sub
End Class
