' Simulates interference between one victim link and any number of interferers, one time step at a
' time. The constructor pairs each interferer's transmitter with the victim receiver in ITVRLink,
' and index i of ITVRLink always refers to the same interferer as index i of ITIRLink. The
' expected order is the constructor, one SetParameters overload, then ComputeOneStep for each
' step, then Dispose. Each step runs geometry, link budget, interference and optional 363
' computation in that order, and each stage reads the flags and LinkTransmission values the
' previous stage left on the shared links.
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq

Public Class SystemCls
    'Constructor method.
    Public Sub New(ByVal VictimLink As LinkCls, ByVal InterfererLink As List(Of LinkCls), ByVal SimulationStep As Double)
        ' Fixed at construction; every loop below uses it, so links added to ITIRLink later are
        ' never processed.
        NumberofInterferer = InterfererLink.Count
        VTVRLink = VictimLink
        ITIRLink = InterfererLink
        Dim i As Integer
        For i = 0 To NumberofInterferer - 1
            ' Builds one path from interferer i's transmitter to the victim receiver; its position
            ' in ITVRLink matches i in ITIRLink.
            ITVRLink.Add(New LinkCls(ITIRLink(i).Transmitter, VTVRLink.Receiver, SimulationStep))
            If ITVRLink(i).isMultipleLink Then
                ITVRLink(i).InitializeMultipleLink()
            End If
        Next
        ' When the victim uses spread spectrum, each interfering transmitter gets the victim chip
        ' rate, and SetSSBandwidth then runs on that transmitter.
        If VTVRLink.Transmitter.ModulationObj IsNot Nothing Then
            If VTVRLink.Transmitter.ModulationObj.ModulationScheme = "Spread Spectrum" Then
                For i = 0 To NumberofInterferer - 1
                    ITVRLink(i).Transmitter.isVictimSpreadSpectrum = True
                    ITVRLink(i).Transmitter.VictimSSChipRate = VTVRLink.Transmitter.ModulationObj.SpreadSpectrumChipRate
                    ITVRLink(i).Transmitter.SetSSBandwidth()
                Next i
            End If
        End If
    End Sub
    'General information subroutine.
    Public Sub SetParameters(ByVal ds As DataSet, ByVal MainFormObject As MainForm)
        ' Only the first row of GeneralInfo is read; all criteria below come from it.
        Dim dr As DataRow = ds.Tables("GeneralInfo").Rows(0)
        ' Passes the IoReferenceBW text and the ReferenceBW field, which the Io branch below
        ' subtracts.
        Call setIoRefBW_value(STRParameterToString(dr, "IoReferenceBW"), ReferenceBW)
        ' The victim receiver's player type decides which criteria are read; any other type leaves
        ' every criterion at its previous value.
        Select Case VTVRLink.Receiver.PlayerType
            Case "SAT", "ES", "EXT", "AIRPLANE", "GSO"
                DoverICrit = DBLParameterToDBL(dr, "CoverI")
                EboverNoIoCrit = DBLParameterToDBL(dr, "EsoverNoIo")
                CoverNICrit = DBLParameterToDBL(dr, "CoverNI")
                NoverICrit = DBLParameterToDBL(dr, "NoverI")
                ' 10·log10(T) − 228.6 is kT in dBW/Hz, and +30 converts to dBm. With T = 290 K and
                ' N/I = 6: 24.62 − 228.6 − 6 + 30 = −179.98.
                IoCrit = 10 * (Math.Log10(VTVRLink.Receiver.NoiseTemp)) - 228.6 - NoverICrit + 30.0 '[dBm/RefBW]
            Case "FSS", "AIRBORNE", "RADAR", "PS"
                ' Io input is shifted by ReferenceBW in dB. With Io = −200 and ReferenceBW = 30:
                ' −200 − 30 + 30 = −200.
                IoCrit = DBLParameterToDBL(dr, "Io") - ReferenceBW + 30
                ' Derives N/I the other way from the same noise formula. With T = 290 K and IoCrit
                ' = −200: −203.98 + 200 + 30 = 26.02.
                NoverICrit = 10 * (Math.Log10(VTVRLink.Receiver.NoiseTemp)) - 228.6 - IoCrit + 30.0 '[dBm/RefBW]
        End Select

        'SS or single carrier: Criteria based on Ec/Io
        If Not VTVRLink.isOneWay And Not VTVRLink.Receiver.IFICflag Then
            ' 363 mode is only considered for two-way links without the IFIC flag whose victim
            ' carries modulation.
            If Not VTVRLink.Transmitter.ModulationObj.ModulationScheme = "Carrier Only" Then
                dr = ds.Tables("GeneralInfo").Rows(0)
                If STRParameterToBOOLEAN(dr, "REC363") Then
                    Mode363 = True
                    Dim LSBonly As Boolean = False
                    ' A positive subcarrier frequency switches the 363 setup to lower sideband
                    ' only, for the victim and every interfering path alike.
                    If VTVRLink.Transmitter.ModulationObj.SubcarrierFrequency > 0 Then
                        LSBonly = True
                    End If
                    VTVRLink.initialize363(LSBonly)
                    For i As Integer = 0 To ITVRLink.Count - 1
                        ITVRLink(i).initialize363(LSBonly)
                    Next
                End If
            End If
        End If
        'Selection of link data to be processed and exported - victim link
        VTVRLink.StatisticObj.SetSelection(MainFormObject.StoreLinkPars, MainFormObject.DataStorageTxt)
        'Selection of link data to be processed and exported - other links
        For i As Integer = 0 To NumberofInterferer - 1
            ' Both links of each interferer use the same storage selection as the victim link.
            ITIRLink(i).StatisticObj.SetSelection(MainFormObject.StoreLinkPars, MainFormObject.DataStorageTxt)
            ITVRLink(i).StatisticObj.SetSelection(MainFormObject.StoreLinkPars, MainFormObject.DataStorageTxt)
        Next
        'Aggregated and subset metrics - excluded from the processing if only one interferer
        If NumberofInterferer > 1 Then
            'Aggregated metrics 
            Dim IndSet As New List(Of Integer)
            ' The aggregated set holds every interferer index.
            For i As Integer = 0 To NumberofInterferer - 1
                IndSet.Add(i)
            Next
            AggregatedMetrics = New AggregatedMetricsCls(Me, IndSet, "AGGREGATED")
            'Subset metrics
            Dim SubsetIDlist As List(Of String) = DSgetSubsetIDList(ds)
            ' Subsets are optional; with no subset IDs only the aggregated metrics exist.
            If SubsetIDlist.Count > 0 Then
                For irow As Integer = 0 To SubsetIDlist.Count - 1
                    IndSet.Clear()
                    For i As Integer = 0 To NumberofInterferer - 1
                        ' Assumes row i of the ITIRLink table describes interferer i, so the table
                        ' order must match the link list order.
                        If SubsetIDlist(irow) = STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID") Then
                            IndSet.Add(i)
                        End If
                    Next
                    ' A subset with zero or one matching interferer gets no metrics object.
                    If IndSet.Count > 1 Then SubsetMetricsList.Add(New AggregatedMetricsCls(Me, IndSet, SubsetIDlist(irow)))
                Next
            End If
        End If
    End Sub

    'General information subroutine.
    Public Sub SetParameters(ByVal ds As DataSet)
        ' Same as the other overload, but link statistics selection is not set, since no form is
        ' supplied.
        Dim dr As DataRow = ds.Tables("GeneralInfo").Rows(0)
        Call setIoRefBW_value(STRParameterToString(dr, "IoReferenceBW"), ReferenceBW)
        Select Case VTVRLink.Receiver.PlayerType
            Case "SAT", "ES", "EXT", "AIRPLANE", "GSO"
                DoverICrit = DBLParameterToDBL(dr, "CoverI")
                EboverNoIoCrit = DBLParameterToDBL(dr, "EsoverNoIo")
                CoverNICrit = DBLParameterToDBL(dr, "CoverNI")
                NoverICrit = DBLParameterToDBL(dr, "NoverI")
                IoCrit = 10 * (Math.Log10(VTVRLink.Receiver.NoiseTemp)) - 228.6 - NoverICrit + 30.0 '[dBm/RefBW]
            Case "FSS", "AIRBORNE", "RADAR", "PS"
                IoCrit = DBLParameterToDBL(dr, "Io") - ReferenceBW + 30
                NoverICrit = 10 * (Math.Log10(VTVRLink.Receiver.NoiseTemp)) - 228.6 - IoCrit + 30.0 '[dBm/RefBW]
        End Select

        'SS or single carrier: Criteria based on Ec/Io
        If Not VTVRLink.isOneWay And Not VTVRLink.Receiver.IFICflag Then
            If Not VTVRLink.Transmitter.ModulationObj.ModulationScheme = "Carrier Only" Then
                dr = ds.Tables("GeneralInfo").Rows(0)
                If STRParameterToBOOLEAN(dr, "REC363") Then
                    Mode363 = True
                    Dim LSBonly As Boolean = False
                    If VTVRLink.Transmitter.ModulationObj.SubcarrierFrequency > 0 Then
                        LSBonly = True
                    End If
                    VTVRLink.initialize363(LSBonly)
                    For i As Integer = 0 To ITVRLink.Count - 1
                        ITVRLink(i).initialize363(LSBonly)
                    Next
                End If
            End If
        End If
        'Aggregated and subset metrics - excluded from the processing if only one interferer
        If NumberofInterferer > 1 Then
            'Aggregated metrics 
            Dim IndSet As New List(Of Integer)
            For i As Integer = 0 To NumberofInterferer - 1
                IndSet.Add(i)
            Next
            AggregatedMetrics = New AggregatedMetricsCls(Me, IndSet, "AGGREGATED")
            'Subset metrics
            Dim SubsetIDlist As List(Of String) = DSgetSubsetIDList(ds)
            If SubsetIDlist.Count > 0 Then
                For irow As Integer = 0 To SubsetIDlist.Count - 1
                    IndSet.Clear()
                    For i As Integer = 0 To NumberofInterferer - 1
                        If SubsetIDlist(irow) = STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID") Then
                            IndSet.Add(i)
                        End If
                    Next
                    If IndSet.Count > 1 Then SubsetMetricsList.Add(New AggregatedMetricsCls(Me, IndSet, SubsetIDlist(irow)))
                Next
            End If
        End If
    End Sub
    'Subroutine that prepares the system for statistics post-processing after the map computation.
    Public Sub SetMapPostProcessing()
        ' Switches the victim link and both links of every interferer to post-processing.
        VTVRLink.StatisticObj.SetPostProcessing()
        For i As Integer = 0 To NumberofInterferer - 1
            ITIRLink(i).StatisticObj.SetPostProcessing()
            ITVRLink(i).StatisticObj.SetPostProcessing()
        Next
    End Sub
    'Compute one step subroutine.
    Public Sub ComputeOneStep(istep As Integer, time As Double)
        ' Both system flags restart as False each step, so a step with no transmitting victim
        ' reports no event or excess.
        InterferenceExcessFlag = False
        InterferenceEventFlag = False
        currentTime = time
        currentStep = istep
        ' The order is required: geometry sets the transmission and visibility flags that the
        ' budget reads, and the budget must finish before interference uses it.
        UpdateLinkGeometry()
        UpdateLinkBudget()
        ComputeInterference()
        If Mode363 = True Then
            compute363Interference()
        End If
        ' Every link stores the victim's visibility and transmission and the system-level flags,
        ' so all stored records describe the same step.
        VTVRLink.StorePars(time, VTVRLink.LinkVisibility, VTVRLink.LinkTransmission, InterferenceEventFlag, InterferenceExcessFlag)
        For i As Integer = 0 To NumberofInterferer - 1
            ITVRLink(i).StorePars(time, VTVRLink.LinkVisibility, VTVRLink.LinkTransmission, InterferenceEventFlag, InterferenceExcessFlag)
            ITIRLink(i).StorePars(time, VTVRLink.LinkVisibility, VTVRLink.LinkTransmission, InterferenceEventFlag, InterferenceExcessFlag)
        Next
    End Sub
    'Subroutine for the link geometry updates.
    Private Sub UpdateLinkGeometry()
        ' Moves the victim and the interferer links; each ITVRLink then only has its status
        ' checked below.
        VTVRLink.UpdateGeometry(currentStep, currentTime)
        For i As Integer = 0 To NumberofInterferer - 1
            ITIRLink(i).UpdateGeometry(currentStep, currentTime)
        Next
        VTVRLink.CheckLinkStatus()
        For i As Integer = 0 To NumberofInterferer - 1
            ' Per-path flags, including those of multiple sub-links, are cleared before this
            ' step's test so values from the previous step cannot persist.
            ITVRLink(i).InterferenceEventFlag = False
            ITVRLink(i).InterferenceExcessFlag = False
            If ITVRLink(i).isMultipleLink Then
                For j As Integer = 0 To ITVRLink(i).MultipleLink.Count - 1
                    ITVRLink(i).MultipleLink(j).InterferenceEventFlag = False
                    ITVRLink(i).MultipleLink(j).InterferenceExcessFlag = False
                Next
            End If
            ITIRLink(i).CheckLinkStatus()
            ITVRLink(i).CheckLinkStatus()
            ' An event needs the victim transmitting, the interferer transmitting on its own link,
            ' and the interferer-to-victim path visible.
            If VTVRLink.LinkTransmission And ITIRLink(i).LinkTransmission And ITVRLink(i).LinkVisibility Then
                ITVRLink(i).InterferenceEventFlag = True
                InterferenceEventFlag = True
                If ITVRLink(i).isMultipleLink Then
                    For j As Integer = 0 To ITVRLink(i).MultipleLink.Count - 1
                        ' A sub-link is flagged only if it is itself visible, even when its parent
                        ' path has an event.
                        If ITVRLink(i).MultipleLink(j).LinkVisibility Then ITVRLink(i).MultipleLink(j).InterferenceEventFlag = True
                    Next
                End If
            End If
        Next
    End Sub
    'Subroutine for updates of the link budgets.
    Private Sub UpdateLinkBudget()
        ' When the victim is not transmitting, nothing is pointed or budgeted, and the event flags
        ' from geometry stay as they are.
        If VTVRLink.LinkTransmission Then
            VTVRLink.UpdatePointing(currentTime)
            VTVRLink.UpdateGain()
            VTVRLink.UpdateLinkBudget()
            For ind As Integer = 0 To NumberofInterferer - 1
                If ITVRLink(ind).InterferenceEventFlag Then
                    ITIRLink(ind).UpdatePointing(currentTime)
                    ITVRLink(ind).UpdateGain()
                    ' An exclusion-cone hit turns the interferer off for this step and cancels its
                    ' event, so it takes no part in the interference computation.
                    If ITVRLink(ind).ExclusionConeCheck() Then
                        ITIRLink(ind).LinkTransmission = False
                        ITVRLink(ind).InterferenceEventFlag = False
                    Else
                        ITVRLink(ind).UpdateLinkBudget()
                    End If
                End If
            Next
            ' Recomputed because exclusion may have cancelled every event set during the geometry
            ' update.
            InterferenceEventFlag = False
            For ind As Integer = 0 To NumberofInterferer - 1
                If ITVRLink(ind).InterferenceEventFlag Then
                    InterferenceEventFlag = True
                End If
            Next
        End If
    End Sub
    'Subroutine for the interference computation.
    Private Sub ComputeInterference()
        If VTVRLink.LinkTransmission Then
            For ind As Integer = 0 To NumberofInterferer - 1
                ' Each path computes its own interference, with this system passed in so the path
                ' can read its criteria.
                ITVRLink(ind).UpdateInterference(Me)
            Next
            ' AggregatedMetrics exists only when there are two or more interferers, because
            ' SetParameters creates it only then.
            If NumberofInterferer > 1 Then
                AggregatedMetrics.ComputeMetrics(Me)
                For ind As Integer = 0 To SubsetMetricsList.Count - 1
                    SubsetMetricsList(ind).ComputeMetrics(Me)
                Next
                InterferenceExcessFlag = AggregatedMetrics.InterferenceExcessFlag
            End If
            ' With one interferer the system excess is that path's own flag; with none it stays
            ' False from the reset at the step start.
            If NumberofInterferer = 1 Then
                InterferenceExcessFlag = ITVRLink(0).InterferenceExcessFlag
            End If
        Else
            InterferenceExcessFlag = False
        End If
    End Sub

    Public Sub compute363Interference()
        ' The victim power is computed first because each path's 363 interference is computed
        ' against the victim link.
        If VTVRLink.LinkTransmission Then
            VTVRLink.ComputeVictimPower363()
            For ind As Integer = 0 To NumberofInterferer - 1
                ITVRLink(ind).UpdateInterference363(VTVRLink)
                ITVRLink(ind).Compute363Metric(Me)
            Next
            ' Aggregated and subset 363 metrics follow the same two-or-more rule as the ordinary
            ' metrics.
            If NumberofInterferer > 1 Then
                AggregatedMetrics.Compute363metric(Me)
                For ind As Integer = 0 To SubsetMetricsList.Count - 1
                    SubsetMetricsList(ind).Compute363metric(Me)
                Next
            End If
        End If
    End Sub
    Public Sub CheckExternalError()
        ' Checks the victim link and each interferer link; the ITVRLink paths are not checked
        ' here.
        VTVRLink.CheckExternalError()
        For i As Integer = 0 To ITIRLink.Count - 1
            ITIRLink(i).CheckExternalError()
        Next
    End Sub
    ''' <summary>
    ''' Releases every link and clears the references; the lists keep their length, holding Nothing
    ''' entries.
    ''' </summary>
    Public Sub Dispose()
        VTVRLink.Dispose()
        VTVRLink = Nothing
        For i As Integer = 0 To NumberofInterferer - 1
            ITVRLink(i).Dispose()
            ITIRLink(i).Dispose()
            ITVRLink(i) = Nothing
            ITIRLink(i) = Nothing
        Next
        Finalize()
    End Sub
    ''' <summary>
    ''' Initial reference bandwidth, passed to setIoRefBW_value in SetParameters and subtracted from
    ''' the Io input.
    ''' </summary>
    Public ReferenceBW As Double = 30
    Public NoverICrit As Double
    Public DoverICrit As Double
    Public EboverNoIoCrit As Double
    Public CoverNICrit As Double
    ''' <summary>
    ''' Interference criterion in dBm, either derived from N/I or read from the Io input, depending
    ''' on player type.
    ''' </summary>
    Public IoCrit As Double
    Public VTVRLink As LinkCls
    ''' <summary>
    ''' Interferer links, one per interferer, in the same order as the rows of the ITIRLink table.
    ''' </summary>
    Public ITIRLink As New List(Of LinkCls)
    ''' <summary>
    ''' Interferer-to-victim paths built by the constructor, index-aligned with ITIRLink.
    ''' </summary>
    Public ITVRLink As New List(Of LinkCls)
    Public SubsetMetricsList As New List(Of AggregatedMetricsCls)
    Public AggregatedMetrics As AggregatedMetricsCls

    Public NumberofInterferer As Integer
    ''' <summary>
    ''' True when the step's interference exceeds the criterion, taken from the aggregated metrics
    ''' or the single path.
    ''' </summary>
    Public InterferenceExcessFlag As Boolean = False
    ''' <summary>
    ''' True when at least one interferer has an event left after the exclusion-cone check.
    ''' </summary>
    Public InterferenceEventFlag As Boolean = False
    Private currentTime As Double
    Public currentStep As Integer
    ''' <summary>
    ''' Set once by SetParameters; when True, each step also runs the 363 computation.
    ''' </summary>
    Public Mode363 As Boolean = False
End Class
