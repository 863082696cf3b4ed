''' <summary>
''' Manages the statistics objects of one simulation run: one ResultsStatisticsCls per interferer,
''' plus, when there is more than one interferer, an aggregate object and one object per subset of
''' SystemObj.SubsetMetricsList. A constructor builds these from the simulation, and setIoCriterion
''' then parses the Io criteria and pushes the additional criterion to every object. At each step
''' UpdateStatistics forwards the system state to each object. At the end, the print, histogram,
''' EPFD and CDF methods apply the same operation to each object: first the single-link list, then
''' the aggregate, then the subsets.
''' </summary>
Public Class ResultsStatisticsMgmCls

#Region "Variables"

    'Management of the statistics for the single EPs
    Public SingleLinkStatisticsList As List(Of ResultsStatisticsCls) = New List(Of ResultsStatisticsCls)
    
    'Statistics for the aggregated Interference
    Public AggregatedStatisticsObj As ResultsStatisticsCls

    'Management of the statistics for each aggrgated EP subset
    Public SubsetAggregatedStatisticsList As List(Of ResultsStatisticsCls) = New List(Of ResultsStatisticsCls)

    'Criteria for determination of excesses
    Public IoCriterionList As List(Of String()) = New List(Of String())
    ''' <summary>
    ''' Used in dB terms: it is subtracted from a dB criterion in setIoCriterion and passed to the
    ''' CDF and density-margin computations.
    ''' </summary>
    Public ReferenceBW As Double

    Public isOneWayVictim As Boolean = False
    Public isIFICVictim As Boolean = False
    Public isCarrierOnly As Boolean = False

    'Variables for Simulation Step
    Public TimeStep As Double = 1.0
    ''' <summary>
    ''' Passed to ComputeInterferenceDensityMargin in PrintCDFfiles.
    ''' </summary>
    Public NumberOfStep As Integer

#End Region

