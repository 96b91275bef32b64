Imports System.Reflection

''' <summary>
''' The main window as the program starts it, and the means to drive it as a user does. Every
''' test of the windows shares this one window, the other windows and ModelData, as the program
''' does; the test classes run in a random order, so each test sets up what it relies on, from
''' ResetLift on.
''' </summary>
Friend Module Windows

    Private _trialCheck As Exception

    ''' <summary>
    ''' The program's My.Forms and My.Application, reached late-bound: in this test assembly My is
    ''' the test assembly's own.
    ''' </summary>
    Friend Function ProgramForms() As Object
        Return GetType(ModelData.RailProfile).Assembly.GetType("Raldevan.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
    End Function

    Friend Function ProgramApplication() As Object
        Return GetType(ModelData.RailProfile).Assembly.GetType("Raldevan.My.MyProject").GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
    End Function

    ''' <summary>
    ''' The main window, shown as the program shows it. Its trial check on Shown fails closed under
    ''' the stand-in string lookup; that is the one exception let through, and it is kept. A window
    ''' that a test closed (Application.ExitThread closes them all) is shown anew; afresh closes it
    ''' and starts a new one in any case, so that its start is seen. A new window starts as in the
    ''' program: the model is live only from its OnLoad on.
    ''' </summary>
    Friend Function MainWindow(Optional ByVal afresh As Boolean = False) As podaciDizalo_Form
        Dim window As podaciDizalo_Form = ProgramForms().podaciDizalo_Form
        If afresh Then
            window.Close()
            window.Dispose()
            window = ProgramForms().podaciDizalo_Form
        End If
        If Not window.Visible Then
            If Not window.IsHandleCreated Then ModelData._isMetric = False
            Try
                window.Show()
            Catch ex As InvalidCastException When ex.StackTrace.Contains("CheckTrialPeriod")
                _trialCheck = ex
            End Try
        End If
        Return window
    End Function

    ''' <summary>
    ''' The state a test of the windows starts from, whatever ran before it: the main window shown,
    ''' every other window hidden, the model live (as the window's start leaves it), nothing
    ''' waiting in the queue, and the lift type (electric 0, hydraulic 1) with its drive (geared or
    ''' direct 0, gearless or indirect 1) chosen anew. The other type is chosen first, so that the
    ''' handlers of both choices lay out this window and the calculation windows even where the
    ''' same lift was chosen before.
    ''' </summary>
    Friend Function ResetLift(ByVal liftType As Integer, Optional ByVal drive As Integer = 0) As podaciDizalo_Form
        Dim window As podaciDizalo_Form = MainWindow()
        Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot window).ToList().ForEach(Sub(f) f.Hide())
        ModelData._isMetric = True
        ChooseLiftType(1 - liftType)
        ChooseLiftType(liftType)
        Answering(Sub() window.GetOptionCombo27.SelectedIndex = drive)
        Answering(Sub() ModelData.Recalculate())
        Return window
    End Function

    Friend ReadOnly Property TrialCheck As Exception
        Get
            Return _trialCheck
        End Get
    End Property

    Friend Function GuideRailWindow() As izracunVodilice_Form
        Return ProgramForms().izracunVodilice_Form
    End Function

    Friend Function Number(ByVal value As Double) As String
        Return value.ToString(Globalization.CultureInfo.CurrentCulture)
    End Function

    ''' <summary>
    ''' Types a text into a box one key at a time, as TextChanged sees it, and leaves the box.
    ''' </summary>
    Friend Sub TypeInto(ByVal box As Control, ByVal text As String, Optional ByVal leave As Boolean = True)
        box.Text = String.Empty
        For i As Integer = 1 To text.Length
            box.Text = text.Substring(0, i)
        Next
        If leave Then LeaveBox(box)
    End Sub

    ''' <summary>
    ''' The focus moves on from the box: its Leave handlers run.
    ''' </summary>
    Friend Sub LeaveBox(ByVal box As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The names of the calculations waiting for the program to go idle.
    ''' </summary>
    Friend Function Queued() As List(Of String)
        Dim pending = CType(GetType(ModelData).GetField("_pendingCalculations", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), IEnumerable)
        Return pending.Cast(Of [Delegate])().Select(Function(d) d.Method.Name).ToList()
    End Function

    ''' <summary>
    ''' Runs an action and answers every message box or dialog it opens; returns their texts (a
    ''' dialog window by its type name).
    ''' </summary>
    Friend Function Answering(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using clock As New Timer With {.Interval = 50}
            AddHandler clock.Tick, Sub()
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                           seen.Add(If(message Is Nothing, dialog.GetType().Name, CStr(message.GetValue(dialog))))
                                           dialog.Close()
                                       Next
                                   End Sub
            clock.Start()
            action()
        End Using
        Return seen
    End Function

    ''' <summary>
    ''' Chooses the lift type, electric (0) or hydraulic (1), and runs what it queued.
    ''' </summary>
    Friend Sub ChooseLiftType(ByVal index As Integer)
        Dim window As podaciDizalo_Form = MainWindow()
        Answering(Sub() window.GetOptionCombo28.SelectedIndex = index)
        Answering(Sub() ModelData.Recalculate())
    End Sub

End Module

Public Class MainWindowTests

    <Fact>
    Public Sub StartFillsTheWindowReadsItsFieldsAppliesTheDemoLimitsAndRunsTheTrialCheck()
        Dim window As podaciDizalo_Form = MainWindow(afresh:=True)

        Assert.Contains("CheckTrialPeriod", TrialCheck.StackTrace)
        Assert.True(window.Visible)
        Assert.NotEmpty(window.MainTabControl.TabPages)
        Assert.Equal(2, window.GetOptionCombo28.Items.Count)
        Assert.StartsWith(window.naslov_msg, window.Text)
        Assert.Single(window.NotesGroupBox.Controls.OfType(Of PrintableRichTextBox)())
        Assert.True(ModelData._isMetric)
        Assert.Equal("0", window.GetInputBox24.Text)
        Assert.False(window.DataButton1.Enabled)
        Assert.Equal(window.demoVerzijaNapomena_msg, window.DataTextBox8.Text)
        Answering(Sub() ModelData.Recalculate())
    End Sub

    <Fact>
    Public Sub TypingAValueValidatesItStoresItAndQueuesWhatDependsOnIt()
        Dim window As podaciDizalo_Form = ResetLift(0)

        TypeInto(window.GetTextBox21, Number(12.5), leave:=False)
        Assert.Equal(Number(12.5), window.GetTextBox21.Text)
        Assert.Equal(InputValidator.ValidBackColor, window.GetTextBox21.BackColor)
        Assert.Equal(12.5, ModelData.ip)
        Assert.Equal({"CalculateRopeLoad", "CalculateRopeSafety", "CalculateEfficiency"}, Queued())

        LeaveBox(window.GetTextBox21)
        Assert.Equal(12.5.ToString(StringLookup.GetString(-457088206)), window.GetTextBox21.Text)
        ModelData.Recalculate()
    End Sub

    <Fact>
    Public Sub AValueOutOfRangeIsMarkedInvalidAndNotStored()
        Dim window As podaciDizalo_Form = ResetLift(0)

        TypeInto(window.GetTextBox21, Number(5000), leave:=False)
        Assert.Equal(InputValidator.InvalidBackColor, window.GetTextBox21.BackColor)
        Assert.Equal(0.0, ModelData.ip)

        LeaveBox(window.GetTextBox21)
        Assert.Equal("0", window.GetTextBox21.Text)
        Assert.Equal(InputValidator.InvalidBackColor, window.GetTextBox21.BackColor)
        ModelData.Recalculate()
    End Sub

    <Fact>
    Public Sub TheLiftTypeShowsItsTabPagesHereAndOnTheGuideRailWindow()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim pages As TabControl.TabPageCollection = window.MainTabControl.TabPages
        Dim guideRailPages As TabControl.TabPageCollection = GuideRailWindow().GetMainTabs.TabPages

        ChooseLiftType(1)
        Assert.Contains(window.GetDataTabPage, pages.Cast(Of TabPage))
        Assert.DoesNotContain(window.SecondTabPage, pages.Cast(Of TabPage))
        Assert.DoesNotContain(window.DetailsTab, pages.Cast(Of TabPage))
        Assert.DoesNotContain(window.GetTabPage20, pages.Cast(Of TabPage))
        Assert.DoesNotContain(GuideRailWindow().GetSecondTabPage, guideRailPages.Cast(Of TabPage))

        ChooseLiftType(0)
        Assert.Equal({window.DataTabPage1, window.ThirdTabPage, window.GetTabPage43, window.MainTab, window.DetailsTab, window.MainTabPage, window.GetTabPage20, window.SecondTabPage, window.tpZavrsniIzracuni}, pages.Cast(Of TabPage))
        Assert.Equal(1, guideRailPages.IndexOf(GuideRailWindow().GetSecondTabPage))
    End Sub

    <Fact>
    Public Sub TheCylinderBaseEnablesItsOwnBoxesAndTheGrooveTypeItsAngle()
        Dim window As podaciDizalo_Form = ResetLift(1)
        window.GetRadioButton3.Checked = False
        Dim sketch As Image = window.PictureBox1.Image

        window.GetRadioButton3.Checked = True
        Assert.True(window.GetTextBox15.Enabled)
        Assert.False(window.GetTextBox11.Enabled)
        Assert.False(window.GetTextBox8.Enabled)
        Assert.NotSame(sketch, window.PictureBox1.Image)
        ' Back from another base, the hydraulic window shows the chosen group's boxes enabled again.
        window.GetRadioButton1.Checked = True
        window.GetRadioButton3.Checked = True
        Dim hydraulics As izracunHidraulicniPogon_Form = ProgramForms().izracunHidraulicniPogon_Form
        Assert.True(hydraulics.U1TextBox.Enabled)

        ChooseLiftType(0)
        ' From the semicircular groove to the V-groove, then to the undercut one.
        window.GetOptionButton01.Checked = True
        window.GetRadioButton18.Checked = True
        Assert.False(window.GetComboBox03.Enabled)
        Assert.Equal(0.0, ModelData.Beta)
        window.GetRadioButton19.Checked = True
        Assert.True(window.GetComboBox03.Enabled)
        Assert.Equal(75 * Math.PI / 180, ModelData.Beta, 12)
        Assert.Equal(35 * Math.PI / 180, ModelData.Gamma, 12)
        Assert.Contains("CalculateTraction", Queued())
        ModelData.Recalculate()
    End Sub

    <Fact>
    Public Sub TheDemoLimitsCapTheStopsAndTheSuspensionFactor()
        Dim window As podaciDizalo_Form = ResetLift(0)

        Assert.Equal({window.demoBrojPostajaOgranicen_msg & "7"}, Answering(Sub() TypeInto(window.GetInputBox55, "9", leave:=False)))
        Assert.Equal("7", window.GetInputBox55.Text)
        Assert.Equal(7UI, ModelData._stationCount)

        Assert.Equal({window.demoIzabraniFaktorOvjesaNijePodrzan_msg}, Answering(Sub() window.GetPistonLoadComboBox.SelectedIndex = 2))
        Assert.Equal(1, window.GetPistonLoadComboBox.SelectedIndex)
        Assert.Equal(1, window.GetComboBox18.SelectedIndex)
        Answering(Sub() ModelData.Recalculate())
    End Sub

    <Fact>
    Public Sub TheSuspensionModeOpensTheLoadPositionsItUses()
        Dim window As podaciDizalo_Form = ResetLift(0)
        window.GetRadioButton6.Checked = True
        window.GetRadioButton5.Checked = True
        Answering(Sub() ModelData.Recalculate())

        ' A centrally suspended car is loaded at the first position only.
        Assert.True(window.bezVi180.Checked)
        Assert.True(window.NinthTextBox.Enabled)
        Assert.True(window.dim180va.Enabled)
        Assert.False(window.bezVi360.Checked)
        Assert.False(window.SeventhTextBox.Enabled)
        Assert.False(window.dim360ra.Enabled)
    End Sub

    <Fact>
    Public Sub TheCalculationButtonsOpenTheirWindowsAndEnergyGivesTheDemoNotice()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim calculations As New List(Of Form) From {GuideRailWindow(), ProgramForms().izracunPogonUzadTrakcija_Form,
                                                    ProgramForms().opterecenjaGradevina_Form, ProgramForms().izracunHidraulicniPogon_Form}
        window.MainTabControl.SelectedTab = window.tpZavrsniIzracuni
        Try
            window.izracunVodilice_Button.PerformClick()
            window.SecondButton.PerformClick()
            window.izracunOpterecenjaGradevina_Button.PerformClick()
            Assert.Equal({True, True, True, False}, calculations.Select(Function(f) f.Visible))
            Assert.Equal({window.demoIzracunEnergetskeNijeDostupan_msg}, Answering(Sub() window.izracunEnergUcinkovitost_Button.PerformClick()))

            ChooseLiftType(1)
            window.MainTabControl.SelectedTab = window.tpZavrsniIzracuni
            Assert.False(window.SecondButton.Enabled)
            window.FirstButton.PerformClick()
            Assert.True(calculations(3).Visible)
        Finally
            calculations.ForEach(Sub(f) f.Hide())
            ChooseLiftType(0)
        End Try
    End Sub

    <Fact>
    Public Sub TheProjectMenuOpensTheWizardAndAnswersOpenAndSaveWithTheDemoNotice()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim files As ToolStripMenuItem() = {window.loadProjectToolStripMenuItem, window.saveToolStripMenuItem, window.spremiKaoToolStripMenuItem, window.loadToolStripMenuItem, window.saveToolStripMenuItem1}

        Assert.Equal({"frmOpenWizard"}, Answering(Sub() window.noviProjektToolStripMenuItem.PerformClick()))
        Assert.Equal(Enumerable.Repeat(window.demoSpremanjeCitanjeProjektaNijeDostupno_msg, 5), Answering(Sub() Array.ForEach(files, Sub(item) item.PerformClick())))
        Assert.Equal({"frmPostavkeCtp"}, Answering(Sub() window.postavkeToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub TheViewMenuOpensTheElevatorViewWithCtrlAltZAndTheCalculationWindows()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim view As Form = ProgramForms().ElevatorViewForm
        Dim windows As Form() = {ProgramForms().PlanForm, ProgramForms().CarMountingForm, ProgramForms().CylinderHeadForm, ProgramForms().MachineFrameForm}
        Dim items As ToolStripMenuItem() = {window.planToolStripMenuItem, window.carMountingToolStripMenuItem, window.cylinderHeadToolStripMenuItem, window.machineFrameToolStripMenuItem}
        Dim shortcut As MethodInfo = GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim pressCtrlAltZ As Action = Sub() shortcut.Invoke(window.GetTextBox21, {Message.Create(window.GetTextBox21.Handle, &H100, New IntPtr(Keys.Z), IntPtr.Zero), Keys.Control Or Keys.Alt Or Keys.Z})
        Try
            pressCtrlAltZ()
            Assert.True(view.Visible)
            pressCtrlAltZ()
            Assert.False(view.Visible)

            For i As Integer = 0 To items.Length - 1
                Assert.Equal({window.demoPojedinacniIzracuniNisuPodrzani_msg}, Answering(AddressOf items(i).PerformClick))
                Assert.True(windows(i).Visible)
            Next
        Finally
            Array.ForEach(windows, Sub(f) f.Hide())
        End Try
    End Sub

    <Fact>
    Public Sub TheCataloguesFillTheRailAndRopeBoxes()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim railKind0 As ModelData.RailProfile() = ProgramApplication().vodiliceVrsta0
        Dim railKind1 As ModelData.RailProfile() = ProgramApplication().vodiliceVrsta1
        window.SelectorTwo.SelectedIndex = 0
        ' The profile the window remembers from the catalogue, for when it is chosen again: the first.
        window.OptionTwo.Checked = False
        window.SelectorOne.SelectedIndex = 0
        window.OptionTwo.Checked = True
        Try
            window.OptionTwo.Checked = False
            Assert.Equal(railKind0.Select(Function(r) r._recordName), window.SelectorOne.Items.Cast(Of String))
            Assert.Equal(0, window.SelectorOne.SelectedIndex)
            Assert.Equal(Number(railKind0(0).Value01), window.EditBox15.Text)
            Assert.False(window.EditBox15.Enabled)

            window.SelectorOne.SelectedIndex = 3
            window.SelectorTwo.SelectedIndex = 1
            Assert.Equal(railKind1(3)._recordName, window.SelectorOne.Text)
            Assert.Equal(Math.Min(railKind1(3).Value26, railKind1(3).Value29), ModelData.IminCr)
            Assert.Equal(20 * ModelData.IminCr, ModelData._lCrMin)
            Assert.Equal(250 * ModelData.IminCr, ModelData._lCrMax)
        Finally
            window.OptionTwo.Checked = True
            ModelData.Recalculate()
        End Try

        ModelData.UcitajTipoveUzadi()
        Dim rope As ModelData.RopeType = ProgramApplication().tipoviUzadi(1)
        ModelData.ZatvoriTipoveUzadi()
        window.GetComboBox51.SelectedIndex = 1
        Assert.Equal(rope._name, window.GetComboBox51.Text)
        Assert.Equal(rope._diameter.ToString(), window.GetTextBox55.Text)
        Assert.Equal(rope._diameter, ModelData.dr)
        ModelData.Recalculate()
    End Sub

    <Fact>
    Public Sub MoreRamStagesOpenAndSeedTheStageBoxesAndLeaveThePulleyBoxes()
        Dim window As podaciDizalo_Form = ResetLift(1)
        window.DataRadioButton3.Checked = True
        TypeInto(window.InputBox06, Number(2.5))
        Array.ForEach({window.InputBox062, window.InputBox092, window.InputBox17, window.tbDin3, window.InputBox082, window.tbl3, window.InputBox142}, Sub(box) box.Text = String.Empty)

        window.DataRadioButton2.Checked = True
        Assert.True(window.InputBox062.Enabled)
        Assert.True(window.InputBox092.Enabled)
        Assert.False(window.tbDin3.Enabled)
        Assert.Equal({0.01, 0.01, 0.01}, {ModelData.ks(1), ModelData.kt(1), ModelData.kv(1)})

        window.DataRadioButton1.Checked = True
        Assert.True(window.tbDin3.Enabled)
        Assert.True(window.InputBox082.Enabled)
        Assert.True(window.InputBox142.Enabled)
        Assert.Equal({0.01, 0.01, 0.01, 0.01}, {ModelData.ks(2), ModelData.kt(2), ModelData.kv(2), ModelData.kw(2)})
        Assert.Equal(Number(2.5), window.InputBox06.Text)
        Assert.Equal(2.5, ModelData.eu)
        Answering(Sub() ModelData.Recalculate())
    End Sub

    <Fact>
    Public Sub TheRatedSpeedNarrowsTheSafetyGearLists()
        Dim window As podaciDizalo_Form = ResetLift(0)
        ' At 1 m/s the car may still have instantaneous gear with buffered effect.
        TypeInto(window.v_TextBox, Number(1))
        Assert.Equal({window.sTrenutnimDjelovanjemIPrigusenjem_msg, window.sPostupnimDjelovanjem_msg}, window.SecondComboBox.Items.Cast(Of Object)())
        Assert.Equal(4, window.GetComboBox41.Items.Count)
        Answering(Sub() ModelData.Recalculate())
    End Sub

    <Fact>
    Public Sub TheDriveAndTheRamGuideKeepTheTypedRamHeadMass()
        Dim window As podaciDizalo_Form = ResetLift(1)
        window.DataRadioButton3.Checked = True
        window.OptionCheck01.Checked = True
        TypeInto(window.PotrA_ctrl, "40")
        TypeInto(window.InputBox04, "3")

        Answering(Sub() window.GetOptionCombo27.SelectedIndex = 1)
        ' Indirect drive opens the safety factor and pipe diameter boxes that direct drive shut.
        Dim hydraulics As izracunHidraulicniPogon_Form = ProgramForms().izracunHidraulicniPogon_Form
        Assert.True(hydraulics.SfHTextBox.Enabled And hydraulics.DPhDrTextBox.Enabled)
        Answering(Sub() window.GetOptionCombo27.SelectedIndex = 0)
        window.OptionCheck01.Checked = False
        window.OptionCheck01.Checked = True
        Answering(Sub() ModelData.Recalculate())
        Assert.Equal("40", window.PotrA_ctrl.Text)
        Assert.Equal(40.0, ModelData.jg)

        ModelData.P = 800 : ModelData.Q = 630 : ModelData.hv = 0 : ModelData.RopingRatio = 1 : ModelData.Ntp = 1
        ModelData.iy = 300 : ModelData.jf = 100 : ModelData.ks = {100, 0, 0} : ModelData.kw = {120, 0, 0}
        ModelData.RunCalculation(AddressOf ModelData.CalculateBuffers)
        ModelData.RunCalculation(AddressOf ModelData.CalculateHydraulics)
        ' 9.81 · (1430 + 40 + 300 + 0.9 · 100), and 9.81 · (1430 + 120 + 40) / (π · 100² / 4)
        Dim loads As opterecenjaGradevina_Form = ProgramForms().opterecenjaGradevina_Form
        Assert.Equal(18246.6, Double.Parse(loads.FcyrTextBox.Text), 6)
        Assert.Equal(1.986, Double.Parse(hydraulics.P100TextBox.Text), 3)
    End Sub

    <Fact>
    Public Sub TurningOffThePulleysAndTheCompensationEmptiesTheBoxesThatHoldTheirValues()
        Dim window As podaciDizalo_Form = ResetLift(0)
        window.ChoiceBox01.Checked = True
        window.ChoiceBox02.Checked = True
        window.OptionCheckBox02.Checked = True
        window.GetCheckBox1.Checked = True
        Dim boxes As TextBox() = {window.InputBox04, window.InputBox05, window.InputBox06, window.InputBox07,
                                  window.GetTextBox102, window.GetTextBox112, window.InputBox01, window.InputBox022,
                                  window.GetInputBox52, window.GetInputBox54, window.GetInputBox48}
        Array.ForEach(boxes, Sub(box) TypeInto(box, "2"))

        window.ChoiceBox01.Checked = False
        window.ChoiceBox02.Checked = False
        window.OptionCheckBox02.Checked = False
        Assert.All(boxes, Sub(box) Assert.Equal(String.Empty, box.Text))
        Assert.Equal({0.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0}, {ModelData.es, ModelData.et, ModelData.eu, ModelData.ev, ModelData.Count04,
                                                         ModelData.ex, ModelData.ey, ModelData.ez, ModelData.fj, ModelData.fk, ModelData.fl})
        Answering(Sub() ModelData.Recalculate())
    End Sub

End Class
