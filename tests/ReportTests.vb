Imports System.Drawing.Printing
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' The main window's report, its order, contact and licence windows, and quitting, driven through
''' its menu as a user does. The report needs a printer: the CUPS-PDF stand-in
''' (stubs/printer/setup-cups-pdf.sh, run by .ci/run).
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' A window of the program as the program reaches it (its My.Forms default instance), reached
    ''' late-bound: in this test assembly My is the test assembly's own.
    ''' </summary>
    Private Shared Function ProgramForm(ByVal name As String) As Form
        Dim myProject As Type = GetType(podaciDizalo_Form).Assembly.GetType("Raldevan.My.MyProject")
        Dim forms As Object = myProject.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function

    ''' <summary>
    ''' The main window, shown as the program shows it. Its Shown handler runs the trial check,
    ''' which under the stand-in string lookup throws its InvalidCastException (and only that).
    ''' </summary>
    Private Shared Function MainWindow() As podaciDizalo_Form
        Dim main As podaciDizalo_Form = CType(ProgramForm("podaciDizalo_Form"), podaciDizalo_Form)
        If Not main.Visible Then
            Try
                main.Show()
            Catch ex As InvalidCastException
            End Try
        End If
        Return main
    End Function

    ''' <summary>
    ''' Runs open, which shows a modal window, while a timer hands every modal window that opens
    ''' (message boxes among them) once to answer, which must close it. answer runs from the
    ''' window's message queue, not inside the tick, so that a message box it opens is answered by
    ''' a later tick.
    ''' </summary>
    Private Shared Sub AnswerModalWindows(ByVal open As Action, ByVal answer As Action(Of Form))
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer() With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If window.Modal AndAlso answered.Add(window) Then window.BeginInvoke(answer, window)
                                       Next
                                   End Sub
            timer.Start()
            open()
        End Using
        ' Mono's finalizer would dispose the closed windows after their owner, which fails; the
        ' program's windows and the message boxes are disposed here while it lives.
        For Each window As Form In answered
            If window.GetType().Assembly Is GetType(podaciDizalo_Form).Assembly OrElse MessageText(window) IsNot Nothing Then window.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' The button with the given text in a window, at any depth.
    ''' </summary>
    Private Shared Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then Return CType(child, Button)
            Dim inside As Button = FindButton(child, text)
            If inside IsNot Nothing Then Return inside
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The text of a message box (MsgBox) under Mono, whose message box is a form that draws its
    ''' text itself.
    ''' </summary>
    Private Shared Function MessageText(ByVal box As Form) As String
        Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If field Is Nothing Then Return Nothing
        Return CStr(field.GetValue(box))
    End Function

    ''' <summary>
    ''' Opens the print preview from the menu, closes it once it has printed its pages (it prints
    ''' them when it is first drawn) and returns how many it printed. No other window (an error
    ''' message) may open meanwhile.
    ''' </summary>
    Private Shared Function PreviewPages(ByVal main As podaciDizalo_Form) As Integer
        Dim pages As Integer = 0
        Dim others As New List(Of String)
        Dim countPage As PrintPageEventHandler = Sub(sender, e) pages += 1
        AddHandler main.DocumentToPrint.PrintPage, countPage
        Try
            AnswerModalWindows(Sub() main.pregledIspisaToolStripMenuItem.PerformClick(),
                               Sub(window)
                                   If TypeOf window Is PrintPreviewDialog Then
                                       Dim waited As Stopwatch = Stopwatch.StartNew()
                                       While pages = 0 AndAlso waited.ElapsedMilliseconds < 10000
                                           Application.DoEvents()
                                       End While
                                   Else
                                       others.Add(window.Text & ": " & MessageText(window))
                                   End If
                                   window.Close()
                               End Sub)
        Finally
            RemoveHandler main.DocumentToPrint.PrintPage, countPage
        End Try
        Assert.Empty(others)
        Return pages
    End Function

    <Fact>
    Public Sub PreviewBuildsTheReportFromEveryWindowOnA4()
        Dim main As podaciDizalo_Form = MainWindow()
        main.GetOptionCombo28.SelectedIndex = 0
        ' Nothing queued may run while the preview waits and overwrite a value typed below.
        ModelData.Recalculate()
        ' A value in a box of every window the report lists for an electric lift.
        Dim boxes As New Dictionary(Of String, TextBox) From {
            {"podaciDizalo", main.DataTextBox12},
            {"izracunVodilice", CType(ProgramForm("izracunVodilice_Form"), izracunVodilice_Form).SafetyTextBox},
            {"opterecenjaGradevina", CType(ProgramForm("opterecenjaGradevina_Form"), opterecenjaGradevina_Form).FcrTextBox},
            {"izracunPogonUzadTrakcija", CType(ProgramForm("izracunPogonUzadTrakcija_Form"), izracunPogonUzadTrakcija_Form).t1Section3TextBox},
            {"energetskaUcinkovitost", CType(ProgramForm("energetskaUcinkovitost_Form"), energetskaUcinkovitost_Form).tstb_TextBox}}
        boxes("podaciDizalo").Text = "Stambena zgrada Ilica 7"
        boxes("izracunVodilice").Text = "2.5"
        boxes("opterecenjaGradevina").Text = "4321"
        boxes("izracunPogonUzadTrakcija").Text = "1234"
        boxes("energetskaUcinkovitost").Text = "17"

        Dim pages As Integer = PreviewPages(main)

        Assert.Equal("A4", main.DocumentToPrint.DefaultPageSettings.PaperSize.PaperName)
        Assert.Equal(100, main.DocumentToPrint.DefaultPageSettings.Margins.Left)
        ' The project page, then the lift data. The rows are drawn by kinds that hidden texts
        ' name, which the stand-in string lookup does not decode, so they fill no pages.
        Assert.Equal(2, pages)
        Dim rows = main.ListView1.Items.Cast(Of ListViewItem)().ToList()
        For Each box In boxes
            Assert.Contains(rows, Function(row) row.Text = box.Key AndAlso row.SubItems(4).Text = box.Value.Text)
        Next
        Assert.DoesNotContain(rows, Function(row) row.Text = "izracunHidraulicniPogon")

        ' Printed from the menu after the preview, the report reaches the printer: CUPS-PDF writes
        ' it to ~/PDF.
        Dim pdfFolder As String = System.IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim pdfsBefore As New HashSet(Of String)(If(System.IO.Directory.Exists(pdfFolder), System.IO.Directory.GetFiles(pdfFolder, "*.pdf"), New String() {}))
        AnswerModalWindows(Sub() main.ispisToolStripMenuItem.PerformClick(),
                           Sub(window) FindButton(window, "OK").PerformClick())
        Dim printed As String = Nothing
        Dim waitedForPdf As Stopwatch = Stopwatch.StartNew()
        While printed Is Nothing AndAlso waitedForPdf.ElapsedMilliseconds < 20000
            Threading.Thread.Sleep(200)
            If System.IO.Directory.Exists(pdfFolder) Then printed = System.IO.Directory.GetFiles(pdfFolder, "*.pdf").FirstOrDefault(Function(file) Not pdfsBefore.Contains(file))
        End While
        Assert.NotNull(printed)
        System.IO.File.Delete(printed)
        ' A preview after the print shows the pages again (and prints nothing).
        Assert.Equal(2, PreviewPages(main))

        ' The notes box lays its text out page by page: measuring a page gives the same end as
        ' drawing it, the next page resumes there, and the text is drawn.
        Using notes As New PrintableRichTextBox(), document As New PrintDocument()
            notes.Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "Biljeska " & i.ToString()))
            Dim starts As New List(Of Integer)
            Dim nextChar As Integer = 0
            Dim measuredAsDrawn As Boolean = True
            Dim notePages As New PreviewPrintController()
            document.PrintController = notePages
            AddHandler document.PrintPage, Sub(sender, e)
                                               starts.Add(nextChar)
                                               Dim measured As Integer = notes.FormatPage(True, e, nextChar, notes.TextLength)
                                               nextChar = notes.FormatPage(False, e, nextChar, notes.TextLength)
                                               measuredAsDrawn = measuredAsDrawn AndAlso measured = nextChar
                                               e.HasMorePages = nextChar < notes.TextLength
                                           End Sub
            AddHandler document.EndPrint, Sub() notes.ClearFormatCache()
            document.Print()
            Assert.True(measuredAsDrawn)
            Assert.True(starts.Count > 1)
            Assert.Equal(notes.TextLength, nextChar)
            Assert.StartsWith("Biljeska ", notes.Text.Substring(starts(1)))
            Dim firstPage As Bitmap = CType(notePages.GetPreviewPageInfo()(0).Image, Bitmap)
            ' A dark pixel in the left part of the text column: x at 13 to 17 % of the page width.
            Assert.Contains(Enumerable.Range(0, firstPage.Height \ 4), Function(y) Enumerable.Range(13, 5).Any(Function(p) firstPage.GetPixel(firstPage.Width * p \ 100, y).GetBrightness() < 0.5))
        End Using
    End Sub

    <Fact>
    Public Sub OrderAndContactMessagesArriveAtTheMailServer()
        Dim main As podaciDizalo_Form = MainWindow()
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "raldevan-mail-" & Guid.NewGuid().ToString("N"))
        ' The order window reads the settings again before it sends, so the stand-in listens on
        ' the port the program's settings name.
        SettingsStore.LoadSettings()
        Dim server As New MailServer.SmtpReceiver(My.MySettings.Default.SmtpPort, folder)
        Dim messages As New List(Of String)
        Dim mailAfterRefusal As Integer = -1
        server.Start()
        Try
            AnswerModalWindows(Sub() main.naruciPunuVerzijuToolStripMenuItem.PerformClick(),
                               Sub(window)
                                   If TypeOf window Is narudzbaForm Then
                                       Dim order As narudzbaForm = CType(window, narudzbaForm)
                                       order.ime_TextBox.Text = "Ana"
                                       order.prezime_TextBox.Text = "Horvat"
                                       order.email_TextBox.Text = "ana@example.hr"
                                       order.telefon_TextBox.Text = "+385 1 234 567"
                                       order.OIB_TextBox.Text = "12345678901"
                                       order.adresa_TextBox.Text = "Ilica 7, Zagreb"
                                       order.brojLicenci_TextBox.Text = "2"
                                       order.Button1.PerformClick()
                                       mailAfterRefusal = System.IO.Directory.GetFiles(folder).Length
                                       order.nazivTvrtke_TextBox.Text = "Dizala Babic d.o.o."
                                       order.Button1.PerformClick()
                                       order.Close()
                                   Else
                                       messages.Add(MessageText(window))
                                       window.Close()
                                   End If
                               End Sub)
            AnswerModalWindows(Sub() main.kontaktToolStripMenuItem.PerformClick(),
                               Sub(window)
                                   If TypeOf window Is kontakt_Form Then
                                       Dim contact As kontakt_Form = CType(window, kontakt_Form)
                                       contact.NameTextBox.Text = "Ana Horvat"
                                       contact.EmailTextBox.Text = "ana@example.hr"
                                       contact.SubjectTextBox.Text = "Licenca"
                                       contact.MessageTextBox.Text = "Koliko stoji puna verzija?"
                                       contact.SubmitButton.PerformClick()
                                       contact.Close()
                                   Else
                                       messages.Add(MessageText(window))
                                       window.Close()
                                   End If
                               End Sub)

            ' The order without the company name is refused with the order window's message.
            Assert.Equal(0, mailAfterRefusal)
            Assert.Equal("Pogreška", messages(0))
            Dim files() As String = System.IO.Directory.GetFiles(folder).OrderBy(Function(f) f).ToArray()
            Assert.Equal(2, files.Length)
            Dim orderMail As String = System.IO.File.ReadAllText(files(0))
            Assert.Contains("Subject: Dizala Babic d.o.o.", orderMail)
            Dim orderBody As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(orderMail.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries).Last()))
            Assert.EndsWith(vbTab & "Dizala Babic d.o.o." & vbTab & "Ilica 7, Zagreb" & vbTab & "12345678901" & vbTab & "Ana" & vbTab & "Horvat" & vbTab & "ana@example.hr" & vbTab & "+385 1 234 567" & vbTab & "2" & vbTab & vbTab & "en-US" & vbTab, orderBody)
            Dim contactMail As String = System.IO.File.ReadAllText(files(1))
            Assert.Contains("To: ""Support Desk"" <info@support.example>", contactMail)
            Assert.Contains(Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("Ana Horvat||||ana@example.hr||||Licenca||||Koliko stoji puna verzija?")), contactMail)
        Finally
            server.Stop()
            If System.IO.Directory.Exists(folder) Then System.IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AgreementsOpenFromTheMenuWithoutTheAcceptButton()
        Dim main As podaciDizalo_Form = MainWindow()
        Dim acceptShown As Boolean = True
        Dim cancelShown As Boolean = False
        Dim agreementText As String = Nothing
        AnswerModalWindows(Sub() main.licencaToolStripMenuItem.PerformClick(),
                           Sub(window)
                               Dim agreements As Licenca = CType(window, Licenca)
                               acceptShown = agreements.OkButton.Visible
                               cancelShown = agreements.CancelButtonControl.Visible
                               agreementText = agreements.LicenseTextBox.Text
                               agreements.CancelButtonControl.PerformClick()
                           End Sub)

        Assert.False(acceptShown)
        Assert.True(cancelShown)
        ' The agreements' text was in a resource file that is lost; the box stays empty.
        Assert.Equal(String.Empty, agreementText)
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgramThoughWindowsAreOnlyHidden()
        ' The program's own application object, started as the program starts; the try goes on
        ' behind the trial check's exception.
        Dim program As WindowsFormsApplicationBase = CType(Activator.CreateInstance(GetType(podaciDizalo_Form).Assembly.GetType("Raldevan.My.MyApplication")), WindowsFormsApplicationBase)
        AddHandler program.UnhandledException, Sub(sender, e) e.ExitApplication = Not TypeOf e.Exception Is InvalidCastException
        Dim hidden As New List(Of Form)
        Dim stillRunning As Boolean = False
        Using steps As New Timer() With {.Interval = 200}, watchdog As New Timer() With {.Interval = 20000}
            AddHandler steps.Tick, Sub()
                                       Dim main As podaciDizalo_Form = Application.OpenForms.OfType(Of podaciDizalo_Form)().FirstOrDefault(Function(f) f.Visible)
                                       If main Is Nothing Then Return
                                       steps.Stop()
                                       main.BeginInvoke(Sub()
                                                            main.MainTabControl.SelectedTab = main.tpZavrsniIzracuni
                                                            main.izracunVodilice_Button.PerformClick()
                                                            Dim guideRails As izracunVodilice_Form = Application.OpenForms.OfType(Of izracunVodilice_Form)().First()
                                                            ' OK only hides the window.
                                                            guideRails.ConfirmButton.PerformClick()
                                                            hidden.Add(guideRails)
                                                            ' Under Mono a print leaves its status window hidden.
                                                            PreviewPages(main)
                                                            hidden.AddRange(Application.OpenForms.Cast(Of Form)().Where(Function(f) Not f.Visible AndAlso Not TypeOf f Is izracunVodilice_Form))
                                                            ' The preview is disposed with its owner alive (see AnswerModalWindows).
                                                            main.PrintPreviewControl.Dispose()
                                                            main.izlazToolStripMenuItem.PerformClick()
                                                        End Sub)
                                   End Sub
            AddHandler watchdog.Tick, Sub()
                                          stillRunning = True
                                          Application.ExitThread()
                                      End Sub
            steps.Start()
            watchdog.Start()
            ' Without the splash window, as a start with /nosplash.
            program.Run(New String() {"/nosplash"})
        End Using

        Assert.False(stillRunning)
        Assert.True(hidden.Count > 1, "a calculation window and the printing status window were left hidden")
    End Sub

End Class
