Imports System.Xml.Linq
Imports DXApplication5
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts

''' <summary>
''' The end of a run (its output folder and the summary window), the summary pages and the
''' import of .CDF files on the main window's statistics page.
''' </summary>
<ClosesItsWindows>
Public Class ResultsTests
    Implements IDisposable

    ''' <summary>The test's setup and output folder, removed after the test.</summary>
    Private ReadOnly folder As String = NewFolder()

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    Friend Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "ResultsTests_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Sets up three satellite interferers next to the default victim link and 0.3 days of 300 s
    ''' steps, and starts the run from the setup page in FAST mode; the changed setup is
    ''' saved as Run.xml in the folder when the program asks. The run ends at the summary window.
    ''' </summary>
    Private Shared Sub RunFromSetupPage(main As MainFormBehindLicence, folder As String, setOptions As Action)
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "InterferersButton").PerformClick()
        Dim itf = main.InterfererFormObject
        itf.ITMainFormObject.DynSat.ID.Text = "IT1"
        For i = 2 To 3
            MainFormBehindLicence.Ctl(Of SimpleButton)(itf, "AddButton").PerformClick()
            itf.ITPlayerChanged(Nothing, New TileItemEventArgs(itf.ITMenuObject.SAT))
            itf.IRPlayerChanged(Nothing, New TileItemEventArgs(itf.IRMenuObject.ES))
            itf.ITMainFormObject.DynSat.ID.Text = "IT" & i
        Next
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "SetupButton").PerformClick()
        main.HomeFormObject.SimDuration.Text = "0.3"
        main.HomeFormObject.TimeStep.Text = "300"
        setOptions()
        Using answers As New DialogAnswerer(
            Sub(dlg)
                If TypeOf dlg Is SetupMgMMessageBox Then
                    CType(dlg, SetupMgMMessageBox).Button2.PerformClick()
                Else
                    DialogAnswerer.ChooseFile(dlg, Path.Combine(folder, "Run.xml"))
                End If
            End Sub)
            main.HomeFormObject.StartButton.PerformClick()
        End Using
    End Sub

    Private Shared Function DataRows(table As String) As Integer
        Return File.ReadAllLines(table).Skip(3).Count(Function(l) l.Trim() <> "")
    End Function

    <Fact>
    Public Sub EndOfRunWritesTheOutputFolderAndOpensTheSummary()
        Using main = MainFormBehindLicence.Start()
            RunFromSetupPage(main, folder,
                Sub()
                    main.HomeFormObject.REC363.Checked = True
                    main.HomeFormObject.DataStorage.PerformClick()
                    For Each choice In {"StoreTXT", "ElevationVTVR", "LinkBudgetVTVR", "ElevationITVR", "VictimElevation", "PFDvsElevationPlot"}
                        MainFormBehindLicence.Ctl(Of CheckButton)(main.DataStorageObj, choice).Checked = True
                    Next
                End Sub)

            Dim summary = main.SimulationSummaryObj
            Assert.True(summary.Visible)
            Assert.False(main.Visible)
            Dim sim = summary.SimulationObj
            Dim output = Path.Combine(folder, "Run")
            Dim victim = sim.SystemObj.VTVRLink.StatisticObj
            Assert.Equal(86, sim.NumberOfStep)
            Assert.True(victim.LinkStatus.Where(Function(s) s >= 2).Count() > 0, "the victim link never transmits in this run")

            Dim report = File.ReadAllText(Path.Combine(output, "Run.SIM"))
            Assert.StartsWith("{\rtf", report)
            Assert.Contains("INTERFERENCE ASSESSMENT SUMMARY", report)
            Assert.Contains("Number of simulation steps:     86", report)
            Assert.Contains("AGGREGATED INTERFERENCE STATISTICS", report)

            ' One .CDF, CDF table and excess table for the aggregate and for each interferer.
            For Each suffix In {"", "_IT1", "_IT2", "_IT3"}
                Assert.StartsWith("-180.00 , 2.19 , 10.64 , 6.40 , 17.00", File.ReadAllLines(Path.Combine(output, "Run" & suffix & ".CDF"))(0))
                Assert.True(File.Exists(Path.Combine(output, "Run" & suffix & "_CDF_1.txt")))
                Assert.True(File.Exists(Path.Combine(output, "Run" & suffix & "_EXCESS.txt")))
            Next
            Assert.Equal(victim.LinkStatus.Where(Function(s) s = 4).Count(), DataRows(Path.Combine(output, "Run_EXCESS.txt")))

            ' The data storage choices: time series of the chosen link parameters, the victim
            ' elevation histograms and the PFD against elevation.
            Assert.Equal(victim.Elevation.Count + 1, File.ReadAllLines(Path.Combine(output, "Run_VTVR_Elevation_TimeSeries.txt")).Length)
            Assert.Equal(victim.SpaceLoss.Count + 1, File.ReadAllLines(Path.Combine(output, "Run_VTVR_LinkBudget_TimeSeries.txt")).Length)
            For i = 1 To 3
                Assert.True(File.Exists(Path.Combine(output, "Run_ITVR" & i & "_Elevation_TimeSeries.txt")))
                Assert.True(File.Exists(Path.Combine(output, "Run_ITVR" & i & "_PFDvsElevation.txt")))
            Next
            Assert.False(File.Exists(Path.Combine(output, "Run_VTVR_AngleAndGain_TimeSeries.txt")))
            Assert.True(File.Exists(Path.Combine(output, "Run_IT0_Elevation.txt")), "Run_IT0_Elevation.txt")
            Assert.Equal(victim.LinkStatus.Where(Function(s) s >= 2).Count() + 1, File.ReadAllLines(Path.Combine(output, "Run_VTVR_PFDvsElevation.txt")).Length)

            ' Rec. 363: one row for the first day, its interfered time a whole number of steps.
            Dim day1 = File.ReadAllLines(Path.Combine(output, "Run_363Statistics.txt"))(1).Split(","c)
            Assert.Equal("1", day1(0).Trim())
            Assert.Equal(0, CInt(day1(1)) Mod 300)
            Assert.True(File.Exists(Path.Combine(output, "Run_IT2_363Events.txt")), "Run_IT2_363Events.txt")

            summary.ENDbutton.PerformClick()
            Assert.Null(main.SimulationSummaryObj)
            Assert.True(main.Visible)
        End Using
    End Sub

    ''' <summary>Shows a summary page through its button and returns the form that fills the panel.</summary>
    Private Shared Function ShowPage(summary As SummaryDisplay, button As String) As Form
        MainFormBehindLicence.Ctl(Of CheckButton)(summary, button).Checked = True
        Application.DoEvents()
        Return CType(MainFormBehindLicence.Ctl(Of PanelControl)(summary, "Panel").Controls(0), Form)
    End Function

    Private Shared Sub Press(page As Object, ParamArray buttons As String())
        For Each button In buttons
            MainFormBehindLicence.Ctl(Of SimpleButton)(page, button).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub SummaryPagesShowTheRunExportTheirChartsAndComputeMargins()
        Using main = MainFormBehindLicence.Start()
            RunFromSetupPage(main, folder,
                Sub()
                    main.HomeFormObject.REC363.Checked = True
                    main.HomeFormObject.MapPostProcessing.Checked = True
                    main.HomeFormObject.DataStorage.PerformClick()
                    MainFormBehindLicence.Ctl(Of CheckButton)(main.DataStorageObj, "ElevationVTVR").Checked = True
                End Sub)
            Dim summary = main.SimulationSummaryObj
            Dim sim = summary.SimulationObj
            Dim output = Path.Combine(folder, "Run")
            Dim contact = sim.SystemObj.VTVRLink.StatisticObj.LinkStatus.Where(Function(s) s >= 2).Count()
            Dim margins As New List(Of String)

            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is MarginPopUp Then margins.Add(CType(dlg, MarginPopUp).MarginText.Text)
                    DialogAnswerer.Press(dlg, "OK")
                End Sub)

                Dim statistics = CType(ShowPage(summary, "StatisticsButton"), SummaryStatisticSub)
                Assert.StartsWith("86 completed in", statistics.Row1.Text)

                ' Interference metrics: CDF, time series and histogram pages, exports, markers
                ' from the setup's Io criteria and the margin they give.
                Dim interference = CType(ShowPage(summary, "InterferenceChart"), InterferanceStatsDisplay)
                Dim series = interference.Chart.Series(0)
                Assert.True(series.Points.Count > 0)
                Press(interference, "ImageButton", "TXTButton", "ExportTS")
                Assert.True(File.Exists(Path.Combine(output, "Run_Io_CDF_CT.png")), "Run_Io_CDF_CT.png")
                Assert.Equal(series.Points.Count, File.ReadAllLines(Path.Combine(output, "Run_Io_CDF_CT.txt")).Length)
                Assert.True(File.Exists(Path.Combine(output, "Run_METRICS_TS.txt")), "Run_METRICS_TS.txt")
                Press(interference, "SetIoCriterionBtn")
                Assert.True(interference.MarkerFormObj.MarkerBtn2.Checked)
                Press(interference.MarkerFormObj, "MarginButton")
                Assert.Contains("Mark 1    X: -180.00 dBW/kHz       Y: 0.0100 %", margins.Single())
                Assert.Matches("Run +-?\d+\.\d\d dB +-?\d+\.\d\d dB", margins.Single())
                Press(interference, "NoIoBtn", "Values", "TXTButton")
                Assert.Equal(contact, File.ReadAllLines(Path.Combine(output, "Run_NoIo_TS.txt")).Length)
                Press(interference, "Histogram", "ImageButton")
                Assert.True(File.Exists(Path.Combine(output, "Run_NoIo_Hist_CT.png")), "Run_NoIo_Hist_CT.png")

                ' Excess-interference histograms, link parameters and the Rec. 363 charts.
                Press(ShowPage(summary, "ExcessButton"), "Image1")
                Assert.True(File.Exists(Path.Combine(output, "Run_ExcessHistogram_NoIo.png")), "Run_ExcessHistogram_NoIo.png")
                Dim link = ShowPage(summary, "LinkParsButton")
                Press(link, "Elevation", "TXTButton", "CDF", "ImageButton")
                Assert.Equal(contact, File.ReadAllLines(Path.Combine(output, "Run_VTVR_Elevation_TS.txt")).Length)
                Assert.True(File.Exists(Path.Combine(output, "Run_VTVR_Elevation_CDF.png")), "Run_VTVR_Elevation_CDF.png")
                File.Delete(Path.Combine(output, "Run__363ExcessHistogram.png"))
                Dim rec363 = ShowPage(summary, "Display363")
                MainFormBehindLicence.Ctl(Of ComboBoxEdit)(rec363, "ChooseLink").SelectedIndex = 0
                Press(rec363, "Image2")
                Assert.True(File.Exists(Path.Combine(output, "Run__363ExcessHistogram.png")), "Run__363ExcessHistogram.png")

                ' The post-run globe and subtrack, drawn and saved as bitmaps.
                Press(ShowPage(summary, "DisplaySpherical"), "RefreshViewBtn", "Image")
                Press(ShowPage(summary, "Display2dMap"), "RefreshViewBtn", "Image")
                ' The globe is 520 + 26 px square; the subtrack is 840 x 420 px, a 16 px border and the frame line.
                For Each map In {("Run_3dMAP.bmp", New Size(546, 546)), ("Run_2DMAP.bmp", New Size(873, 453))}
                    Using picture = Image.FromFile(Path.Combine(output, map.Item1))
                        Assert.Equal(map.Item2, picture.Size)
                    End Using
                Next
                Assert.DoesNotContain(answers.Seen, Function(s) s.Contains("FAILED"))
            End Using
            summary.ENDbutton.PerformClick()
            Assert.False(summary.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LinkRangeHistogramCountsEverySample()
        Using main = MainFormBehindLicence.Start()
            RunFromSetupPage(main, folder,
                Sub()
                    main.HomeFormObject.DataStorage.PerformClick()
                    MainFormBehindLicence.Ctl(Of CheckButton)(main.DataStorageObj, "RangeVTVR").Checked = True
                End Sub)
            Dim summary = main.SimulationSummaryObj
            Dim range = summary.SimulationObj.SystemObj.VTVRLink.StatisticObj.Range
            Assert.True(range.Count > 0)
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
                ' Victim link range histogram in occurrences: every stored sample lies in a bin.
                Dim link = CType(ShowPage(summary, "LinkParsButton"), LinkStatisticsDisplay)
                Press(link, "Range", "Histogram")
                MainFormBehindLicence.Ctl(Of ComboBoxEdit)(link, "BOXReferenceTime").SelectedIndex = 2
                Dim bins = link.Chart.Series(0)
                Assert.Equal(CDbl(range.Count), Enumerable.Range(0, bins.Points.Count).Sum(Function(i) bins.Points(i).Values(0)))
            End Using
            summary.ENDbutton.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub FssVictimPageShowsAndExportsTheDegradationAgainstAzimuth()
        Using main = MainFormBehindLicence.Start()
            ' An FSS victim receiver with the FDP mode on over 0-10 deg azimuth in 1 deg steps.
            main.VictimButton.PerformClick()
            Dim victim = main.VictimFormObject
            victim.VRPlayerChanged(Nothing, New TileItemEventArgs(victim.VRMenuObject.FSS))
            victim.VRMainFormObject.FSSPars.FDP.Checked = True
            victim.VRMainFormObject.DynVRFSS.ID.Text = "FSS"
            RunFromSetupPage(main, folder, Sub() Return)

            Dim summary = main.SimulationSummaryObj
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
                Dim fdp = CType(ShowPage(summary, "FDPButton"), FDPDisplay)
                Assert.Equal(11, fdp.Chart.Series(0).Points.Count)
                Press(fdp, "Excel", "Image")
                ' Entry 1 is IT1 alone, whose points differ from the sum of three.
                MainFormBehindLicence.Ctl(Of ComboBoxEdit)(fdp, "ChooseLink").SelectedIndex = 1
                Dim alone = summary.SimulationObj.SimulationResults.SingleLinkStatisticsList(0).IoFDP
                Dim points = fdp.Chart.Series(0).Points
                Assert.Equal(Enumerable.Range(0, 11).Select(Function(i) 10 * Math.Log10(alone(i) / summary.SimulationObj.NumberOfStep) - summary.SimulationObj.SystemObj.VTVRLink.Receiver.NoiseDensity - 30),
                             Enumerable.Range(0, points.Count).Select(Function(i) points(i).Values(0)))
            End Using
            Dim table = File.ReadAllLines(Path.Combine(folder, "Run", "Run_FDP.csv"))
            Assert.Equal(Enumerable.Range(0, 11).Select(Function(a) a & ".0"), table.Select(Function(l) l.Split(","c)(0).Trim()))
            Assert.True(File.Exists(Path.Combine(folder, "Run", "Run_FDP.png")))

            ' A bin that no interference reached and a bin 5.5 dB above the noise: the page still
            ' opens and its Y axis reaches the higher point.
            Dim sim = summary.SimulationObj
            Dim fdpSums = sim.SimulationResults.AggregatedStatisticsObj.IoFDP
            fdpSums(2) = 0
            fdpSums(3) = sim.NumberOfStep * 10 ^ ((sim.SystemObj.VTVRLink.Receiver.NoiseDensity + 35.5) / 10)
            Using again As New FDPDisplay
                again.InitChart(sim)
                Assert.Equal(6.0, CDbl(CType(again.Chart.Diagram, XYDiagram).AxisY.WholeRange.MaxValue))
            End Using
            summary.ENDbutton.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Writes Rules.xml in the folder: the default setup the main window wrote (NewFile.xml) with
    ''' the given number of interferers (IDs IT1, IT2...) over one day of 600 s steps.
    ''' </summary>
    Friend Shared Function WriteSetup(folder As String, interferers As Integer) As String
        Dim setup = XDocument.Parse(SetupFilesTests.NewFileXml.Value)
        Dim general = setup.Root.Element("GeneralInfo")
        general.Element("SimulationDuration").Value = "1"
        general.Element("SimulationStep").Value = "600"
        general.Element("NumberOfInterferers").Value = CStr(interferers)
        Dim interferer = setup.Root.Element("ITIRLink")
        interferer.Element("TXPlayerID").Value = "IT1"
        For i = 2 To interferers
            Dim copy As New XElement(interferer)
            copy.Element("TXPlayerID").Value = "IT" & i
            setup.Root.Add(copy)
        Next
        Dim setupFile = Path.Combine(folder, "Rules.xml")
        setup.Save(setupFile)
        Return setupFile
    End Function

    ''' <summary>A run of the setup in the background, as the multi-run manager starts one.</summary>
    Friend Shared Function BackgroundRun(setupFile As String) As SimulationCls
        Dim sim As New SimulationCls
        Using bar As New ProgressBarControl
            sim.InitBGSimulation(setupFile, False, False, True, 0, 0, False, bar)
        End Using
        Return sim
    End Function

    ''' <summary>
    ''' One step of the victim link with the first interferer: Nothing when the victim does not
    ''' transmit, else every interference metric of the step at the given margin from its criterion.
    ''' </summary>
    Friend Shared Sub Advance(sim As SimulationCls, results As ResultsStatisticsCls, margin As Double?, Optional level As Double = -999)
        Dim sys = sim.SystemObj
        Dim transmits = margin.HasValue
        sys.VTVRLink.LinkVisibility = transmits
        sys.VTVRLink.LinkTransmission = transmits
        sys.ITIRLink(0).LinkVisibility = transmits
        sys.ITIRLink(0).LinkTransmission = transmits
        sys.ITVRLink(0).LinkVisibility = transmits
        If transmits Then
            With sys.ITVRLink(0)
                .NoverI = results.Criterion(0) + margin.Value
                .DoverI = results.Criterion(1) + margin.Value
                .EboverNoIo = results.Criterion(2) + margin.Value
                .CoverNI = results.Criterion(3) + margin.Value
                .Io = level
            End With
        End If
        results.UpdateStatistics(sys)
    End Sub

    <Fact>
    Public Sub ImportedCdfFilesAreComparedMeasuredAndExported()
        Using main = MainFormBehindLicence.Start()
            Dim setupFile = WriteSetup(folder, 2)
            Dim sim = BackgroundRun(setupFile)
            ' A CDF of four Io values written the way a run writes its .CDF files.
            Dim hand As New ResultsStatisticsCls(sim, False, False, 0, True, "_Hand")
            For Each level In {-199.95, -189.95, -179.95, -169.95}
                Advance(sim, hand, 0.5, level)
            Next
            hand.StoreInterferenceCDF()

            MainFormBehindLicence.Ctl(Of SimpleButton)(main, "ImportStatsButton").PerformClick()
            Dim page = CType(MainFormBehindLicence.Field(main, "ImportStats"), ImportStatisticsDisplay)
            Assert.Same(MainFormBehindLicence.Ctl(Of PanelControl)(main, "MainPanelControl"), page.Parent)
            Dim margins As New List(Of String)
            Dim choices As New Queue(Of String)({setupFile, Path.Combine(folder, "Rules", "Rules_Hand.CDF"), Path.Combine(folder, "compare.png")})
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is MsgPopUp4Btn Then
                        CType(dlg, MsgPopUp4Btn).Button4.PerformClick()
                    ElseIf dlg.Text = "Open File Dialog" Then
                        DialogAnswerer.ChooseFile(dlg, choices.Dequeue())
                    Else
                        If TypeOf dlg Is MarginPopUp Then margins.Add(CType(dlg, MarginPopUp).MarginText.Text)
                        DialogAnswerer.Press(dlg, "OK")
                    End If
                End Sub)
                ' The setup file brings the run's aggregate CDF (the "total only" choice), then the
                ' hand-made one is added beside it.
                page.AddButton.PerformClick()
                page.AddButton.PerformClick()
                Dim files = CType(MainFormBehindLicence.Field(page, "FilesTable"), DataTable)
                Assert.Equal(2, files.Rows.Count)
                Assert.EndsWith("Rules", files.Rows(0)("Name").ToString())
                Assert.EndsWith("Rules_Hand", files.Rows(1)("Name").ToString())
                Assert.Equal(5, CInt(files.Rows(1)("Pars")))
                Assert.Equal(2 + 3, page.Chart.Series.Count)

                ' Read back: 3 of the 4 values lie at or above -190 (Io in dBW/kHz, contact time).
                Dim curve = page.Chart.Series(1)
                Assert.Equal(1000, curve.Points.Count)
                Assert.Equal(75.0, Enumerable.Range(0, curve.Points.Count).Select(Function(i) curve.Points(i)).Single(Function(p) Math.Abs(p.NumericalArgument + 190) < 0.01).Values(0), 3)
                Assert.Equal("-180.00", page.IoCrit.Text)
                ' The loaded .CDF file is closed again, so a later run can write it.
                Using writer As New FileStream(Path.Combine(folder, "Rules", "Rules_Hand.CDF"), FileMode.Open, FileAccess.Write)
                End Using

                ' A 60 % marker at -185: the curve falls from 75 % to 50 % at -190, 0.06 dB past
                ' the 60 % point, so the margin is 4.94 dB.
                Dim markers = CType(MainFormBehindLicence.Field(page, "MarkerFormObj"), InterferenceMarker)
                markers.MarkerBtn1.Checked = True
                markers.X1.Text = "-185"
                markers.Y1.Text = "60"
                markers.MarginButton.PerformClick()
                Assert.Matches("Rules_Hand +4\.94 dB", margins.Single())

                page.Image.PerformClick()
                ' The legend (outside, the default) goes below the chart: one row of 34 px for two files, plus 40 px.
                Using picture = Image.FromFile(Path.Combine(folder, "compare.png"))
                    Assert.Equal(New Size(FormatAndConstantModule.PngWidth, FormatAndConstantModule.PngHeight + 34 + 40), picture.Size)
                End Using
            End Using
        End Using
    End Sub
