''' <summary>
''' Computes the interference and signal-to-interference metrics that one subset of interferers
''' causes to the victim link at a single simulation step. The constructor fixes the subset as
''' indices into SystemObj.ITVRLink. ComputeMetrics sums, in linear power, the carrier-loop and
''' data-loop interference of each interferer in the subset whose InterferenceEventFlag is set. It
''' converts those sums into N/I, C/(N+I), D/I and Eb/(No+Io), compares them with the system
''' criteria to set margins and InterferenceExcessFlag, and then calls UpdateFDP to fill the
''' per-step IoFDP array. Compute363metric is a separate call that finds the worst D/I over the
''' victim's frequency slices.
''' </summary>
Public Class AggregatedMetricsCls

    ''' <summary>
    ''' Linear sums of interference power; the dB fields below are 10·log10 of these and are set
    ''' only while the victim link is transmitting.
    ''' </summary>
    Public TotalCarrierInterference As Double
    Public TotalDataInterference As Double
    Public TotalCarrierInterferencedB As Double
    Public TotalDataInterferencedB As Double           'I: Cumulative Interference
    Public CoverNo As Double
    Public CoverN As Double
    Public CoverI As Double
    Public CoverNI As Double
    Public CoverIo As Double
    Public NoverI As Double
    Public DoverNo As Double
    Public DoverN As Double
    Public DoverI As Double
    Public DoverNI As Double
    Public DoverIo As Double
    Public EboverNo As Double
    Public EboverIo As Double
    Public EboverNoIo As Double
    Public Io As Double

    ''' <summary>
    ''' Positive margins mean the metric is above its criterion; MarginIo is the reverse, criterion
    ''' minus Io.
    ''' </summary>
    Public MarginNoverI As Double
    Public MarginDoverI As Double
    Public MarginEboverNoIo As Double

    Public MarginCoverNI As Double
    Public MarginIo As Double   'Reverse Margin wrt to Ioverlap.

    ''' <summary>
    ''' Set when any margin is negative and cleared when all are positive; it is left unchanged when
    ''' a margin is exactly zero and none is negative.
    ''' </summary>
    Public InterferenceExcessFlag As Boolean = False

    'Information on lists of involved interferers
    Public SubsetID As String
    Public InterferersIndexList As List(Of Integer) = New List(Of Integer)
    Public InterferersIDList As List(Of String) = New List(Of String)

    ''' <summary>
    ''' Each entry is {slice frequency, D/I in dB}, with one entry per victim 363 slice, rebuilt by
    ''' Compute363metric.
    ''' </summary>
    Public DoverI363List As List(Of Double()) = New List(Of Double())
    Public DoverI363 As Double
    Public Freq363 As Double    'In Hz
    Public Slice363 As Integer  'Index in the list of the most critical slice

    ''' <summary>
    ''' The initial upper bound of 1 is the marker that UpdateFDP uses to resize the array once to
    ''' FDPStepNumber entries.
    ''' </summary>
    Public IoFDP(0 To 1) As Double

    Public InterferenceEventFlag As Boolean = False

    ''' <summary>
    ''' Stays at -999 unless the victim receiver is a GSO link and at least one active interferer
    ''' contributes a positive linear epfd.
    ''' </summary>
    Public epfd As Double

    ' ******************************************** CONSTRUCTOR *******************************************************
    Public Sub New(ByVal SystemObj As SystemCls, ByVal IndexList As List(Of Integer), ByVal ID As String)

        ' Each index must be valid in SystemObj.ITVRLink, because the ID list is filled from that
        ' link's transmitter PlayerID in the same order.
        SubsetID = ID
        For i = 0 To IndexList.Count - 1
            InterferersIndexList.Add(IndexList(i))
            InterferersIDList.Add(SystemObj.ITVRLink(InterferersIndexList(i)).Transmitter.PlayerID)
        Next

    End Sub
    ' ******************************************** COMPUTE METRICS *******************************************************
    Public Sub ComputeMetrics(ByVal SystemObj As SystemCls)

        MarginNoverI = 999
        MarginDoverI = 999
        MarginEboverNoIo = 999
        MarginCoverNI = 999
        MarginIo = -999
        ' The margins are reassigned at the end of the method; epfd keeps this -999 unless the GSO
        ' branch below replaces it.
        epfd = -999
        Dim TotalEPFD As Double = 0


        Dim interferenceDetected As Boolean = False
        InterferenceEventFlag = False
        If SystemObj.VTVRLink.LinkTransmission = True Then

            'I
            TotalCarrierInterference = 1E-99  'Linear
            ' The 1E-99 floor keeps Log10 finite when no interferer is active; it then gives
            ' 10·log10(1E-99) = -990 dB.
            TotalDataInterference = 1E-99  'Linear

            For kk = 0 To InterferersIndexList.Count - 1
                If SystemObj.ITVRLink(InterferersIndexList(kk)).InterferenceEventFlag = True Then
                    ' The dB values are summed in linear power, so two interferers at -150 dBW
                    ' each give 2E-15 W, which is about -147 dB.
                    TotalCarrierInterference = TotalCarrierInterference + (10 ^ (SystemObj.ITVRLink(InterferersIndexList(kk)).CarrierLoopIdB / 10))
                    TotalDataInterference = TotalDataInterference + (10 ^ (SystemObj.ITVRLink(InterferersIndexList(kk)).DataLoopIdB / 10))
                    InterferenceEventFlag = True
                    If SystemObj.VTVRLink.Receiver.isGSOlink = True Then
                        TotalEPFD = TotalEPFD + SystemObj.ITVRLink(InterferersIndexList(kk)).epfdLinear
                    End If
                End If
            Next
            ' The GSO test is repeated so that epfd stays at its sentinel for non-GSO receivers
            ' and when nothing was summed.
            If SystemObj.VTVRLink.Receiver.isGSOlink And TotalEPFD > 0 Then
                epfd = 10 * Math.Log10(TotalEPFD)
            End If
            TotalCarrierInterferencedB = 10 * Math.Log10(TotalCarrierInterference)
            TotalDataInterferencedB = 10 * Math.Log10(TotalDataInterference)

            Dim No As Double = SystemObj.VTVRLink.Receiver.NoiseDensity    'No dBW/Hz

            'Corrected C/N0 for the TechBWDeg
            Dim BWCarrierLoopdB As Double = SystemObj.VTVRLink.Receiver.BWCarrierLoopdB
            Dim BWDataLoopdB As Double = SystemObj.VTVRLink.Receiver.BWDataLoopdB
            Dim TechDegCarrierLoop As Double = SystemObj.VTVRLink.Receiver.TechDegCarrierLoop
            Dim TechDegDataLoop As Double = SystemObj.VTVRLink.Receiver.TechDegDataLoop
            Dim RFIFtotalBWdB As Double = SystemObj.VTVRLink.Receiver.RFIFtotalBWdB

            'Project Io into IoverOverlap taking into consideration the RL Bandwidth
            If SystemObj.VTVRLink.isCarrierOnly = False Then
                ' Subtracting the bandwidth in dB turns total power into a density, and 30 is
                ' added; for example, -140 dB of data interference over 60 dBHz gives Io = -140 -
                ' 60 + 30 = -170.
                Io = TotalDataInterferencedB - RFIFtotalBWdB + 30  'Needed for the Cumulative and PFD Margin computation and the FDP Compatibility Bar, output in terms of Ioverlap dBW
            End If
            If SystemObj.VTVRLink.isCarrierOnly = True Then
                ' Carrier-only victims measure Io from the carrier-loop interference over the
                ' carrier-loop bandwidth.
                Io = TotalCarrierInterferencedB - BWCarrierLoopdB + 30
            End If

            ' No gets the same +30 offset as Io, so for No = -200 and Io = -170 the result is -200
            ' + 30 + 170 = 0 dB.
            NoverI = No + 30 - Io   'Carrier metric

            ' One-way or IFIC victims skip the C/D ratios and get 999 sentinels, so only N/I can
            ' produce a negative margin for them.
            If SystemObj.VTVRLink.isOneWay = False And SystemObj.VTVRLink.Receiver.IFICflag = False Then

                'C/(I+No)
                Dim Ccdb As Double = SystemObj.VTVRLink.Transmitter.ModulationObj.CarrierLeveldB
                Dim Cddb As Double = SystemObj.VTVRLink.Transmitter.ModulationObj.DataLeveldB
                Dim Modulation As String = SystemObj.VTVRLink.Transmitter.ModulationObj.ModulationScheme
                Dim PowerdB As Double = SystemObj.VTVRLink.ReceivedPower
                ' The carrier level and technological degradation adjust the received power before
                ' noise is removed; C/N then narrows C/No to the carrier-loop bandwidth.
                CoverNo = PowerdB + Ccdb - TechDegCarrierLoop - No
                CoverN = CoverNo - BWCarrierLoopdB
                CoverI = PowerdB + Ccdb - TechDegCarrierLoop - TotalCarrierInterferencedB
                ' Noise and interference are combined in linear terms, so C/I = 10 dB and C/N = 10
                ' dB give about 6.99 dB.
                CoverNI = -10 * Math.Log10(10 ^ (-CoverI / 10) + 10 ^ (-CoverN / 10))
                CoverIo = CoverI + BWCarrierLoopdB    'This is C/Io assuming no demod technological degradation

