' Drives a time-stepped simulation of a victim link and interferer links. InitSimulation, with the
' results display, or InitBGSimulation, from an XML setup file with image export, reads the
' GeneralInfo table and builds SystemObj and the results manager. It then hands control to
' GoSimulation or GoBGSimulation. Each OneStepSimulation pass advances iStep and the simulation
' time, has SystemObj compute the step and SimulationResults record it, and ends in StopCheck,
' which may pause, finish through EndingSimulation, or stop. GoFlag is the switch shared by the
' loops, StopCheck, ActivateOperationalMode and the stop request, and StopSimulation reports STOP
' or COMPLETE.
Imports DevExpress.XtraEditors

Public Class SimulationCls

#Region "COMMON CLASS MEMBERS"
    ''' <summary>
    ''' Built by InitPlayersLinksSystem. Every step and the end-of-run output read it, so it must
    ''' exist before any step runs.
    ''' </summary>
    Public SystemObj As SystemCls
    Public SimulationResults As ResultsStatisticsMgmCls
    Public ResultsObj As ResultsDisplay
    Public MsgPopUp As WaitPopUp = New WaitPopUp

    Public SimFileRTF As RTFManager = New RTFManager
    Public PostProcessingMap As Boolean = False

    Public SetupName As String
    Public SetupFolderPath As String
    Public OutputFolderPath As String

    Public EpochDate As Date
    Public EpochTime As Date
    Public InitialSimulationTime As Date
    Public SimulationDuration As Double
    ''' <summary>
    ''' Step length in seconds. Both Init routines overwrite the default of 100 from GeneralInfo.
    ''' </summary>
    Public SimulationStep As Double = 100
    Public NumberOfStep As Integer = 10


    Public NumberofInterferer As Integer = 0
    ''' <summary>
    ''' True for runs started by InitBGSimulation, which creates no ResultsObj; OneStepSimulation
    ''' and EndingSimulation use it to skip the display.
    ''' </summary>
    Public BackgroundSim As Boolean = False
    ''' <summary>
    ''' Keeps the step loops running. It is cleared by single-step mode, by StopCheck at completion
    ''' or on a stop request, and set again by the continuous and fast modes.
    ''' </summary>
    Public GoFlag As Boolean = True
    Public FastMode As Boolean = False
    Public SingleStep As Boolean = True


    Public ElapsedTime As Double
    Public InitialRunTime As DateTime
    Public FinishRunTime As DateTime

    ''' <summary>
    ''' Armed pause triggers. When one is set and the matching SystemObj condition holds after a
    ''' step, StopCheck switches to single-step mode, and it disarms all four whenever GoFlag ends
    ''' up false.
    ''' </summary>
    Public VictimVisibilityEvent As Boolean = False
    Public VictimLinkEvent As Boolean = False
    Public InterferenceEvent As Boolean = False
    Public InterferenceExcess As Boolean = False

    ''' <summary>
    ''' Count of steps started. OneStepSimulation increments it before computing, so the first step
    ''' is 1 and its RelativeTime is 0 seconds.
    ''' </summary>
    Public iStep As Integer = 0
    Public RelativeTime As Double = 0
    Public EpochTimeComputation As Date

    Public SimulationCompleteFlag As Boolean = False
    Dim StartingTime As Integer
    Dim FinishingTime As Integer
    Dim ComputationTime As Integer
    Dim Actualtime As Date = Nothing

    ''' <summary>
    ''' Set by RaiseStopEvent while the loop runs, so the stop takes effect only after the current
    ''' step completes.
    ''' </summary>
    Dim StopEventFlag As Boolean = False


#End Region

#Region "EVENTS"


    Public Event StopSimulation(action As String)

#End Region

