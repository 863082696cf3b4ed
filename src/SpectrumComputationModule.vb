''' <summary>
''' Estimates how much of a signal's power falls inside a receiver's passbands, for interference
''' studies between a victim link and an interfering link. PowerFraction places the data-loop and
''' carrier-loop windows around the victim frequency and its subcarrier sidebands. It then adds
''' sideband integrals from SpectrumIntegral or NoiseIntegral to discrete carrier and tone lines,
''' and stores two totals on the interfering link. VictimPowerFraction363 and
''' InterfererPowerFraction363 instead sweep a grid of 1e-6 GHz slices and fill the links'
''' SignalFraction363 lists, dropping entries past each list's Count. SpectrumInput turns a
''' modulation scheme and index into dB levels via BesselValue, and ComputeMaxGain gives an antenna
''' gain in dB.
''' </summary>
Module SpectrumComputationModule
    ''' <summary>
    ''' Fills ITVRLink.CarrierLoopIntFraction and DataLoopIntFraction with the linear share of the
    ''' interferer's power that lands in the victim receiver's carrier-loop and data-loop windows.
    ''' Bandwidths and matched-filter settings come from ITVRLink.Receiver, the victim's subcarrier
    ''' from VTVRLink.Transmitter, and the interferer's levels, bandwidth and Butterworth settings
    ''' from ITVRLink.Transmitter. Every frequency is handled in GHz.
    ''' </summary>
    Public Sub PowerFraction(ByRef VTVRLink As LinkCls, ByRef ITVRLink As LinkCls)
        Dim Finf As Double, Fsup As Double
        Dim CarrierLoopPowerFractionMinusSubCarrier As Double = 0.0
        Dim DataLoopPowerFractionMinusSubCarrier As Double = 0.0
        Dim ToneDataLoopPowerFractionMinusSubCarrier As Double = 0.0
        Dim InterfererHighFrequency As Double
        Dim InterfererLowFrequency As Double
        Dim VictimHighFrequency As Double
        Dim VictimLowFrequency As Double
        Dim CarrierLoopPowerFractionPlusSubCarrier As Double = 0.0
        Dim DataLoopPowerFractionPlusSubCarrier As Double = 0.0
        Dim ToneDataLoopPowerFractionPlusSubCarrier As Double = 0.0
        Dim CarrierLoopPowerFractionCarrier As Double = 0.0
        Dim ToneDataLoopPowerFractionCarrier As Double = 0.0
        Dim CarrierLoopIntMidFraction As Double = 0.0
        ' Bandwidths are stored in Hz and scaled to GHz. The data-loop window reaches the full
        ' BWDataLoop on each side of its centre, so 1 MHz gives 0.001 GHz and a window 0.002 GHz
        ' wide. The carrier-loop window further down uses only half of BWCarrierLoop on each side.
        Dim VictimRcvBW As Double = ITVRLink.Receiver.BWDataLoop / 1000000000.0
        Dim VictimRcvBWCarrier As Double = ITVRLink.Receiver.BWCarrierLoop / 1000000000.0
        Dim VictimSubCarrier As Double = 0.0
        ' The victim has subcarrier sidebands only on a two-way link without the IFIC flag.
        ' Otherwise VictimSubCarrier stays 0 and the single baseband window is used.
        If VTVRLink.isOneWay = False And VTVRLink.Receiver.IFICflag = False Then
            VictimSubCarrier = VTVRLink.Transmitter.ModulationObj.SubcarrierFrequency / 1000000000.0
        Else
            VictimSubCarrier = 0.0
        End If
        ' ReceivedFrequency is combined with the GHz-scaled bandwidths without any scaling, so it
        ' has to be in GHz already.
        Dim VictimFrequency As Double = VTVRLink.ReceivedFrequency
        Dim InterferenceSubCarrier As Double = ITVRLink.Transmitter.ModulationObj.SubcarrierFrequency / 1000000000.0
        Dim InterferenceTotalBW As Double = ITVRLink.Transmitter.ITBandwidth / 1000000000.0
        Dim InterferenceFrequency As Double = ITVRLink.ReceivedFrequency
        Dim Modulation As String = ITVRLink.Transmitter.ModulationObj.ModulationScheme
        ' dB levels become linear power ratios. −6 dB gives 0.251 and 0 dB gives 1. The −99 dB
        ' used for absent components gives 1e-99, which is negligible in the sums below.
        Dim DataLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.DataLeveldB / 10.0)
        Dim CarrierLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.CarrierLeveldB / 10.0)
        Dim ToneLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.ToneLeveldB / 10.0)
        Dim CodeLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.CodeLeveldB / 10.0)
        ' Butterworth settings come from the interferer's transmitter and shape the interferer
        ' spectrum inside the integrators. Matched-filter settings come from the receiver.
        Dim VictimButterWorth As Boolean = ITVRLink.Transmitter.ButterWorth
        Dim VictimButterWorthOrder As Double = ITVRLink.Transmitter.ButterWorthOrder
        Dim VictimButterWorthFrequency As Double = ITVRLink.Transmitter.ButterWorthFrequency
        Dim VictimMatchedFilter As Boolean = ITVRLink.Receiver.MatchedFilter
        Dim VictimMatchedFilterType As String = ITVRLink.Receiver.MatchedFilterType
        ITVRLink.CarrierLoopIntFraction = 0.0
        ITVRLink.DataLoopIntFraction = 0.0
        ' Sideband centres are the carrier plus and minus the subcarrier. Example: an interferer
        ' at 8.45 GHz with a 0.0005 GHz subcarrier has sidebands at 8.4495 and 8.4505 GHz. With no
        ' subcarrier both collapse onto 8.45.
        VictimLowFrequency = VictimFrequency - VictimSubCarrier
        VictimHighFrequency = VictimFrequency + VictimSubCarrier
        InterfererLowFrequency = InterferenceFrequency - InterferenceSubCarrier
        InterfererHighFrequency = InterferenceFrequency + InterferenceSubCarrier
        If VictimSubCarrier = 0.0 Then 'BBE or no SubCarrier
            'Receiver in baseband (BBE stage)
            Finf = VictimFrequency - VictimRcvBW
            ' A single data-loop window centred on the victim carrier. The upper-window terms are
            ' set to 0 after the modulation branches, so only the lower-window terms count here.
            Fsup = VictimFrequency + VictimRcvBW
            ' A noise-like interferer has no discrete lines, so only the flat-density overlap from
            ' NoiseIntegral counts, and it is not scaled by any level.
            If Modulation = "Noise-Density" Then
                DataLoopPowerFractionMinusSubCarrier = NoiseIntegral(Finf, Fsup, InterferenceFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
                ToneDataLoopPowerFractionMinusSubCarrier = 0.0
                CarrierLoopPowerFractionMinusSubCarrier = 0.0
            ElseIf Modulation = "Hybrid Ranging Signal" Then
                ' Hybrid ranging is modelled as two code sidebands at half of CodeLevel each, a
                ' carrier line, and two tone lines at half of ToneLevel each. SpectrumIntegral
                ' returns the fraction of one sideband inside the window, which is then weighted
                ' by that sideband's level.
                DataLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                ToneDataLoopPowerFractionMinusSubCarrier = 0.0
                ' A discrete line counts only when it is strictly inside the window, so a line
                ' exactly on Finf or Fsup adds nothing. With no interferer subcarrier, both tone
                ' lines sit on the carrier and together add the full ToneLevel.
                If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionMinusSubCarrier += CarrierLevel
                If Finf < InterfererLowFrequency And Fsup > InterfererLowFrequency Then ToneDataLoopPowerFractionMinusSubCarrier += ToneLevel / 2.0
                If Finf < InterfererHighFrequency And Fsup > InterfererHighFrequency Then ToneDataLoopPowerFractionMinusSubCarrier += ToneLevel / 2.0
                CarrierLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
            Else
                ' For every other scheme each sideband carries half of DataLevel, and the upper
                ' sideband's share is kept in the Carrier… variable. Example: a BPSK interferer
                ' without subcarrier, DataLevel 1, and a window holding 80% of the spectrum. Both
                ' integrals return 0.8, and the two halves sum to 0.8.
                DataLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                ToneDataLoopPowerFractionMinusSubCarrier = 0.0
                ' Here the carrier line is assigned rather than added, since it is the only
                ' discrete line in these schemes.
                If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionMinusSubCarrier = CarrierLevel
                CarrierLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
            End If
            DataLoopPowerFractionPlusSubCarrier = 0.0
            ToneDataLoopPowerFractionPlusSubCarrier = 0.0
            CarrierLoopPowerFractionPlusSubCarrier = 0.0
        Else 'subcarrier
            'Receiver at lower subcarrier frequency
            Finf = VictimFrequency - VictimSubCarrier - VictimRcvBW
            ' First of two windows, centred on the victim's lower sideband. VictimLowFrequency is
            ' passed as the matched-filter reference, so the matched filter is centred where the
            ' window is.
            Fsup = VictimFrequency - VictimSubCarrier + VictimRcvBW
            If Modulation = "Noise-Density" Then
                DataLoopPowerFractionMinusSubCarrier = NoiseIntegral(Finf, Fsup, InterferenceFrequency, InterferenceTotalBW, VictimLowFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
                ToneDataLoopPowerFractionMinusSubCarrier = 0.0
                CarrierLoopPowerFractionMinusSubCarrier = 0.0
            ElseIf Modulation = "Hybrid Ranging Signal" Then
                DataLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimLowFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                ToneDataLoopPowerFractionMinusSubCarrier = 0.0
                If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionMinusSubCarrier += CarrierLevel
                If Finf < InterfererLowFrequency And Fsup > InterfererLowFrequency Then ToneDataLoopPowerFractionMinusSubCarrier += ToneLevel / 2.0
                If Finf < InterfererHighFrequency And Fsup > InterfererHighFrequency Then ToneDataLoopPowerFractionMinusSubCarrier += ToneLevel / 2.0
                CarrierLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimLowFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
            Else
                DataLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimLowFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                ToneDataLoopPowerFractionMinusSubCarrier = 0.0
                If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionMinusSubCarrier = CarrierLevel
                CarrierLoopPowerFractionMinusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimLowFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
            End If

            'Receiver at higher subcarrier frequency
            Finf = VictimFrequency + VictimSubCarrier - VictimRcvBW
            ' Second window, around the victim's upper sideband, with the same components tested
            ' again. The two windows overlap only when the subcarrier is smaller than the
            ' data-loop bandwidth. A component in that overlap then contributes to both sets of
            ' terms.
            Fsup = VictimFrequency + VictimSubCarrier + VictimRcvBW
            If Modulation = "Noise-Density" Then
                DataLoopPowerFractionPlusSubCarrier = NoiseIntegral(Finf, Fsup, InterferenceFrequency, InterferenceTotalBW, VictimHighFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
                ToneDataLoopPowerFractionPlusSubCarrier = 0.0
                CarrierLoopPowerFractionPlusSubCarrier = 0.0
            ElseIf Modulation = "Hybrid Ranging Signal" Then
                DataLoopPowerFractionPlusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimHighFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                ToneDataLoopPowerFractionPlusSubCarrier = 0.0
                If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionPlusSubCarrier += CarrierLevel
                If Finf < InterfererLowFrequency And Fsup > InterfererLowFrequency Then ToneDataLoopPowerFractionPlusSubCarrier += ToneLevel / 2.0
                If Finf < InterfererHighFrequency And Fsup > InterfererHighFrequency Then ToneDataLoopPowerFractionPlusSubCarrier += ToneLevel / 2.0
                CarrierLoopPowerFractionPlusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimHighFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
            Else
                DataLoopPowerFractionPlusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimHighFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                ToneDataLoopPowerFractionPlusSubCarrier = 0.0
                If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionPlusSubCarrier = CarrierLevel
                CarrierLoopPowerFractionPlusSubCarrier = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimHighFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
            End If
        End If

        ' The carrier-loop window is always centred on the victim carrier, whether or not a
        ' subcarrier exists, and spans BWCarrierLoop in total. Example: 100 Hz gives 1e-7 GHz, so
        ' the window is V ± 5e-8 GHz. VictimRcvBW, not the carrier-loop width, is still passed as
        ' the matched-filter bandwidth.
        Finf = VictimFrequency - VictimRcvBWCarrier / 2.0
        Fsup = VictimFrequency + VictimRcvBWCarrier / 2.0
        If Modulation = "Noise-Density" Then
            CarrierLoopPowerFractionCarrier = NoiseIntegral(Finf, Fsup, InterferenceFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
            ToneDataLoopPowerFractionCarrier = 0.0
            CarrierLoopIntMidFraction = 0.0
        ElseIf Modulation = "Hybrid Ranging Signal" Then
            ' The two code-sideband shares go into CarrierLoopPowerFractionCarrier and
            ' CarrierLoopIntMidFraction. Tone and carrier lines are added as in the data windows.
            CarrierLoopPowerFractionCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
            ToneDataLoopPowerFractionCarrier = 0.0
            If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionCarrier += CarrierLevel
            If Finf < InterfererLowFrequency And Fsup > InterfererLowFrequency Then ToneDataLoopPowerFractionCarrier += ToneLevel / 2.0
            If Finf < InterfererHighFrequency And Fsup > InterfererHighFrequency Then ToneDataLoopPowerFractionCarrier += ToneLevel / 2.0
            CarrierLoopIntMidFraction = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
        Else
            CarrierLoopPowerFractionCarrier = SpectrumIntegral(Finf, Fsup, InterfererLowFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
            ' ToneDataLoopPowerFractionCarrier keeps its initial 0 unless the carrier line falls
            ' strictly inside the narrow carrier-loop window.
            If Finf < InterferenceFrequency And Fsup > InterferenceFrequency Then ToneDataLoopPowerFractionCarrier = CarrierLevel
            CarrierLoopIntMidFraction = SpectrumIntegral(Finf, Fsup, InterfererHighFrequency, InterferenceTotalBW, VictimFrequency, VictimRcvBW, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
        End If

        ' The carrier-loop total is the lower-sideband share, plus the discrete lines, plus the
        ' upper-sideband share. The data-loop total adds the three terms of each data window; the
        ' upper ones are 0 in the baseband case.
        ITVRLink.CarrierLoopIntFraction = CarrierLoopPowerFractionCarrier + ToneDataLoopPowerFractionCarrier + CarrierLoopIntMidFraction
        ITVRLink.DataLoopIntFraction = DataLoopPowerFractionMinusSubCarrier + ToneDataLoopPowerFractionMinusSubCarrier + CarrierLoopPowerFractionMinusSubCarrier + DataLoopPowerFractionPlusSubCarrier + ToneDataLoopPowerFractionPlusSubCarrier + CarrierLoopPowerFractionPlusSubCarrier
        ' A zero fraction is replaced by 1e-99 (−990 dB), so the stored values are never exactly
        ' 0. Math.Log10 of 0 would give negative infinity.
        If ITVRLink.CarrierLoopIntFraction = 0.0 Then ITVRLink.CarrierLoopIntFraction = 10 ^ -99
        If ITVRLink.DataLoopIntFraction = 0.0 Then ITVRLink.DataLoopIntFraction = 10 ^ -99

    End Sub

    ''' <summary>
    ''' Trapezoidal integration, between Finf and Fsup in GHz, of one sideband's power spectrum
    ''' centred at ITFreq with main-lobe width ITLobeWidth. A Butterworth response and a matched
    ''' filter centred at VRFreq with bandwidth VRDataLoopBW can shape it. BI-PHASE and Hybrid
    ''' Ranging Signal use 2·(sin²x/x)²; every other scheme uses (sin x/x)², with x = π(f −
    ''' ITFreq)/ITLobeWidth.
    ''' </summary>
    Private Function SpectrumIntegral(ByVal Finf As Double, ByVal Fsup As Double, ByVal ITFreq As Double, ByVal ITLobeWidth As Double, ByVal VRFreq As Double, ByVal VRDataLoopBW As Double, _
                                      ByVal Butterworth As Boolean, ByVal ButterWorthOrder As Double, ByVal ButterWorthFrequency As Double, ByVal MatchedFilter As Boolean, _
                                      ByVal MatchedFilterType As String, ByVal ModulationScheme As String) As Double 'Returns the normalized spectrum integral between Finf and Fsup
        Dim DeltaX As Double
        Dim DeltaF As Double
        Dim integral As Double
        Dim y As Double
        Dim NumberOfIntervals As Integer
        Dim NormalizedFrequency As Double
        Dim MatchedFilterFrequency As Double
        Dim Bandwidth As Double = Fsup - Finf
        Dim LeftHalfLobeIntegral As Double

        ' A lobe narrower than 1e-9 GHz (1 Hz) is taken to put nothing in the window, which also
        ' keeps the divisions by ITLobeWidth away from zero.
        If ITLobeWidth >= (10 ^ -9) Then
            ' About 20 samples per lobe width, bounded to 50–20000, with the Double result rounded
            ' to Integer. Example: a 0.002 GHz window on a 0.0001 GHz lobe gives 400 intervals. A
            ' window equal to one lobe gives 20, which is raised to 50.
            NumberOfIntervals = 20.0 * Bandwidth / ITLobeWidth
            If NumberOfIntervals < 50 Then
                NumberOfIntervals = 50
            End If
            If NumberOfIntervals > 20000 Then
                NumberOfIntervals = 20000
            End If
            ' Without filtering, an interferer whose ±10 lobe widths lie wholly inside the window
            ' counts as fully received, and the function returns exactly 1 without summing.
            ' Example: a 0.0001 GHz lobe at 8.45 GHz needs Finf ≤ 8.449 and Fsup ≥ 8.451.
            If (Butterworth = False) And (MatchedFilter = False) Then
                If ((ITFreq - 10.0 * ITLobeWidth) >= Finf) And ((ITFreq + 10.0 * ITLobeWidth) <= Fsup) Then
                    SpectrumIntegral = 1.0
                    Exit Function
                End If
            End If

            ' Step width in GHz. The 1e9 factors cancel, leaving (Fsup − Finf)/NumberOfIntervals.
            DeltaX = (Fsup * 1000000000.0 - Finf * 1000000000.0) / NumberOfIntervals / 1000000000.0
            ' The 1e-9 added to x keeps the division by x finite when a sample falls exactly on
            ' ITFreq. There the sinc form gives about 1 and the bi-phase form about 0.
            NormalizedFrequency = (Math.PI / ITLobeWidth) * (Finf - ITFreq) + 1.0 * 10 ^ -9
            If ModulationScheme = "BI-PHASE" Then
                y = 2.0 * ((Math.Sin(NormalizedFrequency) ^ 2.0 / NormalizedFrequency) ^ 2.0)
            ElseIf ModulationScheme = "Hybrid Ranging Signal" Then
                y = 2.0 * ((Math.Sin(NormalizedFrequency) ^ 2.0 / NormalizedFrequency) ^ 2.0)
            Else
                y = (Math.Sin(NormalizedFrequency) / NormalizedFrequency) ^ 2.0
            End If
            ' Only this first sample is lifted to 1e-9 when it is exactly 0; interior and final
            ' samples may stay 0.
            If y = 0.0 Then y = 1.0 * 10.0 ^ -9
            ' Dividing by the Butterworth factor, which is at least 1 for an integer order,
            ' attenuates the spectrum away from ITFreq.
            If Butterworth Then y = y / ButterWorthFilterAttenuation(NormalizedFrequency, ButterWorthOrder, ButterWorthFrequency)
            ' With a matched filter, each end sample is set to 1e-9 instead of being weighted, so
            ' only the interior samples carry the filtered shape.
            If MatchedFilter Then y = 1.0 * 10.0 ^ -9
            ' End samples take half weight, as in the trapezoidal rule.
            integral = y / 2.0

            For k As Integer = 1 To NumberOfIntervals - 1
                DeltaF = Finf + k * DeltaX
                NormalizedFrequency = (Math.PI / ITLobeWidth) * (DeltaF - ITFreq) + 1.0 * 10 ^ -9
                ' The matched-filter response is measured from the receiver centre VRFreq and
                ' scaled by VRDataLoopBW, not by the interferer lobe width. It therefore stays
                ' fixed to the receiver while the interferer moves.
                MatchedFilterFrequency = (Math.PI / VRDataLoopBW) * (DeltaF - VRFreq) + 1.0 * 10 ^ -9
                If ModulationScheme = "BI-PHASE" Then
                    y = 2.0 * ((Math.Sin(NormalizedFrequency) ^ 2.0 / NormalizedFrequency) ^ 2.0)
                ElseIf ModulationScheme = "Hybrid Ranging Signal" Then
                    y = 2.0 * ((Math.Sin(NormalizedFrequency) ^ 2.0 / NormalizedFrequency) ^ 2.0)
                Else
                    y = (Math.Sin(NormalizedFrequency) / NormalizedFrequency) ^ 2.0
                End If
                If Butterworth Then y = y / ButterWorthFilterAttenuation(NormalizedFrequency, ButterWorthOrder, ButterWorthFrequency)
                If MatchedFilter Then y *= MatchedFilterAttenuation(MatchedFilterFrequency, MatchedFilterType)
                integral += y
            Next k
            NormalizedFrequency = (Math.PI / ITLobeWidth) * (Fsup - ITFreq) + 1.0 * 10 ^ -9
            If ModulationScheme = "BI-PHASE" Then
                y = 2.0 * ((Math.Sin(NormalizedFrequency) ^ 2.0 / NormalizedFrequency) ^ 2.0)
            ElseIf ModulationScheme = "Hybrid Ranging Signal" Then
                y = 2.0 * ((Math.Sin(NormalizedFrequency) ^ 2.0 / NormalizedFrequency) ^ 2.0)
            Else
                y = (Math.Sin(NormalizedFrequency) / NormalizedFrequency) ^ 2.0
            End If
            If Butterworth = True Then y = y / ButterWorthFilterAttenuation(NormalizedFrequency, ButterWorthOrder, ButterWorthFrequency)
            If MatchedFilter = True Then y = 1.0 * 10.0 ^ -9
            integral += y / 2.0
            ' For both shapes, the integral over all frequencies equals ITLobeWidth: ∫sin²x/x² dx
            ' = π and ∫sin⁴x/x² dx = π/2, with df = ITLobeWidth/π·dx. An unfiltered full spectrum
            ' therefore comes to about 1, matching the early return above.
            LeftHalfLobeIntegral = integral * DeltaX / ITLobeWidth 'Integral is normalized to the lobe peak value

        Else
            LeftHalfLobeIntegral = 0.0
        End If
        SpectrumIntegral = LeftHalfLobeIntegral
    End Function

    ''' <summary>
    ''' Fraction of a flat noise density, spread evenly over ITFreq ± ITLobeWidth/2, that lies
    ''' between Finf and Fsup. Without filters it is the exact overlap length divided by the band
    ''' width. With a Butterworth or matched filter it is integrated numerically, using the same x
    ''' normalisation as SpectrumIntegral.
    ''' </summary>
    Private Function NoiseIntegral(ByVal Finf As Double, ByVal Fsup As Double, ByVal ITFreq As Double, ByVal ITLobeWidth As Double, ByVal VRFreq As Double, ByVal VRDataLoopBW As Double, _
                                      ByVal Butterworth As Boolean, ByVal ButterWorthOrder As Double, ByVal ButterWorthFrequency As Double, ByVal MatchedFilter As Boolean, _
                                      ByVal MatchedFilterType As String) As Double 'Returns the normalized noise-density integral between Finf and Fsup
        Dim DeltaX As Double
        Dim DeltaF As Double
        Dim integral As Double
        Dim y As Double
        Dim NumberOfIntervals As Integer
        Dim NormalizedFrequency As Double
        Dim MatchedFilterFrequency As Double
        Dim Bandwidth As Double = Fsup - Finf
        Dim OffLobeIntegral As Double
        Dim LowerLimit As Double
        Dim UpperLimit As Double
        NumberOfIntervals = 50

        ' Overlap of [Finf, Fsup] with the noise band. Example: centre 2.0 GHz and width 0.004
        ' give the band 1.998–2.002; a window of 2.001–2.003 gives limits 2.001 and 2.002, an
        ' overlap of 0.001, and a result of 0.25. Disjoint ranges give UpperLimit ≤ LowerLimit and
        ' leave 0.
        If (Butterworth = False) And (MatchedFilter = False) Then
            OffLobeIntegral = 0.0
            If ITFreq - (ITLobeWidth / 2.0) <= Finf Then
                LowerLimit = Finf
            End If
            If ITFreq - (ITLobeWidth / 2.0) > Finf Then
                LowerLimit = ITFreq - (ITLobeWidth / 2.0)
            End If
            If ITFreq + (ITLobeWidth / 2.0) >= Fsup Then
                UpperLimit = Fsup
            End If
            If ITFreq + (ITLobeWidth / 2.0) < Fsup Then
                UpperLimit = ITFreq + (ITLobeWidth / 2.0)
            End If
            If UpperLimit > LowerLimit Then
                OffLobeIntegral = UpperLimit - LowerLimit
            End If
            If UpperLimit < LowerLimit Then
                OffLobeIntegral = 0.0
            End If
            If OffLobeIntegral < 0.0 Then OffLobeIntegral = 0.0
            NoiseIntegral = OffLobeIntegral / ITLobeWidth
        Else
            ' With filtering, a window lying wholly inside the noise band gets a fixed 500
            ' intervals. Otherwise about 400 per band width are used, bounded to 500–20000.
            ' Example: a 0.002 GHz window against a 0.001 GHz band gives 800.
            If ((ITFreq - (ITLobeWidth / 2.0)) <= Finf) And ((ITFreq + (ITLobeWidth / 2.0)) >= Fsup) Then
                NumberOfIntervals = 500
            Else
                NumberOfIntervals = 400.0 * Bandwidth / ITLobeWidth
                If NumberOfIntervals < 500 Then
                    NumberOfIntervals = 500
                End If
                If NumberOfIntervals > 20000 Then
                    NumberOfIntervals = 20000
                End If
            End If
            DeltaX = (Fsup * 1000000000.0 - Finf * 1000000000.0) / NumberOfIntervals / 1000000000.0
            ' A smaller offset, 1e-13, keeps x non-zero for MatchedFilterAttenuation, which
            ' divides by it.
            NormalizedFrequency = (Math.PI / ITLobeWidth) * (Finf - ITFreq) + 1.0 * 10 ^ -13

            ' Samples count only inside the noise band, since the density is zero outside. If this
            ' first end lies outside, integral starts at the Double default of 0. With a matched
            ' filter, both end samples are forced to 0.
            If Finf >= (ITFreq - (ITLobeWidth / 2.0)) And Finf <= (ITFreq + (ITLobeWidth / 2.0)) Then
                y = 1.0
                If Butterworth = True Then y = y / ButterWorthFilterAttenuation(NormalizedFrequency, ButterWorthOrder, ButterWorthFrequency)
                If MatchedFilter = True Then y = 0.0
                integral = y / 2.0
            End If

            ' Interior samples inside the band weigh 1 each. The Butterworth factor divides that
            ' weight, and the matched-filter response multiplies it.
            For k As Integer = 1 To NumberOfIntervals - 1
                DeltaF = Finf + k * DeltaX
                NormalizedFrequency = (Math.PI / ITLobeWidth) * (DeltaF - ITFreq) + 1.0 * 10 ^ -13
                MatchedFilterFrequency = (Math.PI / VRDataLoopBW) * (DeltaF - VRFreq) + 1.0 * 10 ^ -13
                If DeltaF >= (ITFreq - (ITLobeWidth / 2.0)) And DeltaF <= (ITFreq + (ITLobeWidth / 2.0)) Then
                    y = 1.0
                    If Butterworth = True Then y = y / ButterWorthFilterAttenuation(NormalizedFrequency, ButterWorthOrder, ButterWorthFrequency)
                    If MatchedFilter = True Then y *= MatchedFilterAttenuation(MatchedFilterFrequency, MatchedFilterType)
                    integral += y
                End If
            Next k
            NormalizedFrequency = (Math.PI / ITLobeWidth) * (Fsup - ITFreq) + 1.0 * 10 ^ -13

            If Fsup >= (ITFreq - (ITLobeWidth / 2.0)) And Fsup <= (ITFreq + (ITLobeWidth / 2.0)) Then
                y = 1.0
                If Butterworth = True Then y = y / ButterWorthFilterAttenuation(NormalizedFrequency, ButterWorthOrder, ButterWorthFrequency)
                If MatchedFilter = True Then y = 0.0
                integral += y / 2.0
            End If
            ' Multiplying by the step and dividing by the band width gives the fraction. An
            ' unfiltered band lying wholly inside the window would come to about 1.
            NoiseIntegral = integral * DeltaX / ITLobeWidth
        End If
    End Function

    ''' <summary>
    ''' Power attenuation factor 1 + (x/(π·ButterWorthFrequency))^(2·order), which the integrators
    ''' divide out. Because x/π is the offset in lobe widths, ButterWorthFrequency is in lobe widths
    ''' too. With frequency 1 and order 2, a sample one lobe width off centre gets a factor of 2
    ''' (about 3 dB), and two widths off gets 17.
    ''' </summary>
    Public Function ButterWorthFilterAttenuation(ByVal NormalizedFrequency As Double, ByVal ButterWorthOrder As Double, ByVal ButterWorthFrequency As Double) As Double
        ButterWorthFilterAttenuation = 1 + (NormalizedFrequency / ButterWorthFrequency / Math.PI) ^ (2 * ButterWorthOrder)
    End Function

    ''' <summary>
    ''' Matched-filter weight at normalised offset x from the receiver centre: "sinxoverx" gives
    ''' |sin x/x|, and any other type gives (sin x/x)². Example: x = π/2 gives 0.637 or 0.405.
    ''' Callers offset x so it is never exactly 0.
    ''' </summary>
    Public Function MatchedFilterAttenuation(ByVal NormalizedFrequency As Double, ByVal MatchedFilterType As String) As Double
        If MatchedFilterType = "sinxoverx" Then
            MatchedFilterAttenuation = Math.Abs(Math.Sin(NormalizedFrequency) / NormalizedFrequency)
        Else
            MatchedFilterAttenuation = (Math.Sin(NormalizedFrequency) / NormalizedFrequency) ^ 2
        End If
    End Function

    ''' <summary>
    ''' Sets, in place, the bandwidth and the dB levels of the carrier, the data and, for the hybrid
    ''' scheme, the tone and code parts, from a modulation scheme and its index. Arguments that the
    ''' matching case does not set keep their incoming values. A scheme not listed changes none of
    ''' them.
    ''' </summary>
    Public Sub SpectrumInput(ByVal ModulationScheme As String, ByRef SymbolRate As Double, ByRef SubCarrier As Double, ByRef ModIndex As Double, ByRef DataBandwidth As Double, ByRef CarrierLevel As Double, ByRef DataLevel As Double, ByRef IFMStoneMod As Double, ByRef ToneLevel As Double, ByRef CodeLevel As Double)
        Dim CarMult As Double, DataMult As Double, SubMult As Double
        ' Bessel values are taken from the incoming ModIndex, before any case overwrites it.
        ' CarMult receives J0 and DataMult receives J1 of that index.
        BesselValue(ModIndex, CarMult, DataMult, SubMult)
        Select Case ModulationScheme
            ' A pure carrier: data at −99 dB, carrier at 0 dB, and small nominal bandwidth, symbol
            ' rate and index instead of zero.
            Case "Carrier Only"
                DataBandwidth = 0.001
                SymbolRate = 0.001
                CarrierLevel = 0.0
                DataLevel = -99.0
                SubCarrier = 0.0
                ModIndex = 0.0001
            ' Fixed levels: carrier −6 dB, data 0 dB, index pinned to 1.57, the same as the BPSK
            ' case.
            Case "Spread Spectrum"
                DataBandwidth = SymbolRate
                CarrierLevel = -6.0
                DataLevel = 0.0
                SubCarrier = 0.0
                ModIndex = 1.57
            Case "Sinewave Subcarrier"
                DataBandwidth = SymbolRate
                ' Beyond the first zero of J0, at about 2.405 rad, the level is taken from the
                ' magnitude of J0.
                CarrierLevel = 20.0 * Math.Log10(Math.Abs(CarMult))
                ' A zero index gives −99 dB of data instead of the log of 0. Example: ModIndex 1
                ' gives J0 ≈ 0.765, so the carrier is −2.3 dB, and J1 ≈ 0.440, so the data is 3 −
                ' 7.1 = −4.1 dB. The 3 dB doubles the single-sideband J1² power.
                If ModIndex = 0.0 Then
                    DataLevel = -99.0
                Else
                    DataLevel = 3.0 + 20.0 * Math.Log10(DataMult)
                End If
            Case "Squarewave Subcarrier"
                DataBandwidth = SymbolRate
                ' Above π/2 (1.5708) the level is taken from the cosine's magnitude; the PSK cases
                ' pin ModIndex to 1.57, just under it. Example: ModIndex 1.2 gives a carrier of
                ' −8.8 dB and data of −0.6 dB.
                CarrierLevel = 20.0 * Math.Log10(Math.Abs(Math.Cos(ModIndex)))
                If ModIndex = 0.0 Then
                    DataLevel = -99.0
                Else
                    DataLevel = 20.0 * Math.Log10(Math.Sin(ModIndex))
                End If
            ' Hybrid ranging takes the sinewave-subcarrier carrier and data levels, then splits
            ' the data power between a tone part and a code part according to IFMStoneMod.
            Case "Hybrid Ranging Signal"
                CarrierLevel = 20.0 * Math.Log10(Math.Abs(CarMult))
                If ModIndex = 0.0 Then
                    DataLevel = -99.0
                Else
                    DataLevel = 3.0 + 20.0 * Math.Log10(DataMult)
                End If
                DataBandwidth = 2 * SymbolRate
                ' A zero tone index becomes 0.001, which keeps the code level's log finite at
                ' about 60 dB below the data.
                If IFMStoneMod = 0.0 Then
                    IFMStoneMod = 0.001
                End If
                ' Since cos² + sin² = 1, the tone and code powers add back to the data power.
                ' Example: IFMStoneMod π/4 puts each about 3 dB below DataLevel.
                ToneLevel = 10.0 * Math.Log10((Math.Cos(IFMStoneMod)) ^ 2) + DataLevel
                CodeLevel = 10.0 * Math.Log10((Math.Sin(IFMStoneMod)) ^ 2) + DataLevel
            ' Same levels as the sinewave subcarrier, but SubCarrier is forced to 0.
            Case "Ranging Signal"
                DataBandwidth = SymbolRate
                CarrierLevel = 20.0 * Math.Log10(Math.Abs(CarMult))
                If ModIndex = 0.0 Then
                    DataLevel = -99.0
                Else
                    DataLevel = 3.0 + 20.0 * Math.Log10(DataMult)
                End If
                SubCarrier = 0.0
            Case "BI-PHASE"
                ' A zero index is raised to 0.001 first, so the data level becomes 20·log10(sin
                ' 0.001) ≈ −60 dB and the carrier about 0 dB, not −99 dB. The data bandwidth is
                ' twice the symbol rate.
                If ModIndex = 0.0 Then ModIndex = 0.001
                DataBandwidth = 2 * SymbolRate
                CarrierLevel = 20.0 * Math.Log10(Math.Abs(Math.Cos(ModIndex)))
                If ModIndex = 0.0 Then
                    DataLevel = -99.0
                Else
                    DataLevel = 20.0 * Math.Log10(Math.Sin(ModIndex))
                End If
            ' The PSK cases divide the symbol rate by 1, 2, 3 and 4 and lower the carrier by 6 dB
            ' per step. Data stays at 0 dB, and ModIndex is pinned to 1.57.
            Case "BPSK"
                DataBandwidth = SymbolRate
                CarrierLevel = -6.0
                DataLevel = 0.0
                SubCarrier = 0.0
                ModIndex = 1.57
            Case "QPSK"
                DataBandwidth = SymbolRate / 2.0
                CarrierLevel = -12.0
                DataLevel = 0.0
                SubCarrier = 0.0
                ModIndex = 1.57
            Case "8PSK"
                DataBandwidth = SymbolRate / 3.0
                CarrierLevel = -18.0
                DataLevel = 0.0
                SubCarrier = 0.0
                ModIndex = 1.57
            Case "16PSK"
                DataBandwidth = SymbolRate / 4.0
                CarrierLevel = -24.0
                DataLevel = 0.0
                SubCarrier = 0.0
                ModIndex = 1.57
            ' Noise density keeps DataLevel as given and puts the carrier at −99 dB.
            Case "Noise-Density"
                DataBandwidth = SymbolRate
                CarrierLevel = -99
        End Select
    End Sub

    ''' <summary>
    ''' Evaluates J0, J1 and J2 of X by truncated power series in X². J0 runs up to X²², and J1 is X
    ''' times a series up to X²⁰. J2 then follows from the recurrence J2 = 2·J1/X − J0. Example: X =
    ''' 1 gives J0 ≈ 0.7652, J1 ≈ 0.4401 and J2 ≈ 0.1149.
    ''' </summary>
    Public Sub BesselValue(ByVal X As Double, ByRef J0 As Double, ByRef J1 As Double, ByRef J2 As Double) ' Page 5-20 Handbook of Math Functions, Abromowitz and Stegun
        Dim A0 As Double = 1.0
        Dim A1 As Double = -0.25
        Dim A2 As Double = 0.015625
        Dim A3 As Double = -0.00043402778
        Dim A4 As Double = 6.781684E-06
        Dim A5 As Double = -6.781684E-08
        Dim A6 As Double = 4.7095028E-10
        Dim A7 As Double = -2.4028075E-12
        Dim A8 As Double = 9.3859669E-15
        Dim A9 As Double = -2.8969034E-17
        Dim A10 As Double = 7.2422585E-20
        Dim A11 As Double = -1.4963344E-22
        Dim B0 As Double = 0.5
        Dim B1 As Double = -0.0625
        Dim B2 As Double = 0.0026041667
        Dim B3 As Double = -0.000054253472
        Dim B4 As Double = 6.781684E-07
        Dim B5 As Double = -5.6514033E-09
        Dim B6 As Double = 3.3639306E-11
        Dim B7 As Double = -1.5017547E-13
        Dim B8 As Double = 5.2144261E-16
        Dim B9 As Double = -1.4484517E-18
        Dim B10 As Double = 3.2919357E-21
        Dim XX As Double = X * X
        ' Horner's scheme in two stages. The high-order coefficients are folded into J0 (or J1)
        ' first, and that value then becomes the innermost term of the low-order polynomial.
        J0 = A6 + XX * (A7 + XX * (A8 + XX * (A9 + XX * (A10 + XX * A11))))
        J0 = A0 + XX * (A1 + XX * (A2 + XX * (A3 + XX * (A4 + XX * (A5 + XX * J0)))))
        J1 = B5 + XX * (B6 + XX * (B7 + XX * (B8 + XX * (B9 + XX * B10))))
        J1 = X * (B0 + XX * (B1 + XX * (B2 + XX * (B3 + XX * (B4 + XX * J1)))))
        ' The recurrence divides by X, so X = 0 is handled separately as J2 = 0.
        If X = 0.0 Then
            J2 = 0.0
        Else
            J2 = (2.0 * J1 / X) - J0
        End If
    End Sub

    ''' <summary>
    ''' Antenna gain in dB: 10·log10(AntArea·Efficiency·Diameter²·Frequency²). Doubling the diameter
    ''' or the frequency adds about 6 dB; doubling the efficiency adds about 3 dB.
    ''' </summary>
    Public Function ComputeMaxGain(ByVal Diameter As Double, ByVal Efficiency As Double, ByVal Frequency As Double) As Double
        Dim AntArea As Double = 109.81415890099115
        ' A product that is not positive has no finite dB value through Math.Log10, so such input
        ' returns 0 dB.
        If (Efficiency * Diameter * Frequency) > 0.0 Then
            ComputeMaxGain = 10.0 * Math.Log10(AntArea * Efficiency * Diameter ^ 2.0 * Frequency ^ 2.0)
        Else
            ComputeMaxGain = 0.0
        End If
    End Function
#Region "363"
    ''' <summary>
    ''' Fills VTVRLink.SignalFraction363 and Frequency363 with the victim's own spectrum, sampled in
    ''' slices of 1e-6 GHz (1 kHz) across twice BWDataLoop, either around the carrier or around each
    ''' subcarrier sideband. Each entry is the slice's share of the spectrum times DataLevel, and
    ''' its frequency is the slice centre.
    ''' </summary>
    Public Sub VictimPowerFraction363(ByRef VTVRLink As LinkCls) 'with IF-IC computes the percentages of power contained in one reference bandwidth centered at frequency V.
        Dim Finf As Double, Fsup As Double 'keep it values in GHz like the other simulation calculations
        Dim SubCarrierLow As Double = 1 * 10 ^ -99
        Dim SubCarrierHigh As Double = 1 * 10 ^ -99
        Dim Carrier As Double = 1 * 10 ^ -99
        ' Unlike in PowerFraction, bandwidths and the subcarrier stay in Hz here and are divided
        ' by 1e9 where used. TransmittedFrequency is used as GHz.
        Dim VictimRcvBW As Double = VTVRLink.Receiver.BWDataLoop
        Dim VictimSubCarrier As Double = 0.0
        If VTVRLink.isOneWay = False And VTVRLink.Receiver.IFICflag = False Then
            VictimSubCarrier = VTVRLink.Transmitter.ModulationObj.SubcarrierFrequency
        End If
        Dim VictimFrequency As Double = VTVRLink.TransmittedFrequency
        Dim VictimTotalBW As Double = VTVRLink.Transmitter.DataBandwidth
        Dim Modulation As String = VTVRLink.Transmitter.ModulationObj.ModulationScheme
        Dim DataLevel As Double = 10 ^ (VTVRLink.Transmitter.ModulationObj.DataLeveldB / 10.0)
        Dim CarrierLevel As Double = 10 ^ (VTVRLink.Transmitter.ModulationObj.CarrierLeveldB / 10.0)
        Dim VictimMatchedFilter As Boolean = VTVRLink.Receiver.MatchedFilter
        Dim VictimMatchedFilterType As String = VTVRLink.Receiver.MatchedFilterType

        ' Here Finf and Fsup are the victim's two sideband centres, passed as ITFreq below, not
        ' integration limits.
        Finf = VictimFrequency - VictimSubCarrier / 1000000000.0
        Fsup = VictimFrequency + VictimSubCarrier / 1000000000.0

        ' Number of 1 kHz slices in twice the data-loop bandwidth, rounded by CInt. Example: a
        ' BWDataLoop of 5000 Hz gives 1e-5 GHz, so (1e-5 − 1e-6)/1e-6 + 1 = 10 slices.
        Dim NumberOf363IC As Integer = CInt((2.0 * VictimRcvBW / 1000000000.0 - 1.0 * 10 ^ -6) / (1.0 * 10 ^ -6)) + 1
        Dim CurrentF363 As Double = 0.0
        'Receiver in baseband (BBE stage)
        If VictimSubCarrier = 0.0 Then
            ' Baseband sweep from V − BW to V + BW, where slice i spans V − BW + i·1e-6 to 1e-6
            ' GHz beyond that. Its centre is passed as the matched-filter reference, although
            ' filters are off in these calls.
            For i As Integer = 0 To NumberOf363IC - 1
                Dim ForEachFinf As Double = VictimFrequency - (VictimRcvBW / 1000000000.0) + (i * 1.0 * 10 ^ -6)
                Dim ForEachFsup As Double = ForEachFinf + 1.0 * 10 ^ -6
                CurrentF363 = ForEachFinf + (0.5 * 1.0 * 10 ^ -6)
                ' One spectrum centred on the carrier, so the full DataLevel applies rather than
                ' half.
                SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, VictimFrequency, VictimTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, False, 0.0, 0.0, False, "", Modulation) * DataLevel
                ' Entries beyond the list's current Count are dropped, so SignalFraction363 and
                ' Frequency363 need one entry for each slice to hold the whole sweep.
                If i < VTVRLink.SignalFraction363.Count Then
                    VTVRLink.SignalFraction363(i) = SubCarrierHigh
                    VTVRLink.Frequency363(i) = CurrentF363
                End If
            Next
        Else
            ' Lower-sideband sweep. Each slice adds both sideband spectra at half of DataLevel
            ' each, so it also includes the tails of the far sideband.
            For i As Integer = 0 To NumberOf363IC - 1 'fc-delta(fs)+delta(f)=V-delta(fs)
                Dim ForEachFinf As Double = VictimFrequency - VictimSubCarrier / 1000000000.0 - (VictimRcvBW / 1000000000.0) + (i * 1.0 * 10 ^ -6)
                Dim ForEachFsup As Double = ForEachFinf + 1.0 * 10 ^ -6
                CurrentF363 = ForEachFinf + (0.5 * 1.0 * 10 ^ -6)
                SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, VictimTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, False, 0.0, 0.0, False, "", Modulation) * DataLevel / 2.0
                SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, VictimTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, False, 0.0, 0.0, False, "", Modulation) * DataLevel / 2.0
                If i < VTVRLink.SignalFraction363.Count Then
                    VTVRLink.SignalFraction363(i) = SubCarrierLow + SubCarrierHigh
                    VTVRLink.Frequency363(i) = CurrentF363
                End If
            Next

            ' Upper-sideband sweep, stored after the lower one from index NumberOf363IC. The lists
            ' therefore need 2·NumberOf363IC entries to hold both sweeps.
            For i As Integer = 0 To NumberOf363IC - 1 'V+fs-delta(fs) +/- delta(f)
                Dim ForEachFinf As Double = VictimFrequency + VictimSubCarrier / 1000000000.0 - (VictimRcvBW / 1000000000.0) + (i * 1.0 * 10 ^ -6)
                Dim ForEachFsup As Double = ForEachFinf + 1.0 * 10 ^ -6
                CurrentF363 = ForEachFinf + (0.5 * 1.0 * 10 ^ -6)
                SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, VictimTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, False, 0.0, 0.0, False, "", Modulation) * DataLevel / 2.0
                SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, VictimTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, False, 0.0, 0.0, False, "", Modulation) * DataLevel / 2.0
                If (i + NumberOf363IC) < VTVRLink.SignalFraction363.Count Then
                    VTVRLink.SignalFraction363(i + NumberOf363IC) = SubCarrierLow + SubCarrierHigh
                    VTVRLink.Frequency363(i + NumberOf363IC) = CurrentF363
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills ITVRLink.SignalFraction363 with the interferer's power in each 1 kHz slice of a grid.
    ''' The grid is built from the victim's ReceivedFrequency and subcarrier and from
    ''' ITVRLink.Receiver.BWDataLoop. Components follow PowerFraction's model: two sidebands, a
    ''' carrier line and, for hybrid ranging, two tone lines, with filter settings applied.
    ''' Frequency363 is left as it was.
    ''' </summary>
    Public Sub InterfererPowerFraction363(ByRef VTVRLink As LinkCls, ByRef ITVRLink As LinkCls)
        Dim Finf As Double, Fsup As Double 'keep it values in GHz like the other simulation calculations
        Dim SubCarrierHigh As Double = 0.0
        Dim Carrier As Double = 0.0
        Dim SubCarrierLow As Double = 0.0
        Dim VictimRcvBW As Double = ITVRLink.Receiver.BWDataLoop
        Dim VictimRcvBWCarrier As Double = ITVRLink.Receiver.BWCarrierLoop
        Dim VictimSubCarrier As Double = 0.0
        If VTVRLink.isOneWay = False And VTVRLink.Receiver.IFICflag = False Then
            VictimSubCarrier = VTVRLink.Transmitter.ModulationObj.SubcarrierFrequency
        End If
        Dim VictimFrequency As Double = VTVRLink.ReceivedFrequency
        Dim VictimTotalBW As Double = VTVRLink.Transmitter.DataBandwidth
        Dim InterferenceSubCarrier As Double = ITVRLink.Transmitter.ModulationObj.SubcarrierFrequency
        Dim InterferenceTotalBW As Double = ITVRLink.Transmitter.ITBandwidth
        Dim InterferenceFrequency As Double = ITVRLink.ReceivedFrequency
        Dim Modulation As String = ITVRLink.Transmitter.ModulationObj.ModulationScheme
        Dim DataLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.DataLeveldB / 10.0)
        Dim CarrierLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.CarrierLeveldB / 10.0)
        Dim ToneLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.ToneLeveldB / 10.0)
        Dim CodeLevel As Double = 10 ^ (ITVRLink.Transmitter.ModulationObj.CodeLeveldB / 10.0)
        Dim VictimButterWorth As Boolean = ITVRLink.Transmitter.ButterWorth
        Dim VictimButterWorthOrder As Double = ITVRLink.Transmitter.ButterWorthOrder
        Dim VictimButterWorthFrequency As Double = ITVRLink.Transmitter.ButterWorthFrequency
        Dim VictimMatchedFilter As Boolean = ITVRLink.Receiver.MatchedFilter
        Dim VictimMatchedFilterType As String = ITVRLink.Receiver.MatchedFilterType

        ' Finf and Fsup are the interferer's sideband centres, not slice limits. SubCarrierHigh
        ' holds the share of the sideband at Finf, and SubCarrierLow the share of the one at Fsup.
        Finf = InterferenceFrequency - InterferenceSubCarrier / 1000000000.0
        Fsup = InterferenceFrequency + InterferenceSubCarrier / 1000000000.0

        Dim CurrentF363 As Double = 0.0
        ' Same slice-count formula as in VictimPowerFraction363, but using the interfering link's
        ' receiver bandwidth.
        Dim NumberOf363IC As Integer = CInt((2.0 * VictimRcvBW / 1000000000.0 - 1.0 * 10 ^ -6) / (1.0 * 10 ^ -6)) + 1
        'Receiver at baseband (BBE stage)
        If VictimSubCarrier = 0.0 Then
            For i As Integer = 0 To NumberOf363IC - 1
                Dim ForEachFinf As Double = VictimFrequency - (VictimRcvBW / 1000000000.0) + (i * 1.0 * 10 ^ -6)
                Dim ForEachFsup As Double = ForEachFinf + 1.0 * 10 ^ -6
                CurrentF363 = ForEachFinf + (0.5 * 1.0 * 10 ^ -6)
                ' Noise input gives only each slice's overlap with the noise band, not scaled by
                ' any level. Example without filters: with a 0.001 GHz band, each slice wholly
                ' inside it is worth 1e-6/0.001 = 0.001.
                If (Modulation = "Noise-Density") Then
                    SubCarrierHigh = NoiseIntegral(ForEachFinf, ForEachFsup, InterferenceFrequency, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
                    Carrier = 0.0
                    SubCarrierLow = 0.0
                ElseIf (Modulation = "Hybrid Ranging Signal") Then
                    SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                    Carrier = 0.0
                    ' Carrier and tone lines add their level only to a slice that strictly
                    ' contains them. A line exactly on a slice boundary is counted by neither
                    ' neighbour.
                    If ForEachFinf < InterferenceFrequency And ForEachFsup > InterferenceFrequency Then Carrier += CarrierLevel

                    If ForEachFinf < Finf And ForEachFsup > Finf Then
                        Carrier += ToneLevel / 2.0
                    End If
                    If ForEachFinf < Fsup And ForEachFsup > Fsup Then Carrier += ToneLevel / 2.0
                    SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                Else
                    SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                    ' For the other schemes the upper slice edge is inclusive, so a carrier
                    ' exactly on a boundary is counted once, in the slice just below it.
                    If ForEachFinf < InterferenceFrequency And ForEachFsup >= InterferenceFrequency Then
                        Carrier = CarrierLevel
                    Else
                        Carrier = 0.0
                    End If
                    SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                End If
                ' Entries past the list's Count are skipped.
                If i < ITVRLink.SignalFraction363.Count Then ITVRLink.SignalFraction363(i) = SubCarrierHigh + Carrier + SubCarrierLow
            Next i
        Else
            ' Sweep around the victim's lower sideband, using the same component model as the
            ' baseband sweep.
            For i As Integer = 0 To NumberOf363IC - 1 'fc-delta(fs)+delta(f)=V-delta(fs)
                Dim ForEachFinf As Double = VictimFrequency - VictimSubCarrier / 1000000000.0 - (VictimRcvBW / 1000000000.0) + (i * 1.0 * 10 ^ -6)
                Dim ForEachFsup As Double = ForEachFinf + 1.0 * 10 ^ -6
                CurrentF363 = ForEachFinf + (0.5 * 1.0 * 10 ^ -6)
                If (Modulation = "Noise-Density") Then
                    SubCarrierHigh = NoiseIntegral(ForEachFinf, ForEachFsup, InterferenceFrequency, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
                    Carrier = 0.0
                    SubCarrierLow = 0.0
                ElseIf (Modulation = "Hybrid Ranging Signal") Then
                    SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                    Carrier = 0.0
                    If ForEachFinf < InterferenceFrequency And ForEachFsup > InterferenceFrequency Then Carrier += CarrierLevel
                    If ForEachFinf < Finf And ForEachFsup > Finf Then Carrier += ToneLevel / 2.0
                    If ForEachFinf < Fsup And ForEachFsup > Fsup Then Carrier += ToneLevel / 2.0
                    SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                Else
                    SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                    If ForEachFinf < InterferenceFrequency And ForEachFsup >= InterferenceFrequency Then
                        Carrier = CarrierLevel
                    Else
                        Carrier = 0.0
                    End If
                    SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                End If
                If i < ITVRLink.SignalFraction363.Count Then ITVRLink.SignalFraction363(i) = SubCarrierHigh + Carrier + SubCarrierLow
            Next i

            ' Sweep around the victim's upper sideband. Results are stored from index
            ' NumberOf363IC, after the lower sweep.
            For i As Integer = 0 To NumberOf363IC - 1 'V+fs-delta(fs) +/- delta(f)
                Dim ForEachFinf As Double = VictimFrequency + VictimSubCarrier / 1000000000.0 - (VictimRcvBW / 1000000000.0) + (i * 1.0 * 10 ^ -6)
                Dim ForEachFsup As Double = ForEachFinf + 1.0 * 10 ^ -6
                CurrentF363 = ForEachFinf + (0.5 * 1.0 * 10 ^ -6)
                If (Modulation = "Noise-Density") Then
                    SubCarrierHigh = NoiseIntegral(ForEachFinf, ForEachFsup, InterferenceFrequency, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType)
                    Carrier = 0.0
                    SubCarrierLow = 0.0
                ElseIf (Modulation = "Hybrid Ranging Signal") Then
                    SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                    Carrier = 0.0
                    If ForEachFinf < InterferenceFrequency And ForEachFsup > InterferenceFrequency Then Carrier += CarrierLevel
                    If ForEachFinf < Finf And ForEachFsup > Finf Then Carrier += ToneLevel / 2.0
                    If ForEachFinf < Fsup And ForEachFsup > Fsup Then Carrier += ToneLevel / 2.0
                    SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * CodeLevel / 2.0
                Else
                    SubCarrierHigh = SpectrumIntegral(ForEachFinf, ForEachFsup, Finf, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                    If ForEachFinf < InterferenceFrequency And ForEachFsup >= InterferenceFrequency Then
                        Carrier = CarrierLevel
                    Else
                        Carrier = 0.0
                    End If
                    SubCarrierLow = SpectrumIntegral(ForEachFinf, ForEachFsup, Fsup, InterferenceTotalBW / 1000000000.0, CurrentF363, 1.0 * 10 ^ -6, VictimButterWorth, VictimButterWorthOrder, VictimButterWorthFrequency, VictimMatchedFilter, VictimMatchedFilterType, Modulation) * DataLevel / 2.0
                End If
                If (i + NumberOf363IC) < ITVRLink.SignalFraction363.Count Then ITVRLink.SignalFraction363(i + NumberOf363IC) = SubCarrierHigh + Carrier + SubCarrierLow
            Next i
        End If
    End Sub

#End Region

End Module