#Region "PFD Data Metric"
                'C/(I+No)
                If Modulation <> "Carrier Only" Then

                    ' The symbol rate must be positive for this Log10 to be finite; Eb/No and
                    ' Eb/Io are then D/No and D/Io minus this value.
                    Dim SymbolRatedB As Double = 10 * Math.Log10(SystemObj.VTVRLink.Transmitter.SymbolRate)

                    DoverNo = PowerdB + Cddb - TechDegDataLoop - No
                    DoverN = DoverNo - RFIFtotalBWdB
                    DoverI = PowerdB + Cddb - TechDegDataLoop - TotalDataInterferencedB
                    DoverIo = DoverI + RFIFtotalBWdB

                    DoverNI = -10 * Math.Log10(10 ^ (-DoverN / 10) + 10 ^ (-DoverI / 10))
                    EboverNo = DoverNo - SymbolRatedB
                    EboverIo = DoverIo - SymbolRatedB

                    ' Same linear combination as C/(N+I), applied to the Eb ratios.
                    EboverNoIo = -10 * Math.Log10(10 ^ (-EboverIo / 10) + 10 ^ (-EboverNo / 10))
                ElseIf Modulation = "Carrier Only" Then

                    ' The 999 sentinels keep these margins positive, so a carrier-only modulation
                    ' never flags a data excess.
                    DoverI = 999
                    EboverNoIo = 999

                End If
                '*************************************************************************************************************