End Class

''' <summary>
''' The rules the results rest on, worked on small values by hand: burst and excess-event
''' statistics, CDFs and their margins, and the Rec. 363 daily counts. They run on the results of a
''' background run of the default link.
''' </summary>
<ClosesItsWindows>
Public Class ResultsRulesTests

    Private Shared ReadOnly Context As New Lazy(Of SimulationCls)(
        Function()
            Dim folder = ResultsTests.NewFolder()
            Using main = MainFormBehindLicence.Start()
            End Using
            Return ResultsTests.BackgroundRun(ResultsTests.WriteSetup(folder, 1))
        End Function)

    Private Shared Function Lines(sim As SimulationCls, suffix As String) As String()
        Return File.ReadAllLines(sim.OutputFolderPath & "\" & sim.SetupName & suffix)
    End Function

    <Fact>
    Public Sub BurstsGapsAndExcessEventsFollowTheStepMargins()
        Dim sim = Context.Value
        Dim results As New ResultsStatisticsCls(sim, False, False, 0, True, "_B")
        Dim margins As Double?() = {1, -1, -2, 3, -1, Nothing, -1, 1, 1}
        For Each margin In margins
            Advance(sim, results, margin)
        Next

        ' Bursts of 2, 1 and 1 steps below the criterion (a step without transmission ends one),
        ' and gaps of 1, 1 and 2 steps.
        Assert.Equal({4, 3, 1, 2}, {results.TotalEvents(0), results.NumberOfBurst(0), results.MinLengthBurst(0), results.MaxLengthBurst(0)})
        Assert.Equal({3, 1, 2, 4}, {results.NumberOfGaps(0), results.MinLengthGap(0), results.MaxLengthGap(0), results.TotalGaps(0)})
        Assert.Equal(-2.0, results.MarginMin(0), 6)
        Assert.Equal(8, results.VTVRContact)
        Assert.Equal(4, results.NumberofExcessOccurrance)
        ' No second Io criterion was set, so no step counts against one.
        Assert.Equal(0, results.AdditionalCritEvent)

        ' Two interference events (steps 1-5 and 7-9): 3 and 1 of their steps fall below the
        ' criterion.
        Dim status As New List(Of Byte)(margins.Select(Function(m) CByte(If(m.HasValue, 2, 0))))
        results.GenerateExcessHistograms(status)
        Assert.Equal({New Integer() {3, 1}, New Integer() {1, 1}}, results.BurstNoIo)
        Assert.Equal({New Integer() {3, 1}, New Integer() {1, 1}}, results.BurstCaNI)

        ' With a second criterion 1.5 dB above the Io criterion only the step 2 dB down counts.
        Dim second As New ResultsStatisticsCls(sim, False, False, 0, True, "_B2")
        second.AdditionalIoCrit = second.IoCrit + 1.5
        For Each margin In margins
            Advance(sim, second, margin)
        Next
        Assert.Equal(1, second.AdditionalCritEvent)
    End Sub

    Private Shared Sub Advance(sim As SimulationCls, results As ResultsStatisticsCls, margin As Double?, Optional level As Double = -999)
        ResultsTests.Advance(sim, results, margin, level)
    End Sub

    <Fact>
    Public Sub CdfTablesAndDensityMarginsCountTheContactSteps()
        Dim sim = Context.Value
        Dim results As New ResultsStatisticsCls(sim, False, False, 0, True, "_C")
        For Each level In {-199.95, -189.95, -179.95, -169.95}
            Advance(sim, results, 0.5, level)
        Next

        ' 1 dB bins from -230; Io is shown per reference bandwidth (40 dB: +10 dB). At -190 three
        ' of the four contact steps, and 3 of the run's 144 steps, are at or above the level.
        results.ComputeInterferenceCDFAndPrint(1.0F, 40, False)
        Dim table = Lines(sim, "_C_CDF_1.txt").Skip(3).Select(Function(l) l.Split(","c).Select(Function(c) c.Trim()).ToArray()).ToList()
        Dim at180 = table.Single(Function(r) r(0) = "-180.00")
        Assert.Equal({"75.000000", "2.083333"}, {at180(1), at180(2)})
        ' N/I margins (+0.5 dB) count at or below: none at 0 dB, all four at 1 dB.
        Assert.Equal("0.000000", table.Single(Function(r) r(4) = "0.00")(5))
        Assert.Equal("100.000000", table.Single(Function(r) r(4) = "1.00")(5))

        ' Density margins of -185 dBW/kHz at 60 % and at 10 %: the curve crosses 60 % 0.06 dB
        ' past -190 + 10, and its last non-zero level (25 %) ends at -170 + 10. Against 8 steps
        ' the curve never reaches 60 %.
        Dim criteria As New List(Of String()) From {New String() {"A", "-185", "60"}, New String() {"B", "-185", "10"}}
        results.ComputeInterferenceDensityMargin(criteria, 40, 8)
        Assert.Equal(-5.06, results.MarginIoCriteriaCT(0), 3)
        Assert.Equal(-25.0, results.MarginIoCriteriaCT(1), 3)
        Assert.Equal(-1000000.0, results.MarginIoCriteriaST(0))
        Assert.Equal(-25.0, results.MarginIoCriteriaST(1), 3)
    End Sub

    <Fact>
    Public Sub CdfTableAndDensityMarginsCoverIoSpreadWiderThan100dB()
        Dim sim = Context.Value
        Dim table As New ResultsStatisticsCls(sim, False, False, 0, True, "_W")
        Dim margins As New ResultsStatisticsCls(sim, False, False, 0, True, "_W2")
        For Each level In {-259.95, -199.95, -139.95}
            Advance(sim, table, 0.5, level)
            Advance(sim, margins, 0.5, level)
        Next

        ' The 120 dB spread widens the window to 200 dB, from -280 to -80. At -150 (-140 shown
        ' per 40 dB reference bandwidth) one of the three contact steps is at or above the level.
        table.ComputeInterferenceCDFAndPrint(1.0F, 40, False)
        Dim rows = Lines(sim, "_W_CDF_1.txt").Skip(3).Select(Function(l) l.Split(","c).Select(Function(c) c.Trim()).ToArray()).ToList()
        Assert.Equal("33.333333", rows.Single(Function(r) r(0) = "-140.00")(1))

        ' The curve's last non-zero level (1 in 3) ends at -140 + 10, 5 dB above -135 dBW/kHz.
        margins.ComputeInterferenceDensityMargin(New List(Of String()) From {New String() {"A", "-135", "10"}}, 40, 8)
        Assert.Equal(-5.0, margins.MarginIoCriteriaCT(0), 2)
    End Sub

    <Fact>
    Public Sub Rec363DaysCountTheStepsBelow20dB()
        Dim sim = Context.Value
        Dim results As New ResultsStatisticsCls(sim, False, False, 0, True, "_D")
        Dim victim = sim.SystemObj.VTVRLink.StatisticObj
        Dim runStatus = victim.LinkStatus
        Try
            ' Transmission at steps 10-12 of day 1 and 150-151 of day 2 (600 s steps), with C/I
            ' 25, 15, 18 and 30, 10 dB.
            victim.LinkStatus = New List(Of Byte)(New Byte(299) {})
            For Each i In {10, 11, 12, 150, 151}
                victim.LinkStatus(i) = 2
            Next
            results.CIList.AddRange({25, 15, 18, 30, 10})
            results.CI363List.AddRange({25, 15, 18, 30, 10})
            Print363Statistics(results, sim)
        Finally
            victim.LinkStatus = runStatus
        End Try

        ' Day 1: 2 of 3 steps below 20 dB (1200 s), 5 dB at worst; day 2: 1 of 2 (600 s), 10 dB.
        Assert.Equal(2, results.Statistics363.Count)
        Assert.Equal({1, 1200, 1.3889, 66.6667, 5}, results.Statistics363(0).Select(Function(v) Math.Round(v, 4)))
        Assert.Equal({2, 600, 0.6944, 50, 10}, results.Statistics363(1).Select(Function(v) Math.Round(v, 4)))
        Assert.Equal({"1,6600,15.00", "1,7200,18.00", "2,4200,10.00"}, Lines(sim, "_D_363Events.txt").Skip(1).Select(Function(l) l.Replace(" ", "")))
    End Sub
End Class
