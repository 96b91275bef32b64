Public Class EnergyTests

    Private Const Tolerance As Integer = 6

    Private Shared Function Energy() As energetskaUcinkovitost_Form
        Return ProgramForms().energetskaUcinkovitost_Form
    End Function

    ''' <summary>
    ''' A lift of 630 kg at 1 m/s, on standby at 100 W, 1 mWh/(kg·m) in travel, 365 working days,
    ''' with the usage category free to choose and n_proc typed first, as a user starts.
    ''' </summary>
    Private Shared Function SetUpLift() As energetskaUcinkovitost_Form
        ModelData._isMetric = True
        ModelData.Q = 630
        ModelData.vb = 1
        Dim window As energetskaUcinkovitost_Form = Energy()
        TypeInto(window.Pstb_TextBox, "100")
        TypeInto(window.Eref_TextBox, "1")
        TypeInto(window.nwd_TextBox, "365")
        window.CheckBox7.Checked = True
        TypeInto(window.n_proc_TextBox, "1000")
        Return window
    End Function

    <Fact>
    Public Sub ChosenCategoryGivesItsTripsHoursEnergyAndClass()
        Dim window As energetskaUcinkovitost_Form = SetUpLift()
        window.Show()
        Try
            window.kategorijaUpotrebe_ComboBox.SelectedIndex = 2
            ' 1.5 h a day: 1.5 · 7200 · 365 / 28.8 trips a year
            Assert.Equal("136875", window.n_proc_TextBox.Text)
            Assert.Equal(1.5, Double.Parse(window.tw_TextBox.Text), Tolerance)
            Assert.Equal(2, window.kategorijaUpotrebe_ComboBox.SelectedIndex)
            Assert.Equal(22.5, Double.Parse(window.tstb_TextBox.Text), Tolerance)
            ' 100 W · 22.5 h; 1 mWh/(kg·m) · 630 kg · 1 m/s · 1.5 h · 3.6
            Assert.Equal(2250, Double.Parse(window.Es_TextBox.Text), Tolerance)
            Assert.Equal(3402, Double.Parse(window.Esw_TextBox.Text), Tolerance)
            Assert.Equal(5652, Double.Parse(window.Ed_TextBox.Text), Tolerance)
            Assert.Equal(2062.98, Double.Parse(window.Ey_TextBox.Text), Tolerance)
            ' class B's lift needs 100 · 22.5 + 0.84 · 3402 = 5107.68 Wh, class C's 8786.52 Wh
            Assert.Equal(2, ModelData.razredUcinkovitosti())
            Assert.NotNull(window.PictureBox1.Image)
        Finally
            window.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub RatedLoadAndSpeedTypedOnTheMainWindowChangeTheEnergy()
        Dim main As podaciDizalo_Form = ResetLift(0)
        Dim window As energetskaUcinkovitost_Form = SetUpLift()
        window.kategorijaUpotrebe_ComboBox.SelectedIndex = 2
        TypeInto(main.GetGuideCountCombo, "1000")
        TypeInto(main.v_TextBox, Number(1.6))
        Answering(Sub() ModelData.Recalculate())
        ' 1 mWh/(kg·m) · 1000 kg · 1.6 m/s · 1.5 h · 3.6
        Assert.Equal(8640, Double.Parse(window.Esw_TextBox.Text), Tolerance)
    End Sub

    <Fact>
    Public Sub TypedTripsGiveTheRunningHoursAndTheCategory()
        Dim window As energetskaUcinkovitost_Form = SetUpLift()
        window.n_proc_TextBox.Text = "45625"
        Assert.Equal(0.5, ModelData.tw, Tolerance)
        Assert.Equal(1, window.kategorijaUpotrebe_ComboBox.SelectedIndex)
    End Sub

    <Fact>
    Public Sub StandbyAboveTheLastLimitIsClassG()
        Dim window As energetskaUcinkovitost_Form = SetUpLift()
        window.Pstb_TextBox.Text = "2000"
        Assert.Equal(6, ModelData.razredUcinkovitosti())
    End Sub

    <Fact>
    Public Sub TripsBeyondAFullDayOfRunningAreRefused()
        Dim window As energetskaUcinkovitost_Form = SetUpLift()
        window.n_proc_TextBox.Text = "2190000"
        Assert.Equal(24, ModelData.tw, Tolerance)
        Assert.Equal(0, Double.Parse(window.tstb_TextBox.Text), Tolerance)

        ' The warning is a message box; the timer closes it.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.Modal Then f.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            window.n_proc_TextBox.Text = "2190001"
        Finally
            closer.Stop()
        End Try
        Assert.Equal(2190000, ModelData.n_proc)
        Assert.Equal("2190000", window.n_proc_TextBox.Text)
    End Sub

End Class