#End Region
            Else

                DoverI = 999.0
                CoverNI = 999
                EboverNoIo = 999.0

            End If

        End If

        ' Criteria come from SystemObj; the margins are recomputed here even when the victim is
        ' not transmitting, using whatever the metric fields currently hold.
        MarginNoverI = NoverI - SystemObj.NoverICrit
        MarginDoverI = DoverI - SystemObj.DoverICrit

        MarginEboverNoIo = EboverNoIo - SystemObj.EboverNoIoCrit
        MarginCoverNI = CoverNI - SystemObj.CoverNICrit

        MarginIo = SystemObj.IoCrit - Io

        'Excess Flag update

        'Loop Margin
        If MarginNoverI > 0 And MarginDoverI > 0 And MarginEboverNoIo > 0 And MarginCoverNI > 0 Then
            interferenceDetected = False
            InterferenceExcessFlag = False
        End If

        If MarginNoverI < 0 Or MarginDoverI < 0 Or MarginEboverNoIo < 0 Or MarginCoverNI < 0 Then
            interferenceDetected = True
            InterferenceExcessFlag = True
        End If

        ' Runs last, so IoFDP reflects the same interferer flags as the metrics above.
        UpdateFDP(SystemObj)

    End Sub

    ''' <summary>
    ''' For FSS FDP receivers, fills IoFDP with one Io value per FDP step, re-weighting each active
    ''' interferer by the receive gain of that step.
    ''' </summary>
    Public Sub UpdateFDP(SystemObj As SystemCls)
        ' ******************************************** IoFDP *******************************************************
        If SystemObj.VTVRLink.Receiver.FSSFDP Then
            Dim index As Integer

            Dim ITVRRXGain As Double
            Dim PowerSumFDP As Double

            ' ReDim without Preserve discards the contents, which is harmless because the loop
            ' below writes every element.
            If IoFDP.GetUpperBound(0) = 1 Then
                'Resize IoFDP
                ReDim IoFDP(SystemObj.VTVRLink.Receiver.FDPStepNumber - 1)
            End If

            ITVRRXGain = 0.0
            PowerSumFDP = 10 ^ -35

            For ii = 0 To SystemObj.VTVRLink.Receiver.FDPStepNumber - 1

                ' The sum restarts at each step from a 1E-35 floor, so a step with no active
                ' interferer gives 10·log10(1E-35) - RFIFtotalBWdB + 30.
                PowerSumFDP = 10 ^ -35
                IoFDP(ii) = -999

                For jj = 0 To InterferersIndexList.Count - 1
                    index = InterferersIndexList(jj)
                    If SystemObj.ITVRLink(index).InterferenceEventFlag Then
                        ' The nominal RXGain is replaced by the gain for this step; DataLoopIdB =
                        ' -150, RXGainFDP = 40 and RXGain = 30 give -140 dB.
                        ITVRRXGain = SystemObj.ITVRLink(index).DataLoopIdB + SystemObj.ITVRLink(index).RXGainFDP(ii) - SystemObj.ITVRLink(index).RXGain
                        PowerSumFDP = PowerSumFDP + 10 ^ (ITVRRXGain / 10)
                    End If
                Next

                ' Uses the same density conversion and +30 offset as the non-carrier-only Io in
                ' ComputeMetrics.
                IoFDP(ii) = 10 * Math.Log10(PowerSumFDP) - SystemObj.VTVRLink.Receiver.RFIFtotalBWdB + 30
            Next

        End If
    End Sub
    ' ******************************************** 363 Computation *******************************************************
    Public Sub Compute363metric(ByVal SystemObj As SystemCls)

        ' Stays at 999 when no slice qualifies, and Freq363 and Slice363 then keep their earlier
        ' values.
        DoverI363 = 999
        If SystemObj.InterferenceEventFlag = True Then

            Dim SumInterference363(0) As Double
            Dim index As Integer
            ' The array is sized by the victim's slice count; each interferer's Power363 must not
            ' have more slices than that.
            ReDim SumInterference363(SystemObj.VTVRLink.Power363.Count - 1)
            For jj = 0 To SumInterference363.Count - 1
                SumInterference363(jj) = 0.0
            Next
            DoverI363List.Clear()

            For mm = 0 To InterferersIndexList.Count - 1
                index = InterferersIndexList(mm)
                For uu = 0 To SystemObj.ITVRLink(index).Power363.Count - 1
                    If SystemObj.ITVRLink(index).InterferenceEventFlag = True Then
                        ' Only interferers with an active event add to the slice sums, in linear
                        ' power.
                        SumInterference363(uu) = SumInterference363(uu) + 10 ^ (SystemObj.ITVRLink(index).Power363(uu) / 10)
                    End If
                Next
            Next
            If SystemObj.VTVRLink.isOneWay = False And SystemObj.VTVRLink.Receiver.IFICflag = False Then

                For jj = 0 To SystemObj.VTVRLink.SignalFraction363.Count - 1
                    ' A slice that no active interferer reached has a sum of 0, and Math.Log10(0)
                    ' is negative infinity, so its D/I is +Infinity and it is never picked.
                    DoverI363List.Add({SystemObj.VTVRLink.Frequency363(jj), SystemObj.VTVRLink.Power363(jj) - 10 * Math.Log10(SumInterference363(jj))})
                    ' The strict comparison keeps the first slice when two slices tie. Slices
                    ' without victim signal are never the worst.
                    If DoverI363List(jj)(1) < DoverI363 And SystemObj.VTVRLink.SignalFraction363(jj) > 0.0 Then
                        DoverI363 = DoverI363List(jj)(1)
                        Freq363 = DoverI363List(jj)(0)
                        Slice363 = jj
                    End If
                Next

            End If

        End If

    End Sub

End Class
