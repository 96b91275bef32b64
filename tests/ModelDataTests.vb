Public Class ModelDataTests

    Private Shared ReadOnly _ran As New List(Of String)

    Private Shared Sub First()
        _ran.Add("First")
    End Sub

    Private Shared Sub Second()
        _ran.Add("Second")
    End Sub

    Private Shared Sub QueuesThird()
        _ran.Add("QueuesThird")
        ModelData.Recalculate(AddressOf Third)
    End Sub

    Private Shared Sub Third()
        _ran.Add("Third")
    End Sub

    <Fact>
    Public Sub QueuedCalculationsRunInOrderWhenSettled()
        ModelData.Recalculate()
        _ran.Clear()
        ModelData.Recalculate(AddressOf QueuesThird)
        ModelData.Recalculate(AddressOf Second)
        ModelData.oznaciDoKraja(AddressOf First)
        Assert.Empty(_ran)
        ModelData.Recalculate()
        Assert.Equal({"QueuesThird", "Second", "First", "Third"}, _ran.ToArray())
    End Sub

    <Fact>
    Public Sub PendingCalculationIsNotQueuedTwice()
        ModelData.Recalculate()
        _ran.Clear()
        ModelData.Recalculate(AddressOf First)
        ModelData.Recalculate(AddressOf Second)
        ModelData.oznaciDoKraja(AddressOf First)
        ModelData.Recalculate(AddressOf First)
        ModelData.Recalculate()
        Assert.Equal({"First", "Second"}, _ran.ToArray())
    End Sub

    <Fact>
    Public Sub RunCalculationAndRunCallbackRunAtOnce()
        ModelData.Recalculate()
        _ran.Clear()
        ModelData.Recalculate(AddressOf Second)
        ModelData.RunCalculation(AddressOf First)
        ModelData.RunCallback(AddressOf Third)
        Assert.Equal({"First", "Third"}, _ran.ToArray())
        ModelData.Recalculate()
        Assert.Equal({"First", "Third", "Second"}, _ran.ToArray())
    End Sub

    <Fact>
    Public Sub QueuedCalculationsRunWhenTheProgramGoesIdle()
        ModelData.Recalculate()
        _ran.Clear()
        Using stopTimer As New Timer With {.Interval = 200}
            AddHandler stopTimer.Tick, Sub()
                                           stopTimer.Stop()
                                           Application.ExitThread()
                                       End Sub
            ModelData.Recalculate(AddressOf First)
            ModelData.Recalculate(AddressOf First)
            stopTimer.Start()
            Application.Run()
        End Using
        Assert.Equal({"First"}, _ran.ToArray())
    End Sub

    <Fact>
    Public Sub VpTurnsDegreesIntoRadians()
        Assert.Equal(Math.PI, ModelData.vp(180), 12)
    End Sub

    <Fact>
    Public Sub RailCataloguesHoldElevenProfilesEach()
        Assert.Equal(11, ProgramApplication().vodiliceVrsta0.Length)
        Assert.Equal(11, ProgramApplication().vodiliceVrsta1.Length)
        Dim t89 As ModelData.RailProfile = ProgramApplication().vodiliceVrsta0(3)
        Assert.Equal("T89/B", t89._recordName)
        Assert.Equal(89.0, t89.Value01)
        Assert.Equal(1570.0, t89.Value21)
        Assert.Equal(370.0, t89.Value30)
    End Sub

    <Fact>
    Public Sub UpdateIminTakesTheSmallestRadiusOfGyration()
        ModelData.RailCr = ProgramApplication().vodiliceVrsta0(3)
        ModelData.RailCwr = ProgramApplication().vodiliceVrsta1(0)
        ModelData.UpdateImin()
        Assert.Equal(18.3, ModelData.IminCr)
        Assert.Equal(9.4, ModelData.IminCwr)
    End Sub

    <Fact>
    Public Sub RopeTypesLoadFromTheCatalogueFile()
        ModelData.UcitajTipoveUzadi()
        Try
            Dim uze As ModelData.RopeType = ProgramApplication().tipoviUzadi(0)
            Assert.Equal("8x19S-FC 1570/1770 8 mm", uze._name)
            Assert.Equal(8.0, uze._diameter)
            Assert.Equal(0.218, uze._massPerMetre)
            Assert.Equal(28100.0, uze._breakingLoad)
        Finally
            ModelData.ZatvoriTipoveUzadi()
        End Try
    End Sub

End Class