#Region "Constructor"

    ''' <summary>
    ''' With one interferer only a single-link object is built and AggregatedStatisticsObj stays
    ''' Nothing; otherwise the aggregate, per-interferer and subset objects are built, and optional
    ''' histograms are enabled from the form flags.
    ''' </summary>
    Public Sub New(ByVal SimulationObj As SimulationCls, ByVal MainFormObject As MainForm)

        'Getting general information about the simulation
        TimeStep = SimulationObj.SimulationStep
        isOneWayVictim = SimulationObj.SystemObj.VTVRLink.isOneWay
        isIFICVictim = SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag
        isCarrierOnly = SimulationObj.SystemObj.VTVRLink.isCarrierOnly
        ReferenceBW = SimulationObj.SystemObj.ReferenceBW
        NumberOfStep = SimulationObj.NumberOfStep

        'Definition of the aggregated statistics and SingleLink statistics
        If SimulationObj.SystemObj.NumberofInterferer = 1 Then

            ' The two Boolean arguments are False/False for per-link objects, True/False for the
            ' aggregate and True/True for subsets; the empty suffix leaves the single object's
            ' name unmarked.
            SingleLinkStatisticsList.Add(New ResultsStatisticsCls(SimulationObj, False, False, 0, True, ""))

            'If ITGainHisto flag is active, initialize the specific Histogram
            If MainFormObject.VictimFormObject.VRPlayerType = "FSS" And MainFormObject.ITGainHistogramFlag = True Then
                SingleLinkStatisticsList(0).InitITGainHistogram(MainFormObject.ITGainHistogramResolution)
            End If

            ' Changed at TFM Meeting 30May 2019
            If (MainFormObject.VictimFormObject.VRPlayerType = "ES" Or MainFormObject.VictimFormObject.VTPlayerType = "ES") AndAlso MainFormObject.VictimElevationFlag = True Then
                SingleLinkStatisticsList(0).InitElevationHistogram(MainFormObject.VictimElevationResolution)
            End If

            If MainFormObject.VictimFormObject.VRPlayerType = "ES" And MainFormObject.PFDvsElevationFlag = True Then
                SingleLinkStatisticsList(0).InitpfdvsElevationplot(SimulationObj.SystemObj)
            End If

        Else

            AggregatedStatisticsObj = New ResultsStatisticsCls(SimulationObj, True, False, 0, True, "")

            For ii = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                ' The "_" & PlayerID suffix tells each interferer's outputs apart, and the fifth
                ' argument follows the single-link metrics check box.
                SingleLinkStatisticsList.Add(New ResultsStatisticsCls(SimulationObj, False, False, ii, MainFormObject.HomeFormObject.SingleLinkMetricsBtn.Checked, "_" & SimulationObj.SystemObj.ITVRLink(ii).Transmitter.PlayerID))
                
                'If ITGainHistogram flag is active, initialize the specific Histogram
                If MainFormObject.VictimFormObject.VRPlayerType = "FSS" And MainFormObject.ITGainHistogramFlag = True Then
                    SingleLinkStatisticsList(ii).InitITGainHistogram(MainFormObject.ITGainHistogramResolution)
                End If

                ' Changed at TFM Meeting 30May 2019
                If (MainFormObject.VictimFormObject.VRPlayerType = "ES" Or MainFormObject.VictimFormObject.VTPlayerType = "ES") AndAlso MainFormObject.VictimElevationFlag = True Then
                    SingleLinkStatisticsList(ii).InitElevationHistogram(MainFormObject.VictimElevationResolution)
                End If

                If MainFormObject.VictimFormObject.VRPlayerType = "ES" And MainFormObject.PFDvsElevationFlag = True Then
                    SingleLinkStatisticsList(ii).InitpfdvsElevationplot(SimulationObj.SystemObj)
                End If

            Next

            For jj = 0 To SimulationObj.SystemObj.SubsetMetricsList.Count - 1
                ' Each subset's statistics object gets "_SUBSET" plus its SubsetID as its suffix.
                SubsetAggregatedStatisticsList.Add(New ResultsStatisticsCls(SimulationObj, True, True, jj, True, "_SUBSET" & SimulationObj.SystemObj.SubsetMetricsList(jj).SubsetID.ToString()))
            Next

        End If

    End Sub

    ''' <summary>
    ''' Builds the same object layout without the form, so no optional histograms are initialized
    ''' and single-link metrics are always enabled.
    ''' </summary>
    Public Sub New(ByVal SimulationObj As SimulationCls)

        'Getting general information about the simulation
        TimeStep = SimulationObj.SimulationStep
        isOneWayVictim = SimulationObj.SystemObj.VTVRLink.isOneWay
        isIFICVictim = SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag
        isCarrierOnly = SimulationObj.SystemObj.VTVRLink.isCarrierOnly
        ReferenceBW = SimulationObj.SystemObj.ReferenceBW
        NumberOfStep = SimulationObj.NumberOfStep

        If SimulationObj.SystemObj.NumberofInterferer = 1 Then
            SingleLinkStatisticsList.Add(New ResultsStatisticsCls(SimulationObj, False, False, 0, True, ""))
        Else

            AggregatedStatisticsObj = New ResultsStatisticsCls(SimulationObj, True, False, 0, True, "")

            For ii = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                SingleLinkStatisticsList.Add(New ResultsStatisticsCls(SimulationObj, False, False, ii, True, "_" & SimulationObj.SystemObj.ITVRLink(ii).Transmitter.PlayerID))
            Next

            For jj = 0 To SimulationObj.SystemObj.SubsetMetricsList.Count - 1
                SubsetAggregatedStatisticsList.Add(New ResultsStatisticsCls(SimulationObj, True, True, jj, True, "_SUBSET" & SimulationObj.SystemObj.SubsetMetricsList(jj).SubsetID.ToString()))
            Next

        End If

    End Sub

#End Region

#Region "IOverlap Duration"

    ''' <summary>
    ''' Reads IoCriterion1 and IoCriterion2 from the first row of the GeneralInfo table as
    ''' ';'-separated strings; it must run after a constructor so the statistics objects exist.
    ''' </summary>
    Public Sub setIoCriterion(ByVal ds As DataSet)

        Dim DR As DataRow = ds.Tables("GeneralInfo").Rows(0)
        Dim stringList As List(Of String)
        With DR

            If DSMgmModule.STRParameterToString(DR, "IoCriterion1") <> "" Then
                stringList = getStringList(DSMgmModule.STRParameterToString(DR, "IoCriterion1"), Convert.ToChar(";"))
                ' Only strings with exactly three fields enter IoCriterionList; any other count is
                ' ignored without an error.
                If stringList.Count = 3 Then
                    IoCriterionList.Add({stringList(0), stringList(1), stringList(2)})
                End If
            End If

            If DSMgmModule.STRParameterToString(DR, "IoCriterion2") <> "" Then

                stringList = getStringList(DSMgmModule.STRParameterToString(DR, "IoCriterion2"), Convert.ToChar(";"))
                If stringList.Count = 3 Then
                    IoCriterionList.Add({stringList(0), stringList(1), stringList(2)})
                End If

                ' Two fields are enough for the additional criterion; for example, a second field
                ' of -150 with ReferenceBW 60 gives -150 - 60 + 30 = -180.
                If stringList.Count >= 2 Then
                Dim crit As Double = getDBLfromTEXT(stringList(1)) - ReferenceBW + 30
                For i = 0 To SingleLinkStatisticsList.Count - 1
                    SingleLinkStatisticsList(i).AdditionalIoCrit = crit
                Next

                For i = 0 To SubsetAggregatedStatisticsList.Count - 1
                    SubsetAggregatedStatisticsList(i).AdditionalIoCrit = crit
                Next

                ' The aggregate is absent in single-interferer runs.
                If AggregatedStatisticsObj IsNot Nothing Then
                    AggregatedStatisticsObj.AdditionalIoCrit = crit
                End If
                End If

            End If

        End With

    End Sub

#End Region

#Region "UpdateStatistics"

    ''' <summary>
    ''' Called once per simulation step; every single-link, aggregate and subset object receives the
    ''' same SystemObj.
    ''' </summary>
    Public Sub UpdateStatistics(ByRef SystemObj As SystemCls)

        For kk = 0 To SingleLinkStatisticsList.Count - 1
            SingleLinkStatisticsList(kk).UpdateStatistics(SystemObj)
        Next

        If AggregatedStatisticsObj IsNot Nothing Then

            'Update aggregated statistics 
            AggregatedStatisticsObj.UpdateStatistics(SystemObj)

        End If

        'Update statistics on subsets
        If SubsetAggregatedStatisticsList.Count > 0 Then

            For kk = 0 To SubsetAggregatedStatisticsList.Count - 1
                SubsetAggregatedStatisticsList(kk).UpdateStatistics(SystemObj)
            Next

        End If

    End Sub

#End Region

#Region "PrintExcessTable"

    ''' <summary>
    ''' Writes one excess table per statistics object, in single-link, aggregate, subset order.
    ''' </summary>
    Public Sub PrintExcessFiles(ByVal simulationObj As SimulationCls)

        For kk = 0 To SingleLinkStatisticsList.Count - 1
            AuxFilePrintModule.PrintExcessTable(SingleLinkStatisticsList(kk), simulationObj)
        Next

        'Print statistics for the Aggregated Metrics
        If AggregatedStatisticsObj IsNot Nothing Then
            AuxFilePrintModule.PrintExcessTable(AggregatedStatisticsObj, simulationObj)
        End If
        If SubsetAggregatedStatisticsList.Count > 0 Then
            For kk = 0 To SubsetAggregatedStatisticsList.Count - 1
                AuxFilePrintModule.PrintExcessTable(SubsetAggregatedStatisticsList(kk), simulationObj)
            Next
        End If

    End Sub
