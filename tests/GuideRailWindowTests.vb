Public Class GuideRailWindowTests

    <Fact>
    Public Sub AnInputOfTheMainWindowShowsOnTheGuideRailWindow()
        Dim window As podaciDizalo_Form = ResetLift(0)

        TypeInto(window.FieldThree, "1200")
        Assert.Equal("1200", GuideRailWindow().GetDepthBox.Text)
        Assert.Equal(1200UI, ModelData._lCrt)
        Assert.Equal({"CalculateCar"}, Queued())
        ModelData.Recalculate()
    End Sub

    <Fact>
    Public Sub TheLeftAndRightWorkingRangesAreNamedSoInEachLanguage()
        Dim window As izracunVodilice_Form = GuideRailWindow()
        For Each language As String In {"", "RomanianCyrillic"}
            SettingsStore.language = language
            window.initLanguage()
            Assert.Contains(If(language = "", "Lijevi", "леве"), window.nazivniLijevi_msg)
            Assert.Contains(If(language = "", "Desni", "десне"), window.nazivniDesni_msg)
        Next
        SettingsStore.language = String.Empty
        window.initLanguage()
    End Sub

    <Fact>
    Public Sub AnInputOfTheGuideRailWindowShowsOnTheMainWindowAndIsValidatedThere()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim guideRails As izracunVodilice_Form = GuideRailWindow()

        TypeInto(guideRails.GetLoadBox, "4")
        Assert.Equal("4", window.FieldEight.Text)
        Assert.Equal(4UI, ModelData._nCwr)
        Assert.Equal(InputValidator.ValidBackColor, guideRails.GetLoadBox.BackColor)
        Assert.Contains("CalculateCounterweight", Queued())

        TypeInto(guideRails.GetLoadBox, "11")
        Assert.Equal("0", guideRails.GetLoadBox.Text)
        Assert.Equal("0", window.FieldEight.Text)
        Assert.Equal(0UI, ModelData._nCwr)
        Assert.Equal(InputValidator.InvalidBackColor, guideRails.GetLoadBox.BackColor)
        ModelData.Recalculate()
    End Sub

    <Fact>
    Public Sub TheRailChoicesFollowEachOtherBothWays()
        Dim window As podaciDizalo_Form = ResetLift(0)
        Dim guideRails As izracunVodilice_Form = GuideRailWindow()
        Try
            window.OptionFour.Checked = False
            ' From the first rail kind to the second, chosen on the guide-rail window.
            guideRails.GetSectionCombo.SelectedIndex = 0
            guideRails.GetSectionCombo.SelectedIndex = 1
            Assert.Equal(1, window.SelectorThree.SelectedIndex)
            Assert.Equal(window.SelectorFour.Items.Cast(Of String), guideRails.GetMaterialCombo.Items.Cast(Of String))

            window.SelectorFour.SelectedIndex = 4
            Assert.Equal(4, guideRails.GetMaterialCombo.SelectedIndex)
            guideRails.GetMaterialCombo.SelectedIndex = 2
            Assert.Equal(2, window.SelectorFour.SelectedIndex)
        Finally
            window.OptionFour.Checked = True
            ModelData.Recalculate()
        End Try
    End Sub

    <Fact>
    Public Sub OkHidesTheWindowAndKeepsItsInputs()
        Dim window As podaciDizalo_Form = ResetLift(1)
        Dim guideRails As izracunVodilice_Form = GuideRailWindow()
        window.MainTabControl.SelectedTab = window.tpZavrsniIzracuni
        window.izracunVodilice_Button.PerformClick()
        TypeInto(guideRails.GetDepthBox, "900")

        guideRails.ConfirmButton.PerformClick()
        Assert.False(guideRails.Visible)
        window.izracunVodilice_Button.PerformClick()
        Assert.True(guideRails.Visible)
        Assert.Equal("900", guideRails.GetDepthBox.Text)
        Assert.DoesNotContain(guideRails.GetSecondTabPage, guideRails.GetMainTabs.TabPages.Cast(Of TabPage))
        guideRails.Hide()
        ChooseLiftType(0)
    End Sub

End Class
