Imports System.Xml.Linq
Imports DXApplication5
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts

''' <summary>
''' R4-R6: the end of a run (its output folder and the summary window), the summary pages and the
''' import of .CDF files on the main window's statistics page.
''' </summary>
Public Class ResultsTests

    ''' <summary>
    ''' The live map resolves its shapefiles against the entry assembly, which the program's exe is
    ''' and the test domain has none of: running an empty exe in this domain makes it the entry
    ''' assembly.
    ''' </summary>
    Friend Shared Sub EnsureEntryAssembly()
        If Reflection.Assembly.GetEntryAssembly() IsNot Nothing Then Return
        Dim dir = Path.GetTempPath()
        Dim ab = AppDomain.CurrentDomain.DefineDynamicAssembly(New Reflection.AssemblyName("ResultsEntry"), Reflection.Emit.AssemblyBuilderAccess.Save, dir)
        Dim tb = ab.DefineDynamicModule("ResultsEntry", "ResultsEntry.exe").DefineType("Entry")
        Dim entry = tb.DefineMethod("Main", Reflection.MethodAttributes.Static Or Reflection.MethodAttributes.Public, GetType(Void), Type.EmptyTypes)
        entry.GetILGenerator().Emit(Reflection.Emit.OpCodes.Ret)
        tb.CreateType()
        ab.SetEntryPoint(entry)
        ab.Save("ResultsEntry.exe")
        AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(dir, "ResultsEntry.exe"))
    End Sub

    Friend Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "ResultsTests_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Sets up three satellite interferers next to the default victim link, a day of 300 s steps
    ''' cut to 0.3 days, and starts the run from the setup page in FAST mode; the changed setup is
    ''' saved as Run.xml in the folder when the program asks. The run ends at the summary window.
    ''' </summary>
    Private Shared Sub RunFromSetupPage(main As MainFormBehindLicence, folder As String, setOptions As Action)
        EnsureEntryAssembly()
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
        Dim folder = NewFolder()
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
        Dim folder = NewFolder()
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
                For Each map In {"Run_3dMAP.bmp", "Run_2DMAP.bmp"}
                    Using picture = Image.FromFile(Path.Combine(output, map))
                        Assert.True(picture.Width > 500)
                    End Using
                Next
                Assert.DoesNotContain(answers.Seen, Function(s) s.Contains("FAILED"))
            End Using
            summary.ENDbutton.PerformClick()
        End Using
    End Sub

End Class