#End Region

#Region " 363 Files"

    ''' <summary>
    ''' Writes the 363 statistics of every statistics object, in the same order as the excess
    ''' tables.
    ''' </summary>
    Public Sub Print363Files(ByVal simulationObj As SimulationCls)

        For kk = 0 To SingleLinkStatisticsList.Count - 1
            AuxFilePrintModule.Print363Statistics(SingleLinkStatisticsList(kk), simulationObj)
        Next

        'Print statistics for the Aggregated Metrics
        If AggregatedStatisticsObj IsNot Nothing Then
            AuxFilePrintModule.Print363Statistics(AggregatedStatisticsObj, simulationObj)
        End If

        If SubsetAggregatedStatisticsList.Count > 0 Then
            For kk = 0 To SubsetAggregatedStatisticsList.Count - 1
                AuxFilePrintModule.Print363Statistics(SubsetAggregatedStatisticsList(kk), simulationObj)
            Next
        End If


    End Sub

#End Region

#Region "PrintAdditionalAuxFiles"
    ''' <summary>
    ''' The loop assumes the single-link list has NumberofInterferer entries, which both
    ''' constructors produce. EPFD output is then written for the aggregate, the subsets and the
    ''' first single-link object.
    ''' </summary>
    Public Sub PrintAdditionalOutputs(ByVal SimulationObj As SimulationCls)

        'Printing statistics on each interferer

        For kk = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
            If SingleLinkStatisticsList(kk).ITGainHistogramFlag = True Then
                AuxFilePrintModule.WriteITGainHistogram(SingleLinkStatisticsList(kk))
            End If

            If SingleLinkStatisticsList(kk).ElevationHistogramFlag = True Then
                AuxFilePrintModule.writeElevationHistogram(SingleLinkStatisticsList(kk))
            End If

            If (SingleLinkStatisticsList(kk).PFDvsElevationPlotVTVRflag = True) Or SingleLinkStatisticsList(kk).PFDvsElevationPlotITVRflag Then
                AuxFilePrintModule.writePFDvsElevationPlot(SingleLinkStatisticsList(kk))
            End If

        Next


        If AggregatedStatisticsObj IsNot Nothing Then
            AggregatedStatisticsObj.OutputEPFD()
        End If

        If SubsetAggregatedStatisticsList.Count > 0 Then
            For kk = 0 To SubsetAggregatedStatisticsList.Count - 1
                SubsetAggregatedStatisticsList(kk).OutputEPFD()
            Next
        End If
        If SingleLinkStatisticsList(0) IsNot Nothing Then
            SingleLinkStatisticsList(0).OutputEPFD()
        End If

    End Sub

#End Region

#Region "Instantaneous Compatibility"
    ''' <summary>
    ''' Reports the aggregate's VTVRContact when it exists, otherwise the first single-link object's
    ''' value, and returns 1 when there are no statistics objects.
    ''' </summary>
    Public Function getVTVRContact() As Integer
        If AggregatedStatisticsObj IsNot Nothing Then
            Return AggregatedStatisticsObj.VTVRContact
        ElseIf SingleLinkStatisticsList.Count > 0 Then
            Return SingleLinkStatisticsList(0).VTVRContact
        Else
            Return 1
        End If

    End Function
#End Region

#Region "Excess Classification Histograms"

    ''' <summary>
    ''' Every object classifies its excesses against the same per-step VTVRLinkStatus list.
    ''' </summary>
    Public Sub GenerateExcessHistograms(ByVal VTVRLinkStatus As List(Of Byte))

        For kk = 0 To SingleLinkStatisticsList.Count - 1
            SingleLinkStatisticsList(kk).GenerateExcessHistograms(VTVRLinkStatus)
        Next

        If AggregatedStatisticsObj IsNot Nothing Then
            AggregatedStatisticsObj.GenerateExcessHistograms(VTVRLinkStatus)
        End If

        If SubsetAggregatedStatisticsList.Count > 0 Then

            For kk = 0 To SubsetAggregatedStatisticsList.Count - 1
                SubsetAggregatedStatisticsList(kk).GenerateExcessHistograms(VTVRLinkStatus)
            Next

        End If

    End Sub