#Region "LOG FILES"
    ''' <summary>
    ''' Each writer is closed by EndingSimulation and Dispose whenever it is set.
    ''' </summary>
    Dim oWrite As System.IO.StreamWriter
    Dim oWrite1 As System.IO.StreamWriter
    Dim owrite2 As System.IO.StreamWriter
    Dim owrite3 As System.IO.StreamWriter
    Dim owrite4 As System.IO.StreamWriter
    Dim owrite5 As System.IO.StreamWriter

#End Region
#Region "BACKGROUND SIMULATION PARAMETERS"

    Dim BGAntennaChart As AntennaPatternDisplay
    Dim BGSpectrumChart As SpectrumDisplay
    Dim BGMapChart As MapDisplay
    Dim BGInterferenceChart As InterferanceStatsDisplay


    Dim BGAntennaToBePrint As Boolean = False
    Dim BGSpectrumToBePrint As Boolean = False
    Dim CentralFrequency As Double
    Dim SpectrumBW As Double
    Dim Autorange As Boolean = True
    Dim BGMapToBeDisplayed As Boolean = False
    Dim BGInterferenceToBeDisplayed As Boolean = False
    ''' <summary>
    ''' True while a background spectrum or map image is still due. GoBGSimulation clears it after
    ''' exporting once.
    ''' </summary>
    Dim BGexport As Boolean = False
    Dim ProgressBarBG As DevExpress.XtraEditors.ProgressBarControl

#End Region

#Region "SUBS"

    ''' <summary>
    ''' Order matters here. The output folder and start time are set before InitPlayersLinksSystem
    ''' builds SystemObj, and SystemObj is configured before the results manager and display are
    ''' created from it. ResultsObj must exist before ActivateOperationalMode, which updates its
    ''' controls. The final GoSimulation call runs one step or the continuous loop, depending on the
    ''' mode.
    ''' </summary>
    Sub InitSimulation(ByVal MainFormObject As MainForm, ByVal ds As DataSet)

        BackgroundSim = False
        MsgPopUp.Label.Text = "INITIALIZING SIMULATION"
        MsgPopUp.Show()
        MsgPopUp.Refresh()

        SimulationDuration = ds.Tables("GeneralInfo").Rows(0).DBLParameterToDBL("SimulationDuration")
        SimulationStep = ds.Tables("GeneralInfo").Rows(0).DBLParameterToDBL("SimulationStep")

        ' SimulationDuration is in days and SimulationStep in seconds, so 1 day at 100 s gives 864
        ' steps. Assigning to Integer rounds to nearest, so 1 day at 7 s gives 12343. The run ends
        ' when iStep reaches this count.
        NumberOfStep = SimulationDuration * 86400 / SimulationStep

        SetupName = MainFormObject.HomeFormObject.SetupFile.Text
        SetupFolderPath = getFolderFromFilePath(MainFormObject.SetupFilePath)

        OutputFolderPath = SetupFolderPath & "/" & Trim(SetupName)

        If Not System.IO.Directory.Exists(OutputFolderPath) Then System.IO.Directory.CreateDirectory(OutputFolderPath)

        EpochDate = ds.Tables("GeneralInfo").Rows(0).STRParameterToEpochDate("EpochDate")
        EpochTime = ds.Tables("GeneralInfo").Rows(0).STRParameterToEpochTime("EpochTime")
        InitialSimulationTime = getDateTime(EpochDate, EpochTime)

        InitPlayersLinksSystem(ds)
        SystemObj.SetParameters(ds, MainFormObject)

        If MainFormObject.HomeFormObject.MapPostProcessing.Checked Then

            ' Steps × (1 + interferers) × 3 × 4 is compared with 1,000,000,000, and above it the
            ' map post-processing is left off and a warning is shown. At 864 steps with 9
            ' interferers the product is 103,680, so it is enabled.
            If (CDbl(NumberOfStep) * (1 + CInt(ds.Tables("GeneralInfo").Rows(0).DBLParameterToDBL("NumberOfInterferers"))) * 3 * 4) > 1000000000 Then
                Dim terminationDlg = New MsgPopUp("WARNING!" & vbNewLine & "2D and 3D Display in Post Processing are not available" & vbNewLine & "because of the huge memory required")
                terminationDlg.ShowDialog()
                terminationDlg.Dispose()
            Else
                PostProcessingMap = True
                SystemObj.SetMapPostProcessing()
            End If
        End If

        SimulationResults = New ResultsStatisticsMgmCls(Me, MainFormObject)
        SimulationResults.setIoCriterion(ds)
        ResultsObj = New ResultsDisplay
        ResultsObj.InitAll(Me)
        ResultsObj.Show()
        MsgPopUp.Hide()

        ' Rebuilding the date from its components drops any fraction of a second in the start
        ' time.
        EpochTimeComputation = New Date(InitialSimulationTime.Year, InitialSimulationTime.Month, InitialSimulationTime.Day,
                                                InitialSimulationTime.Hour, InitialSimulationTime.Minute, InitialSimulationTime.Second)
        InitialRunTime = Date.Now

        ActivateOperationalMode(MainFormObject.HomeFormObject.SimulationMode)

        GoSimulation()

    End Sub

    ''' <summary>
    ''' Outputs go to a folder beside the setup file, named after the file without its .xml
    ''' extension. The antenna image is exported and its chart disposed at once. The spectrum and
    ''' map charts are kept so GoBGSimulation can export them at the first interference event. The
    ''' run is forced into continuous fast mode.
    ''' </summary>
    Sub InitBGSimulation(ByVal filepath As String, ByVal _AntennaChart As Boolean, ByVal _SpectrumChart As Boolean, ByVal _autoRange As Boolean, ByVal _centralFreuqency As Double, ByVal _bandwidth As Double, ByVal _map As Boolean, ByRef _progressBar As DevExpress.XtraEditors.ProgressBarControl)
        Dim ds As DataSet = New DataSet
        BackgroundSim = True

        ReadXML(ds, filepath)

        SimulationDuration = ds.Tables("GeneralInfo").Rows(0).DBLParameterToDBL("SimulationDuration")
        SimulationStep = ds.Tables("GeneralInfo").Rows(0).DBLParameterToDBL("SimulationStep")

        NumberOfStep = SimulationDuration * 86400 / SimulationStep

        SetupName = getFilenameFromFilePath(filepath).Replace(".xml", "")
        SetupFolderPath = getFolderFromFilePath(filepath)
        OutputFolderPath = SetupFolderPath & "\" & Trim(SetupName)

        If Not System.IO.Directory.Exists(OutputFolderPath) Then System.IO.Directory.CreateDirectory(OutputFolderPath)

        EpochDate = ds.Tables("GeneralInfo").Rows(0).STRParameterToEpochDate("EpochDate")
        EpochTime = ds.Tables("GeneralInfo").Rows(0).STRParameterToEpochTime("EpochTime")
        InitialSimulationTime = getDateTime(EpochDate, EpochTime)

        InitPlayersLinksSystem(ds)
        SystemObj.SetParameters(ds)

        SimulationResults = New ResultsStatisticsMgmCls(Me)
        SimulationResults.setIoCriterion(ds)

        ProgressBarBG = _progressBar

        BGAntennaToBePrint = _AntennaChart
        BGMapToBeDisplayed = _map
        BGSpectrumToBePrint = _SpectrumChart


        If BGAntennaToBePrint Then
            BGAntennaChart = New AntennaPatternDisplay
            BGAntennaChart.InitAntennaPattern(Me)
            BGAntennaChart.BGExportImage()
            BGAntennaChart.Dispose()
        End If

        If BGSpectrumToBePrint Then
            Autorange = _autoRange
            CentralFrequency = _centralFreuqency
            SpectrumBW = _bandwidth
            BGSpectrumChart = New SpectrumDisplay
            BGSpectrumChart.InitChart(Me)
            BGexport = True
        End If

        If BGMapToBeDisplayed Then
            BGMapChart = New MapDisplay
            BGMapChart.initDisplay(Me)
            BGexport = True
        End If

        EpochTimeComputation = New Date(InitialSimulationTime.Year, InitialSimulationTime.Month, InitialSimulationTime.Day,
                                                InitialSimulationTime.Hour, InitialSimulationTime.Minute, InitialSimulationTime.Second)
        InitialRunTime = Date.Now
        SingleStep = False
        FastMode = True
        GoBGSimulation()
    End Sub

    ''' <summary>
    ''' Creates the victim transmitter and receiver, then one transmitter-receiver pair per
    ''' interferer, each initialised with its index, and links transmitter i only to receiver i.
    ''' With zero interferers the interferer link list is empty. The new SystemCls replaces any
    ''' earlier SystemObj.
    ''' </summary>
    Private Sub InitPlayersLinksSystem(ByRef ds As DataSet)
        Dim VictimTransmitter As TransmitterCls = New TransmitterCls
        Dim VictimReceiver As ReceiverCls = New ReceiverCls
        Dim InterfererTransmitter As List(Of TransmitterCls) = New List(Of TransmitterCls)
        Dim InterfererReceiver As List(Of ReceiverCls) = New List(Of ReceiverCls)
        Dim VictimLink As LinkCls
        Dim InterfererLink As List(Of LinkCls) = New List(Of LinkCls)


        VictimReceiver.initVictimReceiverObject(ds, InitialSimulationTime, SimulationStep)

        VictimTransmitter.initVictimTransmitterObject(ds, InitialSimulationTime, SimulationStep)

        NumberofInterferer = ds.Tables("GeneralInfo").Rows(0).DBLParameterToDBL("NumberOfInterferers")

        For i As Integer = 0 To NumberofInterferer - 1
            InterfererTransmitter.Add(New TransmitterCls)
            InterfererReceiver.Add(New ReceiverCls)
            InterfererTransmitter(i).initInterfererTransmitterObject(ds, i, InitialSimulationTime, SimulationStep)
            InterfererReceiver(i).initInterfererReceiver(ds, i, InitialSimulationTime, SimulationStep)
        Next
        VictimLink = New LinkCls(VictimTransmitter, VictimReceiver, SimulationStep)

        For i As Integer = 0 To NumberofInterferer - 1
            InterfererLink.Add(New LinkCls(InterfererTransmitter(i), InterfererReceiver(i), SimulationStep))
        Next
        SystemObj = New SystemCls(VictimLink, InterfererLink, SimulationStep)

    End Sub

    ''' <summary>
    ''' In continuous mode it loops until GoFlag is cleared. DoEvents between steps lets the form
    ''' process user input, so handlers that change GoFlag can pause or stop the loop. In
    ''' single-step mode it runs exactly one step and returns.
    ''' </summary>
    Sub GoSimulation()

            If Not SingleStep Then
                Do While GoFlag = True
                    Application.DoEvents()
                    OneStepSimulation()
                Loop
            Else
                FastMode = False
                OneStepSimulation()
            End If


    End Sub

    Sub GoBGSimulation()

        Do While GoFlag = True
            Application.DoEvents()
            OneStepSimulation()
            ' Percentage of steps done: at step 432 of 864 this is 50.
            ProgressBarBG.Position = iStep / NumberOfStep * 100
            ' Exports happen once, at the first step whose interference flag is set. Clearing
            ' BGexport keeps later steps from exporting again.
            If (BGexport AndAlso SystemObj.InterferenceEventFlag) Then
                BGexport = False
                If BGMapToBeDisplayed Then
                    BGMapChart.UpdateMapDisplay()
                    BGMapChart.BGExportImage()
                End If
                If BGSpectrumToBePrint Then
                    BGSpectrumChart.UpdateSpectrumChart()
                    BGSpectrumChart.BGExportImage(Autorange, CentralFrequency, SpectrumBW)
                End If
            End If
        Loop
        ' The charts are disposed once the loop ends, whether or not an export happened.
        If BGSpectrumChart IsNot Nothing Then
            BGSpectrumChart.Dispose()
            BGSpectrumChart = Nothing
        End If
        If BGMapChart IsNot Nothing Then
            BGMapChart.Dispose()
            BGMapChart = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The counter and time advance before SystemObj computes, so ComputeOneStep and the statistics
    ''' see the new step number. The dashboard refresh and StopCheck then act on that step's
    ''' results.
    ''' </summary>
    Sub OneStepSimulation()

        iStep += 1
        RelativeTime = (iStep - 1) * SimulationStep

        ' Time is recomputed from the start time each step rather than accumulated. With 100 s
        ' steps, step 3 is 200 s after the start.
        EpochTimeComputation = New Date(InitialSimulationTime.Year, InitialSimulationTime.Month, InitialSimulationTime.Day,
                                                InitialSimulationTime.Hour, InitialSimulationTime.Minute, InitialSimulationTime.Second)
        EpochTimeComputation = EpochTimeComputation.AddSeconds(RelativeTime)

        SystemObj.ComputeOneStep(iStep, RelativeTime)
        SimulationResults.UpdateStatistics(SystemObj)

        If (BackgroundSim = False) And (ResultsObj IsNot Nothing) Then
            ResultsObj.UpdateResultsDashboard()
        End If

        StopCheck()

    End Sub


    ''' <summary>
    ''' The checks run in a fixed order. Each armed trigger can pause the run, reaching NumberOfStep
    ''' ends it and writes outputs, any stop disarms the triggers, and a pending stop request raises
    ''' STOP last. Because the step check uses &gt;=, a NumberOfStep of 0 or less still completes
    ''' after the first step.
    ''' </summary>
    Private Sub StopCheck()

        If SystemObj.VTVRLink.LinkVisibility And VictimVisibilityEvent Then
            ResultsObj.InteractionObj.SetNormalButtonEvent()
            ActivateOperationalMode("SINGLE")
        End If

        If SystemObj.VTVRLink.LinkTransmission And VictimLinkEvent Then
            ResultsObj.InteractionObj.SetNormalButtonEvent()
            ActivateOperationalMode("SINGLE")
        End If

        If SystemObj.InterferenceEventFlag And InterferenceEvent Then
            ResultsObj.InteractionObj.SetNormalButtonEvent()
            ActivateOperationalMode("SINGLE")
        End If

        If SystemObj.InterferenceExcessFlag And InterferenceExcess Then
            ResultsObj.InteractionObj.SetNormalButtonEvent()
            ActivateOperationalMode("SINGLE")
        End If

        If iStep >= NumberOfStep Then
            GoFlag = False
            SimulationCompleteFlag = True
            EndingSimulation()
        End If

        If Not GoFlag Then
            VictimVisibilityEvent = False
            VictimLinkEvent = False
            InterferenceEvent = False
            InterferenceExcess = False
        End If

        If StopEventFlag Then
            GoFlag = False
            RaiseEvent StopSimulation("STOP")
        End If
    End Sub

    ''' <summary>
    ''' Interactive runs show a status message before each stage and also write the link parameter
    ''' time series and additional outputs. Background runs write only the assessment, excess and
    ''' optional Mode363 files. ElapsedTime is whole seconds since InitialRunTime. Both paths finish
    ''' by raising StopSimulation with COMPLETE.
    ''' </summary>
    Private Sub EndingSimulation()

        If oWrite IsNot Nothing Then
            oWrite.Close()
        End If
        If oWrite1 IsNot Nothing Then
            oWrite1.Close()
        End If
        If owrite2 IsNot Nothing Then
            owrite2.Close()
        End If
        If owrite3 IsNot Nothing Then
            owrite3.Close()
        End If
        If owrite4 IsNot Nothing Then
            owrite4.Close()
        End If
        If owrite5 IsNot Nothing Then
            owrite5.Close()
        End If

        SystemObj.CheckExternalError()

        If Not BackgroundSim Then

            ResultsObj.SetBlankScreen("GENERATING EXCESS HISTOGRAMS")
            ResultsObj.Refresh()
            SimulationResults.GenerateExcessHistograms(SystemObj.VTVRLink.StatisticObj.LinkStatus)
            ResultsObj.SetBlankScreen("GENERATING INTERFERENCE CDF")
            ResultsObj.Refresh()
            SimulationResults.PrintCDFfiles()
            ResultsObj.SetBlankScreen("WRITING OUTPUT FILES")
            ResultsObj.Refresh()
            FinishRunTime = Date.Now
            ElapsedTime = DateDiff("s", InitialRunTime, FinishRunTime)
            PrintAssessment(Me)
            SimulationResults.PrintExcessFiles(Me)
            PrintAllLinkParsTS(Me)
            If SystemObj.Mode363 Then SimulationResults.Print363Files(Me)
            SimulationResults.PrintAdditionalOutputs(Me)
            ResultsObj.SetBlankScreen("LOADING SUMMARY DASHBOARD")
            ResultsObj.Refresh()

            RaiseEvent StopSimulation("COMPLETE")

        Else

            SimulationResults.GenerateExcessHistograms(SystemObj.VTVRLink.StatisticObj.LinkStatus)
            SimulationResults.PrintCDFfiles()
            FinishRunTime = Date.Now
            ElapsedTime = DateDiff("s", InitialRunTime, FinishRunTime)
            PrintAssessment(Me)
            SimulationResults.PrintExcessFiles(Me)
            If SystemObj.Mode363 Then SimulationResults.Print363Files(Me)
            RaiseEvent StopSimulation("COMPLETE")

        End If

    End Sub

    ''' <summary>
    ''' Mode names must match exactly, including the spelling CONTINUOS; any other string changes
    ''' nothing. No step is run here. GoFlag and SingleStep take effect at the running loop's next
    ''' check or the next GoSimulation call.
    ''' </summary>
    Public Sub ActivateOperationalMode(ByVal mode As String)

        Select Case mode
            ' Clearing GoFlag makes a running loop exit after its current step. The view buttons
            ' then offer a switch back to continuous.
            Case "SINGLE"
                FastMode = False
                SingleStep = True
                GoFlag = False
                ResultsObj.InteractionObj.SetMode("SINGLE")
                ResultsObj.MapDisplayObj.SingleStep.Text = "CONTINUOS"
                ResultsObj.MapDisplayObj.NextStep.Enabled = True
                ResultsObj.SphericalDisplayObj.SingleStep.Text = "CONTINUOS"
                ResultsObj.SphericalDisplayObj.NextStep.Enabled = True
                ResultsObj.SubtrackObj.SingleStep.Text = "CONTINUOS"
                ResultsObj.SubtrackObj.NextStep.Enabled = True
                ResultsObj.UpdateResultsDashboard()
            Case "CONTINUOS"
                FastMode = False
                SingleStep = False
                GoFlag = True
                ResultsObj.InteractionObj.SetMode("CONTINUOS")
                ResultsObj.MapDisplayObj.SingleStep.Text = "SINGLE STEP"
                ResultsObj.MapDisplayObj.NextStep.Enabled = False
                ResultsObj.SphericalDisplayObj.SingleStep.Text = "SINGLE STEP"
                ResultsObj.SphericalDisplayObj.NextStep.Enabled = False
                ResultsObj.SubtrackObj.SingleStep.Text = "SINGLE STEP"
                ResultsObj.SubtrackObj.NextStep.Enabled = False
            ' Fast mode leaves the view buttons and the dashboard as they are.
            Case "FAST"
                FastMode = True
                SingleStep = False
                GoFlag = True
                ResultsObj.InteractionObj.SetMode("FAST")
        End Select

    End Sub

    ''' <summary>
    ''' When no loop is running, STOP is raised at once. Otherwise the request is deferred to
    ''' StopCheck, so the current step finishes first.
    ''' </summary>
    Public Sub RaiseStopEvent()

        If GoFlag = False Then
            RaiseEvent StopSimulation("STOP")
        Else
            StopEventFlag = True
        End If

    End Sub

    ''' <summary>
    ''' Drops the results manager and disposes SystemObj, then closes and clears any log writers
    ''' that are set.
    ''' </summary>
    Public Sub Dispose()

        SimulationResults = Nothing
        SystemObj.Dispose()
        SystemObj = Nothing

        If oWrite IsNot Nothing Then
            oWrite.Close()
            oWrite = Nothing
        End If
        If oWrite1 IsNot Nothing Then
            oWrite1.Close()
            oWrite1 = Nothing
        End If
        If owrite2 IsNot Nothing Then
            owrite2.Close()
            owrite2 = Nothing
        End If
        If owrite3 IsNot Nothing Then
            owrite3.Close()
            owrite3 = Nothing
        End If
        If owrite4 IsNot Nothing Then
            owrite4.Close()
            owrite4 = Nothing
        End If
        If owrite5 IsNot Nothing Then
            owrite5.Close()
            owrite5 = Nothing
        End If

        Me.Finalize()
    End Sub

#End Region

End Class
