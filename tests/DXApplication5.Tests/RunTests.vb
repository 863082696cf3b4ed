Imports DXApplication5
Imports DevExpress.XtraEditors

''' <summary>
''' A run started with the setup page's Start button, its run control, and the rules the
''' run rests on (link budget, spectral overlap, antenna masks, orbit propagation, the station land
''' test). The setup is built on the pages: a GSO victim transmitter over the default earth station
''' at 0°E, and four interferers: the default satellite, two GSO satellites at 0°E and a fixed-service
''' population; 0.001 day at 10 s, so 9 steps.
''' </summary>
<ClosesItsWindows>
Public Class RunTests

    ''' <summary>Sets the victim and the interferers on their pages, then the time frame and run mode.</summary>
    Private Shared Sub BuildSetup(main As MainFormBehindLicence, mode As String)
        Dim vic = main.VictimFormObject
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
        vic.VTPlayerChanged(vic.VTPlayerMenu, New TileItemEventArgs(vic.VTMenuObject.GSO))
        Dim itf = main.InterfererFormObject
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "InterferersButton").PerformClick()
        For Each id In {"GSO 1", "GSO 2"}
            MainFormBehindLicence.Ctl(Of SimpleButton)(itf, "AddButton").PerformClick()
            itf.ITPlayerChanged(itf.ITPlayerMenu, New TileItemEventArgs(itf.ITMenuObject.GSO))
            itf.IRPlayerChanged(itf.IRPlayerMenu, New TileItemEventArgs(itf.IRMenuObject.ES))
            itf.ITMainFormObject.DynGSO.ID.Text = id
        Next
        MainFormBehindLicence.Ctl(Of SimpleButton)(itf, "AddButton").PerformClick()
        itf.ITPlayerChanged(itf.ITPlayerMenu, New TileItemEventArgs(itf.ITMenuObject.FS))
        itf.ITMainFormObject.DynFS.NumberStations.Text = "3"
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "SetupButton").PerformClick()
        main.HomeFormObject.SimDuration.Text = "0.001"
        main.HomeFormObject.TimeStep.Text = "10"
        MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, mode & "btn").PerformClick()
    End Sub

    ''' <summary>Overwrites the setup file when asked, and confirms every message.</summary>
    Private Shared Function Confirm() As DialogAnswerer
        Return New DialogAnswerer(Sub(dlg)
                                      If TypeOf dlg Is SetupMgMMessageBox Then
                                          CType(dlg, SetupMgMMessageBox).Button1.PerformClick()
                                      Else
                                          DialogAnswerer.Press(dlg, "OK", "YES")
                                      End If
                                  End Sub)
    End Function

    Private Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    <Fact>
    Public Sub StartRunsEveryInterfererToTheEndAndShowsTheSummary()
        Using main = MainFormBehindLicence.Start(), answers = Confirm()
            BuildSetup(main, "FAST")
            main.HomeFormObject.StartButton.PerformClick()

            Dim sim = main.SimulationObj
            Assert.True(sim.SimulationCompleteFlag)
            Assert.Equal(9, sim.NumberOfStep)
            Assert.Equal(9, sim.iStep)
            Dim system = sim.SystemObj
            Assert.Equal(4, system.NumberofInterferer)
            Assert.True(system.VTVRLink.LinkTransmission)
            ' Both GSO interferers sit on the victim's path and count at every step; the population's
            ' three stations each have their own link.
            Assert.True(system.ITVRLink(1).InterferenceEventFlag)
            Assert.Equal(system.ITVRLink(1).Io, system.ITVRLink(2).Io, 6)
            Assert.Equal(3, system.ITVRLink(3).MultipleLink.Count)
            ' Two equal interferers add up to 3 dB more than one.
            Assert.Equal(system.ITVRLink(1).Io + 10 * Math.Log10(2), system.AggregatedMetrics.Io, 3)
            ' The statistics count an interference event at every step, for the aggregate and for
            ' each GSO interferer, and none for the satellite below the earth station's horizon.
            Dim statistics = sim.SimulationResults
            Assert.Equal(9, statistics.AggregatedStatisticsObj.NumberOfInterferenceEvents)
            Assert.Equal({0, 9, 9}, statistics.SingleLinkStatisticsList.Take(3).Select(Function(s) s.NumberOfInterferenceEvents))
            Assert.True(File.Exists(Path.Combine(sim.OutputFolderPath, sim.SetupName & ".SIM")))

            Dim summary = OpenForm(Of SummaryDisplay)()
            Assert.NotNull(summary)
            Assert.Null(sim.ResultsObj)
            MainFormBehindLicence.Ctl(Of SimpleButton)(summary, "ENDbutton").PerformClick()
            Assert.True(main.Visible)
            Assert.Null(OpenForm(Of SummaryDisplay)())
        End Using
    End Sub

    <Fact>
    Public Sub TheRunControlStepsProceedsToAnEventAndRunsFastToTheEnd()
        Using main = MainFormBehindLicence.Start(), answers = Confirm()
            BuildSetup(main, "SINGLE")
            main.HomeFormObject.StartButton.PerformClick()

            Dim sim = main.SimulationObj
            Dim control = sim.ResultsObj.InteractionObj
            Assert.False(sim.MsgPopUp.Visible)
            Assert.True(sim.ResultsObj.Visible)
            Assert.Equal(1, sim.iStep)

            control.NextStep.PerformClick()
            Assert.Equal(2, sim.iStep)
            ' Proceeding to an interference event runs fast until one occurs (the next step here),
            ' then goes back to single steps and disarms the event.
            control.InterferenceEvent.PerformClick()
            Assert.Equal(3, sim.iStep)
            Assert.True(sim.SingleStep)
            Assert.False(sim.InterferenceEvent)
            Assert.Equal(Color.White, control.InterferenceEvent.Appearance.BackColor)

            control.FastBtn.PerformClick()
            Assert.Equal(9, sim.iStep)
            Assert.True(sim.SimulationCompleteFlag)
            Dim summary = OpenForm(Of SummaryDisplay)()
            Assert.NotNull(summary)
            MainFormBehindLicence.Ctl(Of SimpleButton)(summary, "ENDbutton").PerformClick()
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheRunAndShowsTheSetupPageAgain()
        Using main = MainFormBehindLicence.Start(), answers = Confirm()
            BuildSetup(main, "SINGLE")
            main.HomeFormObject.StartButton.PerformClick()
            Dim sim = main.SimulationObj
            Assert.False(main.Visible)

            sim.ResultsObj.InteractionObj.Break.PerformClick()
            Assert.True(main.Visible)
            Assert.Null(sim.ResultsObj)
            Assert.Null(sim.SystemObj)
            Assert.Null(OpenForm(Of ResultsDisplay)())
            Assert.Null(OpenForm(Of SummaryDisplay)())
        End Using
    End Sub

#Region "Rules"

    ''' <summary>The setup as the pages leave it when Start is pressed (its datasets), built once.</summary>
    Private Shared ReadOnly Setup As New Lazy(Of DataSet)(
        Function()
            Using main = MainFormBehindLicence.Start()
                BuildSetup(main, "SINGLE")
                UItoDSModule.UpdateDS_GeneralInfo(main.DSclean, main.HomeFormObject, main.InterfererFormObject.NumberOfInterferer)
                Return main.DSclean.Copy()
            End Using
        End Function)

    ''' <summary>The setup with only interferer index kept, as the run's own system builds it.</summary>
    Private Shared Function SetupWith(interferer As Integer, change As Action(Of DataRow, DataRow)) As DataSet
        Dim ds = Setup.Value.Copy()
        Dim rows = ds.Tables("ITIRLink").Rows
        For i = rows.Count - 1 To 0 Step -1
            If i <> interferer Then rows.RemoveAt(i)
        Next
        ds.Tables("GeneralInfo").Rows(0)("NumberOfInterferers") = "1"
        change(ds.Tables("VTVRLink").Rows(0), rows(0))
        Return ds
    End Function

    ''' <summary>Builds the players, links and system as InitSimulation does, and computes the first step.</summary>
    Private Shared Function FirstStep(ds As DataSet) As SystemCls
        Dim sim As New SimulationCls With {.SimulationStep = 10, .InitialSimulationTime = New Date(2026, 1, 1)}
        MainFormBehindLicence.CallPrivate(sim, "InitPlayersLinksSystem", ds)
        sim.MsgPopUp.Dispose()
        sim.SystemObj.SetParameters(ds)
        sim.SystemObj.ComputeOneStep(1, 0)
        Return sim.SystemObj
    End Function

    <Fact>
    Public Sub TheLinkBudgetTakesTheFreeSpaceLossAndTheLossesFromTheGains()
        ' GSO at 0°E over an earth station at 0°N 0°E: 35786 km; at 8 GHz the free-space loss is
        ' 20·log10(4π·8e9·35786e3/299792458) = 201.5838 dB. 10 dBW + 2 × 38.01 dBi on boresight, less
        ' 2 dB environment and 1 dB feeder loss on the victim transmitter.
        Dim system = FirstStep(SetupWith(1, Sub(victim, interferer)
                                                victim("TXEnvAttenuation") = "2"
                                                victim("TXFeederLoss") = "1"
                                            End Sub))
        Dim victimLink = system.VTVRLink
        Assert.Equal(35786.0, victimLink.RangeTXRX, 6)
        Assert.Equal(201.5838, victimLink.SpaceLoss, 4)
        Assert.Equal(-118.5638, victimLink.ReceivedPower, 4)
        ' The co-located GSO interferer arrives at -115.5638 dBW; 90.38 % of it falls in the
        ' ±10 kHz data loop (sinc² main lobe 0.9028 plus the -30 dB carrier leakage), spread over
        ' 10·log10(2 × 10 kHz) = 43 dB: Io = -115.5638 - 0.4392 - 43 + 30 = -129.0030 dBm/Hz,
        ' N/I = 10·log10(k·120 K) + 30 - Io = -48.8052 dB, D/I = -118.5638 + 116.0030 = -2.5608 dB.
        Dim interference = system.ITVRLink(0)
        Assert.True(interference.InterferenceEventFlag)
        Assert.Equal(-115.5638, interference.ReceivedPower, 4)
        Assert.Equal(-129.003, interference.Io, 3)
        Assert.Equal(-48.805, interference.NoverI, 3)
        Assert.Equal(-2.561, interference.DoverI, 3)
    End Sub

    ''' <summary>
    ''' The part of the interferer's power in the victim's ±10 kHz data loop: the sinc² main lobe
    ''' (0.9028) plus the -30 dB leakage tone; a narrow spectrum wholly inside (1 + 0.001); a narrow
    ''' one centred on the loop's edge (half, less the tail beyond 200 lobes, 1/(π²·200) = 0.0005; the
    ''' tone on the edge not counted).
    ''' </summary>
    <Theory>
    <InlineData("8", "10000", 0.903823, 0.000005)>
    <InlineData("8", "100", 1.001, 0.000005)>
    <InlineData("8.00001", "100", 0.4995, 0.0003)>
    Public Sub TheSpectralOverlapIsThePartOfTheSpectrumInsideTheVictimLoop(frequency As String, symbolRate As String, fraction As Double, tolerance As Double)
        Dim system = FirstStep(SetupWith(1, Sub(victim, interferer)
                                                interferer("Frequency") = frequency
                                                interferer("SymbolRate") = symbolRate
                                            End Sub))
        Assert.InRange(system.ITVRLink(0).DataLoopIntFraction, fraction - tolerance, fraction + tolerance)
    End Sub

    <Fact>
    Public Sub Rec363IsLeftOffForACarrierOnlyVictim()
        For Each scheme In {"BPSK", "Carrier Only"}
            Dim ds = SetupWith(1, Sub(victim, interferer) victim("ModulationScheme") = scheme)
            ds.Tables("GeneralInfo").Rows(0)("REC363") = "True"
            Assert.Equal(scheme = "BPSK", FirstStep(ds).Mode363)
        Next
    End Sub

    ''' <summary>
    ''' A 1 m dish at 8 GHz (D/λ = 26.685) with 38.01 dBi: in the main lobe
    ''' (G - 2.5e-3·(D/λ·φ)²), on the first side-lobe plateau and on the side-lobe envelopes. SA.1811p:
    ''' the row's unset surface accuracy is raised to λ/60, so G0 = 38.01 - 4.343·(4π/60)² = 37.8195, and
    ''' the main lobe is G0 - 3·(φ/φ1)² with φ1 = 34.5/(D/λ).
    ''' </summary>
    <Theory>
    <InlineData("Parabolic-APP 8 / Annex 3", 1.0, 36.2298)>
    <InlineData("Parabolic-APP 8 / Annex 3", 3.0, 23.394)>
    <InlineData("Parabolic-APP 8 / Annex 3", 10.0, 12.7373)>
    <InlineData("Parabolic-APP 8 / Annex 3", 60.0, -4.2627)>
    <InlineData("Parabolic-S.465", 10.0, 7.0)>
    <InlineData("Parabolic-S.465", 60.0, -10.0)>
    <InlineData("Parabolic-32-25log(phi)", 2.0, 30.889)>
    <InlineData("Parabolic-32-25log(phi)", 3.5, 17.6567)>
    <InlineData("Parabolic-32-25log(phi)", 20.0, -0.5257)>
    <InlineData("Parabolic-32-25log(phi)", 100.0, -10.0)>
    <InlineData("Parabolic-SA.1811p", 1.0, 36.0247)>
    Public Sub TheAntennaGainFollowsItsPatternMask(pattern As String, angle As Double, gain As Double)
        Dim row = Setup.Value.Copy().Tables("ITIRLink").Rows(0)
        row("TXAntennaPattern") = pattern
        Dim antenna As New AntennaCls(row, "TX")
        antenna.SetFrequency(8)
        Assert.Equal(gain, antenna.getGain(angle * Math.PI / 180), 3)
    End Sub

    <Fact>
    Public Sub ACircularPolarOrbitIsOverTheNorthPoleAQuarterPeriodAfterTheNode()
        ' a = 7000 km, e = 0, i = 90°, at the node at its epoch: T = 2π·√(7000³/398600.4418) =
        ' 5828.5 s. J2 moves the argument of latitude by only about 0.1° in T/4.
        Dim ds = SetupWith(0, Sub(victim, interferer)
                              End Sub)
        Dim row = ds.Tables("ITIRLink").Rows(0)
        Dim epoch = getDateTime(row.STRParameterToEpochDate("TXEpochDate"), row.STRParameterToEpochTime("TXEpochTime"))
        Dim satellite As New TransmitterCls
        satellite.initInterfererTransmitterObject(ds, 0, epoch, 10)
        Assert.Equal(5828.5, satellite.DynamicsObj.RevolutionTimeSeconds, 1)

        satellite.DynamicsObj.TransmitterUpdatePosition(1, 0, satellite)
        Assert.Equal(7000.0, GetNorm(satellite.Position), 6)
        Assert.Equal(0.0, satellite.Latitude, 1)
        satellite.DynamicsObj.TransmitterUpdatePosition(2, 5828.5 / 4, satellite)
        Assert.Equal(7000.0, GetNorm(satellite.Position), 6)
        Assert.Equal(7000.0, satellite.Position(2), 1)
        Assert.InRange(satellite.Latitude, 89.8, 90.0)
    End Sub

    ''' <summary>
    ''' On the 45th parallel the Bay of Biscay meets France at about 1.2°W: stations drawn over 6°W-0°
    ''' fall east of it on land, and west of it at sea.
    ''' </summary>
    <Theory>
    <InlineData(True, -1.5, 0.0)>
    <InlineData(False, -6.0, -1.0)>
    Public Sub StationsAreDrawnOnLandOrAtSeaAsTheirPopulationAsks(onLand As Boolean, west As Double, east As Double)
        Dim ds = SetupWith(3, Sub(victim, fs)
                                  fs("LongitudeLeft") = "-6"
                                  fs("LongitudeRight") = "0"
                                  fs("LatitudeLower") = "45"
                                  fs("LatitudeUpper") = "45.0001"
                                  fs("NumberOfStations") = "20"
                                  fs("TerrestrialStations") = onLand.ToString()
                                  fs("MaritimeStations") = (Not onLand).ToString()
                              End Sub)
        Dim population As New TransmitterCls
        population.initInterfererTransmitterObject(ds, 0, New Date(2026, 1, 1), 10)
        Assert.Equal(20, population.MultipleStations.Count)
        Assert.All(population.MultipleStations, Sub(station) Assert.InRange(station.Longitude, west, east))
    End Sub

#End Region

End Class
