Imports System.Math


Imports System.Management

''' <summary>
''' Module fields are shared across the program and kept for its whole run, so a value set by one
''' form is seen by every other.
''' </summary>
Module SettingsStore

    ''' <summary>
    ''' (3) is the upper bound, so each of these arrays holds four entries, indexes 0 to 3.
    ''' </summary>
    Public _defaultSettingsNames(3) As String
    Public _defaultSettingsValues(3) As String
    Public _applicationTitle As String
    Public FRN_std_EMAIL_hidraulicniProracun As String
    Public ITL_std_EMAIL_hidraulicniProracun As String
    ''' <summary>
    ''' Language code of the program's texts; "cro" and "Cro" (and the two codes locItem tests)
    ''' choose the Croatian texts, anything else English.
    ''' </summary>
    Public LanguageCode As String = ""

    Public _recentNames(3) As String
    Public _recentValues(3) As String

    Public kor_var_TODAY As String
    Public kor_var_DATE As String
    Public kor_var_MAX As String
    ''' <summary>
    ''' UInteger, unlike the String fields around it, so it never holds a negative value.
    ''' </summary>
    Public kor_var_MIN As UInteger
    Public kor_var_READ As String
    Public kor_var_WRITE As String
    Public NA_BEZ_TVRTKE As String
    Public NA_KOLIKO_STO_KORISTITI_LICENCU As String


    Public Dijalog As String

    ''' <summary>
    ''' Culture name of the program's texts, the same value the main window makes its UI culture.
    ''' </summary>
    Public cc As String = String.Empty
    ''' <summary>
    ''' Language name of the guide-rail window's texts.
    ''' </summary>
    Public language As String = String.Empty
    ''' <summary>
    ''' Culture name of the program's language; the order form's texts follow it.
    ''' </summary>
    Public SoftLanguage As String = String.Empty
    ''' <summary>
    ''' Full path of the open project file; empty for a new project.
    ''' </summary>
    Public ProjectFilePath As String = String.Empty
    ''' <summary>
    ''' Edition code of the program; "5" and "d" put the mandatory-field column into the report.
    ''' </summary>
    Public VersionCode As String = String.Empty
    ''' <summary>
    ''' Lift type the main window is laid out for: 0 electric, 1 hydraulic.
    ''' </summary>
    Public Mode As Integer

    ''' <summary>
    ''' Lays the main window out for the lift type just stored in Mode: the tab pages, and the
    ''' guide-rail window's second page, follow the lift-type list, whose index is that type.
    ''' </summary>
    Public Sub ApplyMode(ByVal liftType As Integer)
        My.Forms.podaciDizalo_Form.postaviTabPages(False)
    End Sub

    ''' <summary>
    ''' The trial check run when the main window is shown (30 days). The first call keeps the date
    ''' of the first start where CheckTrialPeriod reads it (the same registry application, section
    ''' and key), as an ISO date text that its Date conversion reads back in every culture. True
    ''' while fewer than days days have passed since that start; a stored date that cannot be read
    ''' or lies in the future gives False.
    ''' </summary>
    Public Function IsTrialValid(ByVal days As Integer) As Boolean
        Dim firstStartText As String = GetSetting(StringLookup.GetString(-457081935), StringLookup.GetString(-457081947), StringLookup.GetString(-457081858), String.Empty)
        If firstStartText = String.Empty Then
            firstStartText = Now.ToString("s", Globalization.CultureInfo.InvariantCulture)
            SaveSetting(StringLookup.GetString(-457081935), StringLookup.GetString(-457081947), StringLookup.GetString(-457081858), firstStartText)
        End If

        Dim firstStart As Date
        If Not Date.TryParse(firstStartText, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, firstStart) Then
            Return False
        End If
        Return firstStart <= Now AndAlso Now < firstStart.AddDays(days)
    End Function

    ''' <summary>
    ''' Reads the settings again, the mail server of the program's .config file among them, so
    ''' that the order goes to the server configured there now.
    ''' </summary>
    Public Sub LoadSettings()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Identifies this copy in an order: the program version and the first-start date of its trial.
    ''' </summary>
    Public Function trialApllicationVersionTrier() As String
        Return My.Application.Info.Version.ToString() & " " & GetSetting(StringLookup.GetString(-457081935), StringLookup.GetString(-457081947), StringLookup.GetString(-457081858), String.Empty)
    End Function

    ''' <summary>
    ''' Sends a message from the contact window to toName at toAddress, then shows sentText, or
    ''' failedText when the mail server cannot take it.
    ''' </summary>
    Public Sub sendMail(ByVal toName As String, ByVal toAddress As String, ByVal subject As String, ByVal ccAddress As String, ByVal body As String, ByVal failedText As String, ByVal sentText As String)
        SendAndReport(toName, toAddress, subject, ccAddress, body, failedText, sentText)
    End Sub

    ''' <summary>
    ''' Sends an order the same way; the order window gives the subject before the address.
    ''' </summary>
    Public Sub sendOrderMail(ByVal toName As String, ByVal subject As String, ByVal toAddress As String, ByVal ccAddress As String, ByVal body As String, ByVal failedText As String, ByVal sentText As String)
        SendAndReport(toName, toAddress, subject, ccAddress, body, failedText, sentText)
    End Sub

    ''' <summary>
    ''' Sends one message through the SMTP server that the application settings name (SmtpHost,
    ''' SmtpPort, in the program's .config file), from the MailSender address, and tells the user
    ''' how it went.
    ''' </summary>
    Private Sub SendAndReport(ByVal toName As String, ByVal toAddress As String, ByVal subject As String, ByVal ccAddress As String, ByVal body As String, ByVal failedText As String, ByVal sentText As String)
        Try
            Using message As New Net.Mail.MailMessage(), client As New Net.Mail.SmtpClient(My.Settings.SmtpHost, My.Settings.SmtpPort)
                message.From = New Net.Mail.MailAddress(My.Settings.MailSender)
                message.To.Add(New Net.Mail.MailAddress(toAddress, toName))
                If ccAddress <> String.Empty Then message.CC.Add(ccAddress)
                message.Subject = subject
                message.Body = body
                client.Send(message)
            End Using
        Catch ex As Net.Mail.SmtpException
            MsgBox(failedText)
            Return
        End Try
        MsgBox(sentText)
    End Sub
End Module
