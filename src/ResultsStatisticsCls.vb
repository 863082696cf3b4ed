''' <summary>
''' Collects interference statistics for one victim link, step by step, against a single interferer,
''' against all interferers combined, or against a subset of them. The constructor decides which
''' metric source the object reads from and copies the protection criteria and victim-link flags.
''' Optional histograms and plots are switched on by the Init methods before the run.
''' UpdateStatistics is then called once per simulation step: it reads Io, N/I, D/I, Eb/NoIo and
''' C/NI, updates counters, extremes, burst and gap margins, FDP sums, histograms and the stored
''' time series. After the run, the Compute, Store, Generate and Output methods turn these series
''' into CDFs, burst histograms and margins. setXrange and getStartX share xRange and the extremes
''' to size and place each CDF window.
''' </summary>
Public Class ResultsStatisticsCls

    Public OutputFolderPath As String = " "
    Public SetupFolderPath As String = " "
    Public SetupName As String = " "
    Public OutputFileSuffix As String = ""

    ''' <summary>
    ''' Copied from the victim link in the constructor; one-way or IFIC victims track only the N/I
    ''' margin, and carrier-only victims store no D/I or Eb/NoIo series.
    ''' </summary>
    Public isOneWayVictim As Boolean = False
    Public isIFICVictim As Boolean = False
    Public isCarrierOnly As Boolean = False
    Public isAggregated As Boolean = False
    Public isSubset As Boolean = False
    ''' <summary>
    ''' When False, no time series is stored and every CDF or burst-histogram method does nothing.
    ''' </summary>
    Public isCompleteTS As Boolean = False


    'Interferer
    Public InterfIndex As Integer = 0
    Public InterfererID As String = ""
    ''' <summary>
    ''' Filled only in aggregated mode: every interferer index for the whole set, or the subset's
    ''' own indexes; left empty for a single-interferer object.
    ''' </summary>
    Public InterferersIndexList As New List(Of Integer)
    Public InterferersIDList As New List(Of String)
    Public SubsetID As String

    Public TimeStep As Double = 1.0  'simulationStep
    Public NumberOfStep As Integer   'numberOfStep

    'Margin Statistics

    Public TotalEvents(3) As Integer 'Total number of Io>Io_crit
    Public AdditionalCritEvent As Integer = 0
    Public NumberOfBurst(3) As Integer
    Public LengthBurst(3) As Integer
    Public MaxLengthBurst(3) As Integer
    Public MinLengthBurst(3) As Integer
    ''' <summary>
    ''' A 1 means the next negative margin opens a new burst; UpdateStatistics also sets it back to
    ''' 1 on steps where the victim link does not transmit, which ends the current burst.
    ''' </summary>
    Public FirstEventInBurst() As Integer = {1, 1, 1, 1}


    ''' <summary>
    ''' A 1 means the next non-negative margin opens a new gap; set back to 1 on every
    ''' negative-margin step.
    ''' </summary>
    Public FirstEventIngap() As Integer = {1, 1, 1, 1}
    Public NumberOfGaps(3) As Integer
    Public LengthGap(3) As Integer 'current length of the gap
    Public MinLengthGap(3) As Integer
    Public MaxLengthGap(3) As Integer
    ''' <summary>
    ''' Adds one for every step with a non-negative margin, so it is the summed length of all gaps,
    ''' including a gap still open at the end.
    ''' </summary>
    Public TotalGaps(3) As Integer 'total length of all gaps


    ''' <summary>
    ''' Starts at 999 so that the first real margin replaces it.
    ''' </summary>
    Public MarginMin() As Double = {999, 999, 999, 999} 'Margin min for N/I D/I Eb/No Io A/N ratio


    Public Criterion(3) As Double
    Public IoCrit As Double
    ''' <summary>
    ''' The value -999 disables the extra critical-event count in UpdateInterferenceStatistic4.
    ''' </summary>
    Public AdditionalIoCrit As Double = -999
    'these variables are counters for cahrachterisation of interference event epochs
    Public VTVRVisibility As Integer
    Public VTVRContact As Integer
    Public ITIRVisibility As Integer
    Public ITVRVisibility As Integer
    Public VTVRContactITVRvisible As Integer
    Public ITIRContact As Integer
    Public VTITVRContact As Integer
    Public ITVRExcessInterference As Integer
    Public TotalInterferenceEvents As Integer
    ''' <summary>
    ''' Counts steps where a complete link exists; setXrange and getStartX use only the extremes
    ''' when this is above zero.
    ''' </summary>
    Public NumberOfInterferenceEvents As Integer


    ''' <summary>
    ''' Each series gets one entry per step with victim transmission, and only when isCompleteTS is
    ''' set; IoList and NoIoList always have equal lengths, while the ratio lists are shorter or
    ''' empty for one-way, IFIC or carrier-only victims.
    ''' </summary>
    Public IoList As New List(Of Single)

    ''' <summary>
    ''' Minimums start at 600 and maximums at -600 so the first complete-link step replaces them;
    ''' setXrange treats a maximum still at -600 as never updated.
    ''' </summary>
    Public Iomin As Single = 600
    Public Iomax As Single = -600
    Public NoIoList As New List(Of Single)
    Public NoIomin As Single = 600
    Public NoIomax As Single = -600
    Public CIList As New List(Of Single)
    Public CImin As Single = 600
    Public CImax As Single = -600
    Public EsNoIoList As New List(Of Single)
    Public EsNoIomin As Single = 600
    Public EsNoIomax As Single = -600
    Public CaNIList As New List(Of Single)
    Public CaNImin As Single = 600
    Public CaNImax As Single = -600
    Public CI363List As New List(Of Single)


    Public epfdList As New List(Of Single)
    ''' <summary>
    ''' Set by the constructor only for GSO victims that are aggregated or face a single interferer;
    ''' it gates updateEPFD and OutputEPFD.
    ''' </summary>
    Public epfdflag As Boolean = False
    Public epfdUnitMeasure As String

    ''' <summary>
    ''' Each entry is a pair {burst length in steps, number of bursts of that length}, built by
    ''' UpdateBurst.
    ''' </summary>
    Public BurstNoIo As List(Of Integer()) = New List(Of Integer())
    Public BurstCI As List(Of Integer()) = New List(Of Integer())
    Public BurstEsNoIo As List(Of Integer()) = New List(Of Integer())
    Public BurstCaNI As List(Of Integer()) = New List(Of Integer())


    ''' <summary>
    ''' A slot becomes True the first time its metric's margin goes negative and is not cleared
    ''' anywhere in this class; only slots 0 to 3 are written.
    ''' </summary>
    Public ExcessInterferenceStatus(4) As Boolean
    Public NumberofExcessOccurrance As Integer = 0
    ''' <summary>
    ''' Holds summed linear power per FDP step; the constructor resizes it when the victim uses FDP.
    ''' </summary>
    Public IoFDP(1) As Double
    Public NumberOfPars As Integer = 0
    

    Public Statistics363 As List(Of Double()) = New List(Of Double()) 'add 05/11/2019

    ''' <summary>
    ''' Width of every CDF window in the metric's units; setXrange only ever widens it, in multiples
    ''' of 100.
    ''' </summary>
    Public xRange As Single = 100

    Public ITGainHistogramFlag As Boolean = False
    Public ITGainHistogramResolution As Double = 1
    ''' <summary>
    ''' Each entry is {bin centre, count}; the bins are built by InitITGainHistogram.
    ''' </summary>
    Public ITGainHistogram As List(Of Double()) = New List(Of Double())

    Public ElevationHistogramFlag As Boolean = False
    Public ElevationHistogramResolution As Double = 1
    ''' <summary>
    ''' Each entry is {bin upper edge, count}; the bins are built by InitElevationHistogram.
    ''' </summary>
    Public ElevationHistogram As List(Of Double()) = New List(Of Double())

    Public PFDvsElevationPlotVTVRflag As Boolean = False
    Public PFDvsElevationPlotITVRflag As Boolean = False
    Public PFDunitmeasure As String
    ''' <summary>
    ''' Each entry is {elevation, PFD}, with one point appended per qualifying step.
    ''' </summary>
    Public PFDvsElevationPlotVTVR As List(Of Double()) = New List(Of Double())
    Public PFDvsElevationPlotITVR As List(Of Double()) = New List(Of Double())

    ''' <summary>
    ''' Margins per Io criterion, taken from a CDF normalised by simulationStep; the CT list below
    ''' uses VTVRContact instead.
    ''' </summary>
    Public MarginIoCriteriaST As New List(Of Double)


    Public MarginIoCriteriaCT As New List(Of Double)


    ''' <summary>
    ''' _index is an interferer index when _isAggregated is False and a subset index when
    ''' _isAggregated and _isSubset are both True; the same InterfIndex then selects the metric
    ''' source in every update.
    ''' </summary>
    Public Sub New(ByVal SimulationObj As SimulationCls, _isAggregated As Boolean, _isSubset As Boolean, _index As Integer, _isCompleteTS As Boolean, ByVal _Suffix As String)
        ' ResultsStatistics(0) To (3) interference metrics: Margin Io Min, Io Min,
        'Io Max, Margin T/I Min, T/I Min, T/I max;
        'Margin E/NIo min, E/NIo Min, E/NIo max, Margin C/NI MIn, C/NI Min, C/NI Max
        isAggregated = _isAggregated
        isSubset = _isSubset
        InterfIndex = _index
        isCompleteTS = _isCompleteTS
        OutputFileSuffix = _Suffix

        ' A subset copies its interferer indexes, IDs and ID from SubsetMetricsList, while the
        ' whole aggregate lists interferers 0 to NumberofInterferer - 1.
        If isAggregated Then
            If Not isSubset Then
                For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                    InterferersIndexList.Add(i)
                    InterferersIDList.Add(SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerID)
                Next
            Else
                For i = 0 To SimulationObj.SystemObj.SubsetMetricsList(InterfIndex).InterferersIndexList.Count - 1
                    InterferersIndexList.Add(SimulationObj.SystemObj.SubsetMetricsList(InterfIndex).InterferersIndexList(i))
                    InterferersIDList.Add(SimulationObj.SystemObj.SubsetMetricsList(InterfIndex).InterferersIDList(i))
                Next
                SubsetID = SimulationObj.SystemObj.SubsetMetricsList(InterfIndex).SubsetID
            End If

        Else
            InterfererID = SimulationObj.SystemObj.ITVRLink(InterfIndex).Transmitter.PlayerID
        End If


        SetupName = SimulationObj.SetupName
        OutputFolderPath = SimulationObj.OutputFolderPath
        SetupFolderPath = SimulationObj.SetupFolderPath
        TimeStep = SimulationObj.SimulationStep
        isOneWayVictim = SimulationObj.SystemObj.VTVRLink.isOneWay
        isIFICVictim = SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag
        isCarrierOnly = SimulationObj.SystemObj.VTVRLink.isCarrierOnly
        NumberOfStep = SimulationObj.NumberOfStep

        ' This order fixes the meaning of every four-slot margin array and of cumulProb rows 2 to
        ' 9.
        Criterion = {SimulationObj.SystemObj.NoverICrit, SimulationObj.SystemObj.DoverICrit, SimulationObj.SystemObj.EboverNoIoCrit, SimulationObj.SystemObj.CoverNICrit}
        IoCrit = SimulationObj.SystemObj.IoCrit

        ' Initializations for FDP
        If SimulationObj.SystemObj.VTVRLink.Receiver.FSSFDP Then
            ' Only slots 0 to FDPStepNumber - 1 are zeroed here and summed in UpdateStatistics.
            ReDim IoFDP(SimulationObj.SystemObj.VTVRLink.Receiver.FDPStepNumber)
            For i = 0 To SimulationObj.SystemObj.VTVRLink.Receiver.FDPStepNumber - 1
                IoFDP(i) = 0
            Next
        End If

        ' Initialisations for EPFD GSO on-ground
        If SimulationObj.SystemObj.VTVRLink.Receiver.isGSOlink Then
            ' With several interferers, only aggregated objects collect EPFD; the unit is always
            ' taken from interferer 0's transmitter.
            If isAggregated Then epfdflag = True
            If Not isAggregated And SimulationObj.SystemObj.NumberofInterferer = 1 Then epfdflag = True
            If epfdflag Then epfdUnitMeasure = SimulationObj.SystemObj.ITVRLink(0).Transmitter.EPFDunitMeasure
        End If

    End Sub

    ''' <summary>
    ''' Enables the IT gain histogram; resolution must be positive, because it divides the fixed 120
    ''' span into bins.
    ''' </summary>
    Public Sub InitITGainHistogram(ByVal resolution As Double)


        ITGainHistogramFlag = True
        ITGainHistogramResolution = resolution
        ' Bin centres start at -20; with resolution 1 this gives 120 bins centred at -20, -19 up
        ' to 99.
        For i = 0 To CInt(120 / ITGainHistogramResolution) - 1
            ITGainHistogram.Add({i * ITGainHistogramResolution - 20, 0})
        Next

    End Sub

    ''' <summary>
    ''' Enables the victim elevation histogram over 0 to 90 in steps of resolution, which must be
    ''' positive.
    ''' </summary>
    Public Sub InitElevationHistogram(ByVal resolution As Double)


        ElevationHistogramFlag = True
        ElevationHistogramResolution = resolution
        ' Each value stored is a bin's upper edge; with resolution 1 the edges are 1 to 90, so the
        ' first bin covers (0, 1].
        For i = 1 To CInt(90 / ElevationHistogramResolution)
            ElevationHistogram.Add({i * ElevationHistogramResolution, 0})
        Next

    End Sub

    ''' <summary>
    ''' Only objects built with InterfIndex 0 can record the victim-link curve; any earth-station
    ''' victim records the interferer-to-victim curve.
    ''' </summary>
    Public Sub InitpfdvsElevationplot(ByVal systemObj As SystemCls)
        'the pfd vs elevation plot is requested if:
        '1)The VTVR Link is involved in the link and the single TS metrics for the victim are requested
        '2)The victim Is an earth station
        If InterfIndex = 0 Then
            ' The victim curve also requires a two-way link and a receiver that is not IFIC.
            If systemObj.VTVRLink.Receiver.PlayerType = "ES" And Not systemObj.VTVRLink.isOneWay And Not systemObj.VTVRLink.Receiver.IFICflag Then
                PFDvsElevationPlotVTVRflag = True
            End If
        End If

        If systemObj.VTVRLink.Receiver.PlayerType = "ES" Then
            PFDvsElevationPlotITVRflag = True
        End If
        ' Only the unit label depends on the transmitted frequency; the stored PFD values are read
        ' unchanged from the links.
        If systemObj.VTVRLink.TransmittedFrequency < 10 Then PFDunitmeasure = "[dBW/m2/4kHz]"
        If systemObj.VTVRLink.TransmittedFrequency >= 10 Then PFDunitmeasure = "[dBW/m2/MHz]"
    End Sub

    ''' <summary>
    ''' Must be called once per simulation step, after SystemObj holds that step's link metrics;
    ''' without victim transmission the metrics stay at Io -999 and ratios 999.
    ''' </summary>
    Public Sub UpdateStatistics(ByRef SystemObj As SystemCls)
        Dim CompleteLinkflag As Boolean = False
        Dim Io As Double = -999
        Dim NoverI As Double = 999
        Dim DoverI As Double = 999
        Dim EboverNoIo As Double = 999
        Dim CoverNI As Double = 999
        Dim Margin(3) As Double

        ' The metrics and margins are read only when the victim link transmits; otherwise Margin
        ' stays at zero and is never used.
        If SystemObj.VTVRLink.LinkTransmission Then


            If Not isAggregated Then
                Io = SystemObj.ITVRLink(InterfIndex).Io
                NoverI = SystemObj.ITVRLink(InterfIndex).NoverI
                DoverI = SystemObj.ITVRLink(InterfIndex).DoverI
                EboverNoIo = SystemObj.ITVRLink(InterfIndex).EboverNoIo
                CoverNI = SystemObj.ITVRLink(InterfIndex).CoverNI
            ElseIf Not isSubset Then
                Io = SystemObj.AggregatedMetrics.Io
                NoverI = SystemObj.AggregatedMetrics.NoverI
                DoverI = SystemObj.AggregatedMetrics.DoverI
                EboverNoIo = SystemObj.AggregatedMetrics.EboverNoIo
                CoverNI = SystemObj.AggregatedMetrics.CoverNI
            Else
                Io = SystemObj.SubsetMetricsList(InterfIndex).Io
                NoverI = SystemObj.SubsetMetricsList(InterfIndex).NoverI
                DoverI = SystemObj.SubsetMetricsList(InterfIndex).DoverI
                EboverNoIo = SystemObj.SubsetMetricsList(InterfIndex).EboverNoIo
                CoverNI = SystemObj.SubsetMetricsList(InterfIndex).CoverNI
            End If
            ' A negative margin means the metric fell below its criterion; for example N/I of 8
            ' against a criterion of 10 gives -2.
            Margin(0) = NoverI - Criterion(0)
            Margin(1) = DoverI - Criterion(1)
            Margin(2) = EboverNoIo - Criterion(2)
            Margin(3) = CoverNI - Criterion(3)

        End If

        ' These counters are updated on every step, whether or not the victim transmits.
        If SystemObj.VTVRLink.LinkVisibility Then VTVRVisibility += 1 'metrics on the whole WP4 geometry
        If SystemObj.VTVRLink.LinkTransmission Then VTVRContact += 1
        If Not isAggregated Then
            If SystemObj.ITIRLink(InterfIndex).LinkVisibility Then ITIRVisibility += 1
            If SystemObj.ITIRLink(InterfIndex).LinkTransmission Then ITIRContact += 1
            If SystemObj.ITVRLink(InterfIndex).LinkVisibility Then ITVRVisibility += 1
            If SystemObj.VTVRLink.LinkTransmission And SystemObj.ITVRLink(InterfIndex).LinkVisibility Then VTVRContactITVRvisible += 1
            ' A complete link needs the victim transmitting, the interferer visible to the victim
            ' receiver, and the interferer's own link transmitting; only then are events and Io
            ' excess counted.
            If SystemObj.VTVRLink.LinkTransmission And SystemObj.ITVRLink(InterfIndex).LinkVisibility And SystemObj.ITIRLink(InterfIndex).LinkTransmission Then
                VTITVRContact += 1 'metrics on the points in which a valid link can exist
                TotalInterferenceEvents += SystemObj.ITVRLink(InterfIndex).InterferenceEvents

                If Io > IoCrit Then ITVRExcessInterference += 1
                CompleteLinkflag = True 'a link is established
            End If
        Else
            ' For aggregates, a step counts as complete when any single listed interferer
            ' satisfies the three link conditions.
            For i = 0 To InterferersIndexList.Count - 1
                If SystemObj.VTVRLink.LinkTransmission And SystemObj.ITVRLink(InterferersIndexList(i)).LinkVisibility And SystemObj.ITIRLink(InterferersIndexList(i)).LinkTransmission Then
                    CompleteLinkflag = True 'a link is established
                End If
            Next
        End If


        ' Every path that sets CompleteLinkflag also needs victim transmission, so this count
        ' never exceeds VTVRContact.
        If CompleteLinkflag Then NumberOfInterferenceEvents += 1

        ' EPFD is sampled only on complete-link steps, so epfdList can be shorter than the Io
        ' series.
        If CompleteLinkflag And epfdflag Then
            updateEPFD(SystemObj)
        End If

        If SystemObj.VTVRLink.LinkTransmission Then

            ' Burst and gap tracking sees only transmitting steps; non-transmitting steps reset
            ' FirstEventInBurst in the Else branch below.
            UpdateInterferenceStatistic4(Margin)


            ' Series are appended on every transmitting step, not only complete-link ones, so
            ' GenerateExcessHistograms can index them by transmitting order.
            If isCompleteTS Then
                IoList.Add(Io)
                NoIoList.Add(NoverI)
                If Not isOneWayVictim And Not isIFICVictim Then
                    If Not isCarrierOnly Then
                        CIList.Add(DoverI)
                        EsNoIoList.Add(EboverNoIo)
                    End If
                    CaNIList.Add(CoverNI)
                End If
            End If

            ' The 363 D/I value is read from the same source chosen for the other metrics.
            If SystemObj.Mode363 Then
                If Not isAggregated Then
                    CI363List.Add(SystemObj.ITVRLink(InterfIndex).DoverI363)
                End If
                If isAggregated And Not isSubset Then
                    CI363List.Add(SystemObj.AggregatedMetrics.DoverI363)
                End If
                If isAggregated And isSubset Then
                    CI363List.Add(SystemObj.SubsetMetricsList(InterfIndex).DoverI363)
                End If
            End If


            ' A step counts once if any of the four margins is negative; GenerateExcessHistograms
            ' skips all work when this stays zero.
            If Margin(0) < 0 Or Margin(1) < 0 Or Margin(2) < 0 Or Margin(3) < 0 Then NumberofExcessOccurrance += 1

            ' The extremes used by setXrange and getStartX come only from complete-link steps,
            ' even though the series hold every transmitting step.
            If CompleteLinkflag Then
                If Io < Iomin Then Iomin = Io
                If Io > Iomax Then Iomax = Io
                If NoverI < NoIomin Then NoIomin = NoverI
                If NoverI > NoIomax Then NoIomax = NoverI

                If DoverI < CImin Then CImin = DoverI
                If DoverI > CImax Then CImax = DoverI
                If EboverNoIo < EsNoIomin Then EsNoIomin = EboverNoIo
                If EboverNoIo > EsNoIomax Then EsNoIomax = EboverNoIo
                If CoverNI < CaNImin Then CaNImin = CoverNI
                If CoverNI > CaNImax Then CaNImax = CoverNI
            End If
        Else
            ' Losing victim transmission ends any open burst, but the gap state is kept, so a gap
            ' can continue across such steps.
            FirstEventInBurst(0) = 1
            FirstEventInBurst(1) = 1
            FirstEventInBurst(2) = 1
            FirstEventInBurst(3) = 1
        End If

        'here we fill the IoFDP vector: for simulator's convenience it is added here regardless of Io > Io_crit
        If SystemObj.InterferenceEventFlag Then
            ' Each step's FDP level is converted from dB to linear before summing; for example
            ' -150 dB adds 1E-15.
            If SystemObj.VTVRLink.Receiver.FSSFDP Then
                For i = 0 To SystemObj.VTVRLink.Receiver.FDPStepNumber - 1
                    If Not isAggregated Then
                        ' A single-interferer object reads the FDP levels of its own ITVR link.
                        IoFDP(i) += (10 ^ (SystemObj.ITVRLink(InterfIndex).IoFDP(i) / 10))

                    End If
                    If isAggregated And Not isSubset Then
                        IoFDP(i) += (10 ^ (SystemObj.AggregatedMetrics.IoFDP(i) / 10))
                    End If
                    If isAggregated And isSubset Then
                        IoFDP(i) += (10 ^ (SystemObj.SubsetMetricsList(InterfIndex).IoFDP(i) / 10))
                    End If

                Next

            End If
        End If
       
        ' Each optional output runs only if its Init method or flag enabled it before stepping.
        If ITGainHistogramFlag Then
            UpdateITHistogram(SystemObj)
        End If
        If ElevationHistogramFlag Then
            UpdateElevationHistogram(SystemObj)
        End If
        If PFDvsElevationPlotVTVRflag Or PFDvsElevationPlotITVRflag Then
            UpdatePFDvsElevationPlot(SystemObj)

        End If
    End Sub

    ''' <summary>
    ''' Tracks, for each margin, its minimum, the count of negative steps, and burst and gap counts
    ''' with their shortest and longest lengths. Trace for N/I margins -1, -1, +1, -1: step 1 opens
    ''' burst 1 (min and max 1); step 2 grows it to 2 (min and max 2, because min follows the first
    ''' burst); step 3 opens gap 1 of length 1; step 4 opens burst 2.
    ''' </summary>
    Private Sub UpdateInterferenceStatistic4(ByVal Margin() As Double)
        Dim NumberOfIndex As Integer ' the number of parameters to evaluate is 1 or 4

        ' One-way and IFIC victims only have a meaningful N/I margin, so only slot 0 is tracked
        ' for them.
        If Not isOneWayVictim And Not isIFICVictim Then NumberOfIndex = 4
        If isOneWayVictim Or isIFICVictim Then NumberOfIndex = 1

        For i = 0 To NumberOfIndex - 1
            ' Update the margin statistics instead of the Cumul. density function for each parameter

            ' minimum margin
            If Margin(i) < MarginMin(i) Then MarginMin(i) = Margin(i)

            ' Statistics related to Total Number of events Margin < 0, if Margin >= 0 statistics on bursts & gaps
            If Margin(i) < 0 Then
                ' Any negative margin closes the current gap, so the next non-negative step starts
                ' a new one.
                TotalEvents(i) += 1  'update number of events with Margin < 0
                ExcessInterferenceStatus(i) = True
                ' reset FirstEventIngap to 1
                FirstEventIngap(i) = 1

                ' A new burst first checks the previous burst's length against the minimum, then
                ' restarts the length at 1.
                If FirstEventInBurst(i) = 1 Then
                    ' this is the first event of a new burst and not the end of a gap
                    NumberOfBurst(i) += 1
                    ' The first burst sets both extremes to 1; later bursts only lower the
                    ' minimum.
                    If NumberOfBurst(i) = 1 Then
                        MinLengthBurst(i) = 1 'this must be an integer
                        MaxLengthBurst(i) = 1   'this must be an integer
                    Else
                        If LengthBurst(i) < MinLengthBurst(i) Then MinLengthBurst(i) = LengthBurst(i)
                    End If

                    LengthBurst(i) = 1   'reset Length burst to 1 = first event in the new burst
                    FirstEventInBurst(i) = 0 ' reset FirstEventInBust to 0
                Else
                    ' this is not the first event of a new burst
                    LengthBurst(i) += 1 ' increase the length of the event by 1
                    If LengthBurst(i) > MaxLengthBurst(i) Then MaxLengthBurst(i) = LengthBurst(i) 'save it as MAx if you reach a new MAx length
                    ' While only one burst exists, its running length is also its minimum, so the
                    ' minimum grows with it.
                    If NumberOfBurst(i) = 1 Then MinLengthBurst(i) += 1
                End If

            Else 'Margin(i) >= 0 end of a burst

                'save event length if it is less than a previous event
                If LengthBurst(i) < MinLengthBurst(i) Then MinLengthBurst(i) = LengthBurst(i)
                ' A non-negative margin ends the burst, so the next negative step opens a new one.
                FirstEventInBurst(i) = 1 ' reset FirstEventInBurst to 1
                TotalGaps(i) += 1 'increase total gap length


                ' Same pattern as bursts: the first gap sets the extremes to 1, and later gaps
                ' lower the minimum when their earlier length is shorter.
                If FirstEventIngap(i) = 1 Then
                    'this is the end of the first gap
                    NumberOfGaps(i) += 1
                    If NumberOfGaps(i) = 1 Then
                        MinLengthGap(i) = 1    'set MinLength Gap for the first time
                        MaxLengthGap(i) = 1  'set MaxLength Gap for the first time
                    Else
                        If LengthGap(i) < MinLengthGap(i) Then MinLengthGap(i) = LengthGap(i)
                    End If

                    LengthGap(i) = 1    'reset Lenght Gap to 1 = first event in the new gap
                    FirstEventIngap(i) = 0
                Else


                    'note that the last part of the gap cannot be considered since length is incomplete
                    ' a gap is considered as not closed until the beginning of a new burst--> 
                    ' also not closed gaps' length at last step is counted in the statistics
                    LengthGap(i) += 1

                    If LengthGap(i) > MaxLengthGap(i) Then MaxLengthGap(i) = LengthGap(i)
                    ' While only one gap exists, the minimum follows its running length.
                    If NumberOfGaps(i) = 1 Then
                        MinLengthGap(i) += 1
                    End If

                End If
            End If

        Next

        ' this is only related to critical event (i.e. Go after -DPD)
        If AdditionalIoCrit > -999 Then
            ' Runs only when AdditionalIoCrit has been set above -999, and counts steps where the
            ' shifted N/I margin is negative.
            If Margin(0) - IoCrit + AdditionalIoCrit < 0 Then AdditionalCritEvent += 1
        End If

    End Sub

    ''' <summary>
    ''' Appends one EPFD value in dB per complete-link step; aggregate and subset values are stored
    ''' as they are, while a single interferer's linear value is converted.
    ''' </summary>
    Private Sub updateEPFD(ByVal SystemObj As SystemCls)

        If isSubset Then epfdList.Add(SystemObj.SubsetMetricsList(InterfIndex).epfd)
        If isAggregated And Not isSubset Then epfdList.Add(SystemObj.AggregatedMetrics.epfd)
        If Not isSubset And Not isAggregated Then
            ' For example, a linear EPFD of 1E-15 becomes -150.
            epfdList.Add(10 * Math.Log10(SystemObj.ITVRLink(InterfIndex).epfdLinear))

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds burst-length histograms from the per-step victim status list, where a value of 2 or
    ''' more marks an excess step. Precondition: the number of such entries must not exceed the
    ''' stored series, because the l-th excess step reads the l-th stored value.
    ''' </summary>
    Public Sub GenerateExcessHistograms(ByVal VTVRLinkStatus As List(Of Byte))
        ' number of metrics is 4 [Margin N/I, Margin D/I, Margin E/No_Io, C/N_I], whether isCompleteTS 

        If isCompleteTS Then
            Dim burstlengthNoIo As Integer = 0, burstLengthCI As Integer = 0, burstLengthEsNoIo As Integer = 0, burstLengthCaNI As Integer = 0
            Dim l As Integer
            Dim NoIo, CI, EsNoIo, CaNI As Double
            Dim PrevEventIndex As Integer = -1
            Dim CurrEventIndex As Integer = 0

            ' l counts excess steps seen so far and indexes the stored series.
            If NumberofExcessOccurrance <> 0 Then
                l = -1
                ' Trace for status 0, 2, 2, 0, 2: k=1 gives index 2 against previous -1, so a new
                ' event starts; k=2 gives index 3 against 2, so the event continues; k=4 gives
                ' index 5 against 3, so the first event's bursts are flushed before counting the
                ' new one.
                For k = 0 To VTVRLinkStatus.Count - 1
                    CurrEventIndex = k + 1
                    ' Metrics excluded for this victim type use 999, which never meets a
                    ' criterion, so their burst counters stay zero.
                    If VTVRLinkStatus(k) >= 2 Then '2 excess interference
                        l += 1
                        NoIo = NoIoList(l)
                        If Not isOneWayVictim And Not isIFICVictim Then
                            If Not isCarrierOnly Then
                                CI = CIList(l)
                                EsNoIo = EsNoIoList(l)
                            Else
                                CI = 999
                                EsNoIo = 999
                            End If
                            CaNI = CaNIList(l)
                        Else
                            CI = 999
                            EsNoIo = 999
                            CaNI = 999
                        End If
                        ' Consecutive excess steps form one event; inside it, each metric counts
                        ' every step where it is at or below its criterion.
                        If CurrEventIndex - PrevEventIndex = 1 Then
                            'this is not a new event, but the same interference event passing to the next time step
                            If NoIo <= Criterion(0) Then burstlengthNoIo += 1
                            If CI <= Criterion(1) Then burstLengthCI += 1
                            If EsNoIo <= Criterion(2) Then burstLengthEsNoIo += 1
                            If CaNI <= Criterion(3) Then burstLengthCaNI += 1
                        Else 'a new interference event.

                            ' A new event first stores the finished event's nonzero burst lengths,
                            ' then resets and counts the current step.
                            If burstlengthNoIo <> 0 Then UpdateBurst(burstlengthNoIo, BurstNoIo)
                            If burstLengthCI <> 0 Then UpdateBurst(burstLengthCI, BurstCI)
                            If burstLengthEsNoIo <> 0 Then UpdateBurst(burstLengthEsNoIo, BurstEsNoIo)
                            If burstLengthCaNI <> 0 Then UpdateBurst(burstLengthCaNI, BurstCaNI)
                            burstLengthCI = 0
                            burstLengthEsNoIo = 0
                            burstLengthCaNI = 0
                            burstlengthNoIo = 0
                            If NoIo <= Criterion(0) Then burstlengthNoIo += 1
                            If CI <= Criterion(1) Then burstLengthCI += 1
                            If EsNoIo <= Criterion(2) Then burstLengthEsNoIo += 1
                            If CaNI <= Criterion(3) Then burstLengthCaNI += 1

                        End If

                        PrevEventIndex = CurrEventIndex
                    End If

                Next
                ' The last event is flushed after the loop because no further event closes it.
                If burstlengthNoIo <> 0 Then UpdateBurst(burstlengthNoIo, BurstNoIo)
                If burstLengthCI <> 0 Then UpdateBurst(burstLengthCI, BurstCI)
                If burstLengthEsNoIo <> 0 Then UpdateBurst(burstLengthEsNoIo, BurstEsNoIo)
                If burstLengthCaNI <> 0 Then UpdateBurst(burstLengthCaNI, BurstCaNI)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Keeps a histogram of burst lengths as {length, count} pairs; for example lengths 3, 3 and 5
    ''' give {3, 2} and {5, 1}. Lengths of zero or below are ignored.
    ''' </summary>
    Private Sub UpdateBurst(ByVal BurstLength As Integer, ByRef burst As List(Of Integer()))
        Dim i As Integer = 0, TempFlag As Boolean = False
        If BurstLength > 0 Then
            TempFlag = False

            If burst.Count > 0 Then
                For i = 0 To burst.Count - 1
                    'check if related vector does not contain the burstlenght

                    If burst(i)(0) = BurstLength Then
                        ' A length is added only when it is absent, so at most one entry can
                        ' match.
                        burst(i)(1) += 1   'increase counter accordingly
                        TempFlag = True  'burst length is already present in the vector
                    End If
                Next
            End If

            ' if BurstLength is not present, add an element to the array

            If Not TempFlag Then
                ' The pair order follows first appearance and is not sorted.
                burst.Add({BurstLength, 1})
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds CDFs for Io and the four margins over one shared window and passes them to
    ''' PrintInterferenceCDF. cumulProb rows go in pairs: 0-1 Io, 2-3 N/I margin, 4-5 D/I margin,
    ''' 6-7 Eb/NoIo margin, 8-9 C/NI margin. Rows for metrics excluded by the victim type stay zero.
    ''' </summary>
    Public Sub ComputeInterferenceCDFAndPrint(ByVal binSize As Single, ByVal referenceBW As Single, ByVal OnDemand As Boolean)
        If isCompleteTS Then
            Dim NumArr As Integer
            ' A zero binSize becomes 1 so the bin count can be computed.
            If binSize = 0 Then binSize = 1
            ' xRange must be final before the bin count and every getStartX call below use it.
            setXrange()
            ' For example, xRange 200 with binSize 0.5 gives 400 bins.
            NumArr = xRange / binSize
            Dim cumulProb(9, NumArr - 1) As Double
            Dim startx As Single

            Dim cume1(1) As Single
            Dim cume2(1) As Single

            cume1 = New Single(NumArr - 1) {}
            cume2 = New Single(NumArr - 1) {}

            'here the CDF are not scaled according to the VTVR track duration

            startx = getStartX("Io", False)
            MathModule.GenerateCDF(IoList, cume1, cume2, binSize, NumArr, startx, 1.0, False)
            For i = 0 To NumArr - 1
                ' Only the Io x column is offset, by referenceBW minus 30; the margin rows are
                ' passed unshifted.
                cumulProb(0, i) = cume1(i) + referenceBW - 30
                cumulProb(1, i) = cume2(i)
            Next

            startx = getStartX("NoIo", True)
            ' Subtracting the criterion turns each stored ratio into a margin, matching the
            ' isMargin window from getStartX.
            MathModule.GenerateCDF(ListAddValue(NoIoList, -Criterion(0)), cume1, cume2, binSize, NumArr, startx, 1.0, True)
            For i = 0 To NumArr - 1
                cumulProb(2, i) = cume1(i)
                cumulProb(3, i) = cume2(i)

            Next
            ' The D/I and Eb/NoIo series are empty for these victim types, so their rows are
            ' skipped.
            If Not isOneWayVictim And Not isIFICVictim And Not isCarrierOnly Then
                startx = getStartX("CI", True)
                MathModule.GenerateCDF(ListAddValue(CIList, -Criterion(1)), cume1, cume2, binSize, NumArr, startx, 1.0, True)
                For i = 0 To NumArr - 1
                    cumulProb(4, i) = cume1(i)
                    cumulProb(5, i) = cume2(i)
                Next
            End If

            If Not isOneWayVictim And Not isIFICVictim And Not isCarrierOnly Then
                startx = getStartX("EsNoIo", True)


                MathModule.GenerateCDF(ListAddValue(EsNoIoList, -Criterion(2)), cume1, cume2, binSize, NumArr, startx, 1.0, True)
                For i = 0 To NumArr - 1
                    cumulProb(6, i) = cume1(i)
                    cumulProb(7, i) = cume2(i)
                Next
            End If
            If Not isOneWayVictim And Not isIFICVictim Then
                startx = getStartX("CaNI", True)
                MathModule.GenerateCDF(ListAddValue(CaNIList, -Criterion(3)), cume1, cume2, binSize, NumArr, startx, 1.0, True)
                For i = 0 To NumArr - 1
                    cumulProb(8, i) = cume1(i)
                    cumulProb(9, i) = cume2(i)
                Next
            End If

            ' At this point of the software development for every metrics we use an equivalent margin. 
            PrintInterferenceCDF(cumulProb, NumArr, binSize, referenceBW, Me, OnDemand)

        End If
    End Sub

    ''' <summary>
    ''' IoCriterionList rows hold a threshold in column 1 and an availability percentage in column
    ''' 2. One margin per row is appended to MarginIoCriteriaCT and to MarginIoCriteriaST, in row
    ''' order.
    ''' </summary>
    Public Sub ComputeInterferenceDensityMargin(ByVal IoCriterionList As List(Of String()), ByVal referenceBW As Single, ByVal simulationStep As Integer)
        ' Any exception is caught and discarded, so the two margin lists can end up shorter than
        ' IoCriterionList.
        Try
            If isCompleteTS Then
                Dim binsize As Single = 0.1
                setXrange()
                Dim ArrSize As Integer = xRange / binsize
                Dim cume1(1) As Single
                Dim cume2(1) As Single
                Dim startx As Single

                cume1 = New Single(ArrSize - 1) {}
                cume2 = New Single(ArrSize - 1) {}
                startx = getStartX("Io", False)
                ' computation Io margin over continuous time series taking into account the time-availability
                MathModule.GenerateCDF(IoList, cume1, cume2, binsize, ArrSize, startx, VTVRContact, False)  'here IoList is converted to a CDF
                ' The first CDF is normalised by VTVRContact, the count of transmitting steps, and
                ' the second by simulationStep.
                Dim IoThreshold As Single
                Dim Availability As Single
                For i = 0 To IoCriterionList.Count - 1
                    'note that availability here is given in percentage
                    IoThreshold = getDBLfromTEXT(IoCriterionList(i)(1))
                    ' For example, an availability of "99.9" becomes 0.999.
                    Availability = getDBLfromTEXT(IoCriterionList(i)(2)) / 100
                    MarginIoCriteriaCT.Add(getCDFMargin(IoThreshold, Availability, cume1, cume2, referenceBW))

                Next
                ' computation Io margin over simulated time series
                MathModule.GenerateCDF(IoList, cume1, cume2, binsize, ArrSize, startx, simulationStep, False)  'here IoList is converted to a CDF
                ' The same criteria are read again against the second CDF, so both lists line up
                ' with IoCriterionList.
                For i = 0 To IoCriterionList.Count - 1
                    'note that availability here is given in percentage
                    IoThreshold = getDBLfromTEXT(IoCriterionList(i)(1))
                    Availability = getDBLfromTEXT(IoCriterionList(i)(2)) / 100
                    MarginIoCriteriaST.Add(getCDFMargin(IoThreshold, Availability, cume1, cume2, referenceBW))
                Next


            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores raw-value CDFs (not margins) with fixed 0.1 bins through PrintStoredCDF, using the
    ''' same row layout as ComputeInterferenceCDFAndPrint.
    ''' </summary>
    Public Sub StoreInterferenceCDF()
        If isCompleteTS Then
            Dim binSize As Single
            Dim NumArr As Integer
            binSize = 0.1
            ' No setXrange call is made here, so xRange keeps its last value, 100 unless setXrange
            ' has already widened it.
            NumArr = xRange / binSize
            Dim cumulProb(9, NumArr - 1) As Double
            Dim startx As Single

            Dim cume1(1) As Single
            Dim cume2(1) As Single

            cume1 = New Single(NumArr - 1) {}
            cume2 = New Single(NumArr - 1) {}

            'here the CDF are not scaled according to the VTVR track duration

            startx = getStartX("Io", False)
            MathModule.GenerateCDF(IoList, cume1, cume2, binSize, NumArr, startx, 1.0, False)
            For i = 0 To NumArr - 1
                cumulProb(0, i) = cume1(i)
                cumulProb(1, i) = cume2(i)
            Next

            startx = getStartX("NoIo", False)
            ' The raw N/I series is used here, without subtracting the criterion.
            MathModule.GenerateCDF(NoIoList, cume1, cume2, binSize, NumArr, startx, 1.0, True)
            For i = 0 To NumArr - 1
                cumulProb(2, i) = cume1(i)
                cumulProb(3, i) = cume2(i)
            Next
            If Not isOneWayVictim And Not isIFICVictim And Not isCarrierOnly Then
                startx = getStartX("CI", False)
                MathModule.GenerateCDF(CIList, cume1, cume2, binSize, NumArr, startx, 1.0, True)
                For i = 0 To NumArr - 1
                    cumulProb(4, i) = cume1(i)
                    cumulProb(5, i) = cume2(i)
                Next
            End If
            If Not isOneWayVictim And Not isIFICVictim And Not isCarrierOnly Then
                startx = getStartX("EsNoIo", False)
                MathModule.GenerateCDF(EsNoIoList, cume1, cume2, binSize, NumArr, startx, 1.0, True)
                For i = 0 To NumArr - 1
                    cumulProb(6, i) = cume1(i)
                    cumulProb(7, i) = cume2(i)
                Next
            End If

            If Not isOneWayVictim And Not isIFICVictim Then
                startx = getStartX("CaNI", False)
                MathModule.GenerateCDF(CaNIList, cume1, cume2, binSize, NumArr, startx, 1.0, True)
                For i = 0 To NumArr - 1
                    cumulProb(8, i) = cume1(i)
                    cumulProb(9, i) = cume2(i)
                Next
            End If

            PrintStoredCDF(cumulProb, NumArr, binSize, Me)

        End If
    End Sub

    ''' <summary>
    ''' Returns a new list with ValueToAdd added to every element, for example 12 and 15 with -10
    ''' give 2 and 5.
    ''' </summary>
    Private Function ListAddValue(ByVal ListObj As List(Of Single), ByVal ValueToAdd As Single) As List(Of Single)
        Dim newlist As New List(Of Single)
        If ValueToAdd <> 0 Then
            For i = 0 To ListObj.Count - 1
                newlist.Add(ListObj(i) + ValueToAdd)
            Next
        Else
            ' With a zero offset the same list object is returned, not a copy, so changes through
            ' the result also reach the source list.
            newlist = ListObj
        End If

        Return newlist
    End Function

    ''' <summary>
    ''' After this call the time-series lists are Nothing, so it has to come after every update and
    ''' CDF method.
    ''' </summary>
    Sub Dispose()
        IoList = Nothing
        NoIoList = Nothing
        CIList = Nothing
        EsNoIoList = Nothing
        CaNIList = Nothing
        Finalize()
    End Sub

    ''' <summary>
    ''' Widens xRange so that each metric's observed span fits, rounding up to the next multiple of
    ''' 100. For example, Io between -180 and -50 spans 130, which exceeds 100 and gives xRange 200.
    ''' </summary>
    Public Sub setXrange()
        Dim testRange As Single

        If NumberOfInterferenceEvents > 0 Then  'consider this option to avoid -240 as min or +600 as Max 
            testRange = Iomax - Iomin
            ' xRange only grows, so calling this again never shrinks an earlier window.
            If testRange > xRange Then xRange = Math.Ceiling(testRange / 100.0) * 100
            testRange = NoIomax - NoIomin
            ' A maximum still at -600 marks a metric that was never updated, and it is skipped.
            If Not NoIomax = -600 And testRange > xRange Then xRange = Math.Ceiling(testRange / 100.0) * 100
            If Not isOneWayVictim And Not isIFICVictim And Not isCarrierOnly Then
                testRange = CImax - CImin
                If Not CImax = -600 And testRange > xRange Then xRange = Math.Ceiling(testRange / 100.0) * 100
            End If
            If Not isOneWayVictim And Not isIFICVictim And Not isCarrierOnly Then
                testRange = EsNoIomax - EsNoIomin
                If Not EsNoIomax = -600 And testRange > xRange Then xRange = Math.Ceiling(testRange / 100.0) * 100
            End If
            If Not isOneWayVictim And Not isIFICVictim Then
                testRange = CaNImax - CaNImin
                If Not CaNImax = -600 And testRange > xRange Then xRange = Math.Ceiling(testRange / 100.0) * 100
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the left edge of a metric's CDF window. The window is xRange wide and centred on the
    ''' criterion rounded to tens, then shifted in 10-unit steps to include the observed extreme.
    ''' Margin windows are centred on zero and shifted by the same amount.
    ''' </summary>
    Public Function getStartX(ByVal parameter As String, ByVal isMargin As Boolean) As Single
        Dim minX As Single = 0
        Dim maxX As Single
        Dim LimitShift As Single = 0
        Select Case parameter
            Case "Io"
                ' Io windows shift down to reach Iomin; for example, IoCrit -163 and xRange 100
                ' give -160 - 50 = -210, and an Iomin of -230 shifts this by -20 to -230.
                minX = CInt(IoCrit / 10) * 10 - xRange / 2
                If NumberOfInterferenceEvents > 0 And minX > Iomin Then
                    LimitShift = -Math.Ceiling((minX - Iomin) / 10) * 10
                End If

            Case "NoIo"
                ' Ratio windows shift up to reach the maximum; for example, criterion 10 and
                ' xRange 100 give -40 to 60, and a NoIomax of 75 shifts the window by 20.
                minX = CInt(Criterion(0) / 10) * 10 - xRange / 2
                maxX = minX + xRange
                If NumberOfInterferenceEvents > 0 And maxX < NoIomax Then
                    LimitShift = Math.Ceiling((NoIomax - maxX) / 10) * 10
                End If

            Case "CI"
                minX = CInt(Criterion(1) / 10) * 10 - xRange / 2
                maxX = minX + xRange
                If NumberOfInterferenceEvents > 0 And maxX < CImax Then
                    LimitShift = Math.Ceiling((CImax - maxX) / 10) * 10
                End If

            Case "EsNoIo"
                minX = CInt(Criterion(2) / 10) * 10 - xRange / 2
                maxX = minX + xRange
                If NumberOfInterferenceEvents > 0 And maxX < EsNoIomax Then
                    LimitShift = Math.Ceiling((EsNoIomax - maxX) / 10) * 10
                End If

            Case "CaNI"
                minX = CInt(Criterion(3) / 10) * 10 - xRange / 2
                maxX = minX + xRange
                If NumberOfInterferenceEvents > 0 And maxX < CaNImax Then
                    LimitShift = Math.Ceiling((CaNImax - maxX) / 10) * 10
                End If
        End Select
        ' With the shift of 20 above, the margin window starts at -50 + 20 = -30 and the raw
        ' window at -40 + 20 = -20.
        If isMargin Then minX = -xRange / 2 + LimitShift
        If Not isMargin Then minX += LimitShift
        Return minX
    End Function

    ''' <summary>
    ''' Counts the interferer's transmit gain toward the victim on steps where the interferer's own
    ''' link transmits; TXGain is read only after the UpdatePointing and UpdateGain calls.
    ''' </summary>
    Public Sub UpdateITHistogram(ByVal SystemObj As SystemCls)
        If SystemObj.ITIRLink(InterfIndex).LinkTransmission Then
            SystemObj.ITIRLink(InterfIndex).UpdatePointing(0)
            SystemObj.ITVRLink(InterfIndex).UpdateGain()
            Dim GainITtoVT = SystemObj.ITVRLink(InterfIndex).TXGain
            For i = 0 To ITGainHistogram.Count - 1
                ' Each bin covers (centre - resolution/2, centre + resolution/2]; with resolution
                ' 1 a gain of 10.3 falls in the bin centred at 10.
                If GainITtoVT > ITGainHistogram(i)(0) - ITGainHistogramResolution / 2 And GainITtoVT <= ITGainHistogram(i)(0) + ITGainHistogramResolution / 2 Then ITGainHistogram(i)(1) += 1
            Next
        End If

    End Sub

    ''' <summary>
    ''' Uses the elevation at whichever end of the victim link is an earth station; if both are, the
    ''' transmitter-side value is used because it is assigned last.
    ''' </summary>
    Public Sub UpdateElevationHistogram(ByVal SystemObj As SystemCls)
        Dim ElevationVictim As Double
        If SystemObj.VTVRLink.Receiver.PlayerType = "ES" Then ElevationVictim = SystemObj.VTVRLink.TXElevationRX
        If SystemObj.VTVRLink.Transmitter.PlayerType = "ES" Then ElevationVictim = SystemObj.VTVRLink.RXElevationTX
        If SystemObj.VTVRLink.LinkVisibility Then

            For i = 0 To ElevationHistogram.Count - 1
                ' Bins cover (edge - resolution, edge], so an elevation of 0 or below, including
                ' the default when neither end is an earth station, is never counted.
                If ElevationVictim > ElevationHistogram(i)(0) - ElevationHistogramResolution And ElevationVictim <= ElevationHistogram(i)(0) Then ElevationHistogram(i)(1) += 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one {elevation, PFD} point per enabled curve on each qualifying step, so the lists
    ''' grow with run length.
    ''' </summary>
    Public Sub UpdatePFDvsElevationPlot(ByVal SystemObj As SystemCls)

        Dim DeltaElevation, TXRXPFD As Double
        ' Victim points are added only on steps where the victim link transmits.
        If PFDvsElevationPlotVTVRflag AndAlso SystemObj.VTVRLink.LinkTransmission Then
            DeltaElevation = SystemObj.VTVRLink.TXElevationRX
            TXRXPFD = SystemObj.VTVRLink.TXRXPFD
            PFDvsElevationPlotVTVR.Add({DeltaElevation, TXRXPFD})
        End If
        ' Interferer points are read from ITVRLink(InterfIndex) on steps where that link's
        ' interference-event flag is set.
        If PFDvsElevationPlotITVRflag AndAlso SystemObj.ITVRLink(InterfIndex).InterferenceEventFlag Then
            DeltaElevation = SystemObj.ITVRLink(InterfIndex).TXElevationRX
            TXRXPFD = SystemObj.ITVRLink(InterfIndex).TXRXPFD
            PFDvsElevationPlotITVR.Add({DeltaElevation, TXRXPFD})

        End If
    End Sub

    ''' <summary>
    ''' Builds the EPFD CDF over a window that spans the observed values plus one unit of padding on
    ''' each side, then passes it to PrintepfdCDF.
    ''' </summary>
    Public Sub OutputEPFD()
        ' A run without a complete-link step has no EPFD value to give a distribution of.
        If epfdflag And epfdList.Count > 0 Then

            Dim max As Double = epfdList.Max
            Dim min As Double = epfdList.Min
            Dim binsize As Single = 0.1
            ' For example, values between -160.3 and -150.2 give a start of -162 and an end of
            ' -149.
            Dim startx As Single = Math.Floor(min) - 1
            ' With those values, 13 units at 0.1 per bin give 130 bins, plus 1 for the end point,
            ' so 131.
            Dim ArrSize As Integer = CInt((CSng(Math.Ceiling(max) + 1) - startx) / binsize) + 1
            Dim cumulProb(2, ArrSize - 1) As Double

            Dim cume1(1) As Single
            Dim cume2(1) As Single

            cume1 = New Single(ArrSize - 1) {}
            cume2 = New Single(ArrSize - 1) {}


            MathModule.GenerateCDF(epfdList, cume1, cume2, binsize, ArrSize, startx, 1.0, False)

            For i = 0 To ArrSize - 1
                'row(0) is the X_value
                'row(1) is equal to 100%  - Y_value --> allow to plot Y_value vs X_value

                cumulProb(0, i) = cume1(i)
                cumulProb(1, i) = cume2(i)
            Next

            ' Only rows 0 and 1 of cumulProb are filled; row 2 stays zero.
            PrintepfdCDF(cumulProb, ArrSize, binsize, 0, Me)
        End If


    End Sub
End Class