#End Region

#Region "Print CDF and Density Margin Curves"
    ''' <summary>
    ''' For each object the CDF is computed and printed, then stored, and only then used with
    ''' IoCriterionList for the density margin, so setIoCriterion should run first.
    ''' </summary>
    Public Sub PrintCDFfiles()
        For kk = 0 To SingleLinkStatisticsList.Count - 1
            SingleLinkStatisticsList(kk).ComputeInterferenceCDFAndPrint(1.0F, ReferenceBW, False)
            SingleLinkStatisticsList(kk).StoreInterferenceCDF()
            SingleLinkStatisticsList(kk).ComputeInterferenceDensityMargin(IoCriterionList, ReferenceBW, NumberOfStep)
        Next

        If Not AggregatedStatisticsObj Is Nothing Then
            AggregatedStatisticsObj.ComputeInterferenceCDFAndPrint(1.0F, ReferenceBW, False)
        End If
        If Not AggregatedStatisticsObj Is Nothing Then
            AggregatedStatisticsObj.StoreInterferenceCDF()
        End If
        If Not AggregatedStatisticsObj Is Nothing Then
            AggregatedStatisticsObj.ComputeInterferenceDensityMargin(IoCriterionList, ReferenceBW, NumberOfStep)
        End If
        If SubsetAggregatedStatisticsList.Count > 0 Then
            For kk = 0 To SubsetAggregatedStatisticsList.Count - 1
                SubsetAggregatedStatisticsList(kk).ComputeInterferenceCDFAndPrint(1.0F, ReferenceBW, False)
                SubsetAggregatedStatisticsList(kk).StoreInterferenceCDF()
                SubsetAggregatedStatisticsList(kk).ComputeInterferenceDensityMargin(IoCriterionList, ReferenceBW, NumberOfStep)
            Next
        End If
    End Sub
#End Region

End Class
