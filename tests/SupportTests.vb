Public Class SupportTests

    Private Shared Function Number(ByVal value As Double) As String
        Return value.ToString(Globalization.CultureInfo.CurrentCulture)
    End Function

    <Fact>
    Public Sub ValidatorReturnsValuesInRangeAndFallsBackOutsideIt()
        Dim box As Control = New TextBox()

        box.Text = Number(12.5)
        Assert.Equal(12.5, InputValidator.ValidateNumericControl(box, 0.01, 2000, True, Double.MinValue))
        Assert.Equal(InputValidator.ValidBackColor, box.BackColor)

        box.Text = Number(5000)
        Assert.Equal(0.0, InputValidator.ValidateNumericControl(box, 0.01, 2000, True, Double.MinValue))
        Assert.Equal(InputValidator.InvalidBackColor, box.BackColor)
        ' l_cr and l_cwr pass their maximum as the offset: invalid input falls back to it.
        Assert.Equal(2000.0, InputValidator.ValidateNumericControl(box, 0.01, 2000, True, 2000))

        box.Text = "abc"
        Assert.Equal(0.0, InputValidator.ValidateNumericControl(box, 0, Double.MaxValue, True, Double.MinValue))

        box.Text = "21"
        Assert.Equal(0UI, InputValidator.ValidateUIntControl(box, 1UI, 20UI, True))
        box.Text = "20"
        Assert.Equal(20UI, InputValidator.ValidateUIntControl(box, 1UI, 20UI, True))
    End Sub

    <Fact>
    Public Sub AnglesInDegreesComeBackInRadians()
        Dim combo As New ComboBox()
        combo.Text = "90"
        Assert.Equal(Math.PI / 2, InputValidator.ValidateComboValue(combo), 10)
        combo.Text = "40"
        Assert.Equal(40 * Math.PI / 180, InputValidator.ValidateSecondComboValue(combo), 10)
    End Sub

    <Fact>
    Public Sub InvalidCharactersAreRemovedAndTheCaretKept()
        Dim box As New TextBox()
        Dim separator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        box.Text = "1a2" & separator & "5x"
        box.SelectionStart = 4
        Dim txt As Object = box
        InputValidator.RemoveInvalidCharacters(txt)
        Assert.Equal("12" & separator & "5", box.Text)
        Assert.Equal(3, box.SelectionStart)
    End Sub

    <Fact>
    Public Sub TrialIsValidWithinItsPeriodAndNotAfterIt()
        Dim app As String = StringLookup.GetString(-457081935)
        Dim section As String = StringLookup.GetString(-457081947)
        Dim key As String = StringLookup.GetString(-457081858)
        Dim kept As String = GetSetting(app, section, key, String.Empty)
        Try
            DeleteSettingIfPresent(app, section, key)
            Assert.True(SettingsStore.IsTrialValid(30))
            ' The first start is kept in a form that CheckTrialPeriod's Date conversion reads.
            Dim firstStart As Date = GetSetting(app, section, key, String.Empty)
            Assert.True((Now - firstStart).TotalMinutes < 1)

            SaveSetting(app, section, key, Now.AddDays(-29).ToString("s", Globalization.CultureInfo.InvariantCulture))
            Assert.True(SettingsStore.IsTrialValid(30))
            SaveSetting(app, section, key, Now.AddDays(-31).ToString("s", Globalization.CultureInfo.InvariantCulture))
            Assert.False(SettingsStore.IsTrialValid(30))
        Finally
            If kept = String.Empty Then
                DeleteSettingIfPresent(app, section, key)
            Else
                SaveSetting(app, section, key, kept)
            End If
        End Try
    End Sub

    Private Shared Sub DeleteSettingIfPresent(ByVal app As String, ByVal section As String, ByVal key As String)
        If GetSetting(app, section, key, String.Empty) <> String.Empty Then DeleteSetting(app, section, key)
    End Sub

    <Fact>
    Public Sub ContactMessageArrivesAtTheMailServer()
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "raldevan-mail-" & Guid.NewGuid().ToString("N"))
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()

        Dim server As New MailServer.SmtpReceiver(port, folder)
        server.Start()
        ' The mail server is an application setting; this run points it at the stand-in.
        Dim keptPort As Integer = My.MySettings.Default.SmtpPort
        ' sendMail tells the user how it went in a message box; the timer closes it.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.Modal Then f.Close()
                                    Next
                                End Sub
        Try
            My.MySettings.Default("SmtpPort") = port
            closer.Start()
            SettingsStore.sendMail("Support Desk", "info@support.example", "%23%1", String.Empty, "Qm9keQ==", "failed", "sent")

            Dim files() As String = System.IO.Directory.GetFiles(folder)
            Assert.Single(files)
            Dim message As String = System.IO.File.ReadAllText(files(0))
            Assert.Contains("To: ""Support Desk"" <info@support.example>", message)
            Assert.Contains("Subject: %23%1", message)
            Assert.Contains("Qm9keQ==", message)
        Finally
            closer.Stop()
            My.MySettings.Default("SmtpPort") = keptPort
            server.Stop()
            System.IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
