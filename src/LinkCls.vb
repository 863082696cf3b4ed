''' <summary>
''' Models one radio path between a transmitter and a receiver over a stepped simulation, typed from
''' the two players' isVictim flags as VTVR (both victims), ITIR (both interferers) or ITVR
''' (interfering transmitter, victim receiver). Each step, CheckVisibility turns the two position
''' vectors into range, range rate and angles, and CheckLinkStatus turns those into visibility and
''' transmission flags. UpdateGain turns antenna pointing into off-axis angles and gains, and
''' ComputeLinkBudget combines them into received power, Doppler, PFD and epfd. The interference
''' routines then weigh an interfering link's power against the victim link held by SystemCls,
''' giving noise and signal ratios and margins, and the 363 routines repeat this slice by slice over
''' a frequency grid. For a transmitter with several stations, sub-links that share this receiver
''' are built and their linear powers summed into this link, so the methods depend on each other's
''' fields being current from the same step.
''' </summary>
Public Class LinkCls

    Public Transmitter As TransmitterCls
    Public Receiver As ReceiverCls

    ''' <summary>
    ''' Built last in the constructor with Me; StorePars feeds it each step and Dispose releases it.
    ''' </summary>
    Public StatisticObj As LinkStatisticsCls

    ''' <summary>
    ''' One sub-link per station of an interfering transmitter, each sharing this link's Receiver.
    ''' Filled only by InitializeMultipleLink and walked only when isMultipleLink is True.
    ''' </summary>
    Public MultipleLink As List(Of LinkCls)
    Public isMultipleLink As Boolean = False

    ''' <summary>
    ''' Index of the lowest-numbered sub-link with an interference event; set only in the
    ''' multi-station branch of UpdateInterference, so it keeps its last value on steps without an
    ''' event.
    ''' </summary>
    Public FirstInterferingStation As Integer = 0

    ''' <summary>
    ''' Both flags are cleared at the start of every CheckLinkStatus call; visibility is geometric,
    ''' while transmission also needs elevation, range and duty-cycle conditions.
    ''' </summary>
    Public LinkVisibility As Boolean
    Public LinkTransmission As Boolean

    ''' <summary>
    ''' One of VTVR, ITIR or ITVR, fixed in the constructor; a victim transmitter with a non-victim
    ''' receiver matches none, leaves this Nothing, and every Select Case on it then does nothing.
    ''' </summary>
    Public LinkType As String

    ''' <summary>
    ''' One-way links skip space loss and Doppler in ComputeLinkBudget and get 999 ratios in the
    ''' interference routines instead of victim C/N and D/N values.
    ''' </summary>
    Public isOneWay As Boolean = False
    Public isCarrierOnly As Boolean = False

    ''' <summary>
    ''' The constants used with range (299792.458 as c, 6378.1366 as sphere radius) put it in
    ''' kilometres; the previous value is kept so the range rate can be a finite difference over
    ''' SimulationStep.
    ''' </summary>
    Public RangeTXRX As Double = 0.0
    Public RangeRateTXRX As Double = 0.0
    Public RangeTXRXprevious As Double = 0.0

    Public Doppler As Double = 0.0
    Public DopplerRate As Double = 0.0

    Public SpaceLoss As Double
    Public TXRXPFD As Double
    ''' <summary>
    ''' PFDMax and PFDExcessMax are running maxima over all steps; their low starting values give
    ''' way to the first computed PFD and excess, and nothing here resets them.
    ''' </summary>
    Public PFDMax As Double = -999.0 ' dBW/ m2
    Public PFDExcessMax As Double = -9999
    Public PFDExcess As Double


    ''' <summary>
    ''' Angles in radians set by CheckVisibility; AngleECRXTX and AngleECTXRX feed the elevations,
    ''' and AngleTXECRX is the angle between the two position vectors.
    ''' </summary>
    Public AngleECRXTX As Double
    Public AngleTXECRX As Double
    Public AngleECTXRX As Double
    ''' <summary>
    ''' Grazing angles Asin(R/r) of each end; elevation is the angle to the other end minus this, so
    ''' 0 degrees falls on the geometric horizon.
    ''' </summary>
    Private grazeangleRX As Double
    Private grazeangleTX As Double
    ''' <summary>
    ''' Elevations in degrees, checked against MinimumElevation and used by the PFD elevation mask.
    ''' </summary>
    Public TXElevationRX As Double
    Public RXElevationTX As Double

    Public TransmittedFrequency As Double
    Public ReceivedFrequency As Double
    ''' <summary>
    ''' Received frequency of the previous ComputeLinkBudget call, used only for DopplerRate; it
    ''' starts at 0.
    ''' </summary>
    Private ReceivedFrequencyPrev As Double

    Public RXGain As Double = 0.0
    Public TXGain As Double = 0.0

    Public RXCrossAngle As Double = 0.0
    Public TXCrossAngle As Double = 0.0

    ''' <summary>
    ''' One entry per FDP pointing step of the receiver; the two-element default is resized in the
    ''' constructor for ITVR links whose FSS receiver has FSSFDP set.
    ''' </summary>
    Public RXGainFDP(1) As Double
    Public RXCrossAngleFDP(1) As Double

    Private SimulationStep As Double

    ''' <summary>
    ''' Powers and SNRs in dB; ComputeLinkBudget resets them every call to 0 and -999 so a skipped
    ''' case reads as no signal.
    ''' </summary>
    Public ReceivedPower As Double = 0.0
    Public ReceivedCarrierPower As Double = 0.0
    Public ReceivedDataPower As Double = 0.0
    Public CarrierSNR As Double
    Public DataSNR As Double

    ''' <summary>
    ''' Interfering power per loop in dB, with -999 meaning none; the IntFraction values are linear
    ''' shares of ReceivedPower that start each interference pass at 10^-9.
    ''' </summary>
    Public CarrierLoopIdB As Double = 0.0
    Public DataLoopIdB As Double = 0.0
    Public CarrierLoopIntFraction As Double = 0.0
    Public DataLoopIntFraction As Double = 0.0


    ''' <summary>
    ''' Per-slice lists for the 363 frequency-grid analysis, all sized by initialize363;
    ''' Frequency363 is filled only for VTVR links and Power363 uses -999 for slices without signal.
    ''' </summary>
    Public Frequency363 As List(Of Double) = New List(Of Double)
    Public SignalFraction363 As List(Of Double) = New List(Of Double)
    Public Power363 As List(Of Double) = New List(Of Double)


    ''' <summary>
    ''' Carrier (C) and data (D) ratios in dB against noise (N, No) and interference (I, Io), filled
    ''' by the interference routines; 999 marks a ratio that does not apply.
    ''' </summary>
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
    Public epfdLinear As Double

    ''' <summary>
    ''' Each margin is its ratio minus the SystemCls criterion, except MarginIo, which is the
    ''' criterion minus Io; only the first four decide InterferenceExcessFlag.
    ''' </summary>
    Public MarginNoverI As Double
    Public MarginDoverI As Double
    Public MarginEboverNoIo As Double
    Public MarginCoverNI As Double
    Public MarginIo As Double

    ''' <summary>
    ''' Each entry is {frequency, D/I in dB} for one slice; DoverI363, Freq363 and Slice363 hold the
    ''' worst slice found by Compute363Metric.
    ''' </summary>
    Public DoverI363List As List(Of Double()) = New List(Of Double())
    Public DoverI363 As Double
    Public Freq363 As Double
    Public Slice363 As Integer

    ''' <summary>
    ''' Io at each FDP pointing step; resized from its two-element default the first time FSSFDP
    ''' data are present.
    ''' </summary>
    Public IoFDP(1) As Double

    ''' <summary>
    ''' The interference routines compute loop powers only when InterferenceEventFlag is True;
    ''' InterferenceEvents counts events and InterferenceExcessFlag marks a negative margin.
    ''' </summary>
    Public InterferenceEventFlag As Boolean = False
    Public InterferenceEvents As Integer = 0
    Public InterferenceExcessFlag As Boolean = False

    ''' <summary>
    ''' Hundred-slot on/off pattern for the transmitter duty cycle and the slot read at the next
    ''' transmitting step; created on first use by checkDutyCycle.
    ''' </summary>
    Private bufferDutyCycle As List(Of Boolean)
    Private bufferIndex As Integer


    ''' <summary>
    ''' Sets the link type, then frequency and one-way mode per type, sizes the receiver-side arrays
    ''' and builds the statistics object last, after every field the constructor sets.
    ''' </summary>
    Sub New(ByRef TX As TransmitterCls, ByRef RX As ReceiverCls, ByRef SimulationStep_ As Double)

        Transmitter = TX
        Receiver = RX

        ' Three separate Ifs, not ElseIf; at most one can match, and a victim transmitter with a
        ' non-victim receiver matches none.
        If TX.isVictim = True And RX.isVictim = True Then LinkType = "VTVR"
        If TX.isVictim = False And RX.isVictim = False Then LinkType = "ITIR"
        If TX.isVictim = False And RX.isVictim = True Then LinkType = "ITVR"

        SimulationStep = SimulationStep_

        Select Case LinkType

            Case "VTVR"
                Select Case Transmitter.PlayerType
                    Case "SAT", "ES", "EXT", "GSO"
                        isOneWay = False
                        TransmittedFrequency = Transmitter.Frequency
                        ReceivedFrequency = TransmittedFrequency
                    ' The NONE player types carry no transmit frequency, so the link is one-way
                    ' and runs on the receiver's centre frequency; transmitter types in neither
                    ' list leave frequency 0 and isOneWay False.
                    Case "NONE (PS)", "NONE (Radar)", "NONE (FSS)", "NONE (Airborne)"
                        isOneWay = True
                        TransmittedFrequency = Receiver.CenterFrequency
                        ReceivedFrequency = TransmittedFrequency

                End Select

                Receiver.AntennaObj.SetFrequency(TransmittedFrequency)
                ' Adding 3 dB doubles the data-loop bandwidth in linear terms; a subcarrier below
                ' makes it 6 dB, four times the bandwidth. E.g. BWDataLoopdB 60 gives 63, or 66
                ' with a subcarrier.
                Receiver.RFIFtotalBWdB = Receiver.BWDataLoopdB + 3.0

                ' Exit Select leaves the outer Select, so without a modulation object the +3 dB
                ' bandwidth stays, isCarrierOnly stays False and StatisticObj is still built
                ' below.
                If Transmitter.ModulationObj Is Nothing Then Exit Select

                If Transmitter.ModulationObj.SubcarrierFrequency > 0.0 Then
                    Receiver.RFIFtotalBWdB = Receiver.BWDataLoopdB + 6.0
                End If

                If Transmitter.ModulationObj.ModulationScheme = "Carrier Only" Then
                    isCarrierOnly = True
                End If

            Case "ITIR"
                TransmittedFrequency = Transmitter.Frequency
                ReceivedFrequency = TransmittedFrequency


                ' The listed transmitter types make the link two-way; every other type, such as FS
                ' or MOBILE, is one-way.
                If Transmitter.PlayerType = "SAT" Or Transmitter.PlayerType = "ES" Or Transmitter.PlayerType = "EXT" Or Transmitter.PlayerType = "HAPS" Or Transmitter.PlayerType = "GSO" Then
                    isOneWay = False
                Else
                    isOneWay = True
                End If

            Case "ITVR"
                isOneWay = False
                TransmittedFrequency = Transmitter.Frequency
                ReceivedFrequency = TransmittedFrequency

                ' Gives the FDP arrays FDPStepNumber+1 elements; UpdateGain fills indices 0 to
                ' FDPStepNumber-1.
                If Receiver.PlayerType = "FSS" And Receiver.FSSFDP = True Then
                    ReDim RXGainFDP(Receiver.FDPStepNumber)
                    ReDim RXCrossAngleFDP(Receiver.FDPStepNumber)
                End If

                ' These transmitter types hold several stations; the sub-links are built by
                ' InitializeMultipleLink, which must run before any method that walks
                ' MultipleLink.
                If Transmitter.PlayerType = "FS" Or Transmitter.PlayerType = "MOBILE" Or Transmitter.PlayerType = "HAPS" Then
                    isMultipleLink = True
                End If

        End Select

        StatisticObj = New LinkStatisticsCls(Me)

    End Sub

    ''' <summary>
    ''' Builds one sub-link per transmitter station, all sharing this Receiver and SimulationStep.
    ''' Each sub-link runs the constructor itself, so its LinkType follows that station's isVictim
    ''' flag and it gets its own statistics object; a second call replaces the list.
    ''' </summary>
    Public Sub InitializeMultipleLink()
        MultipleLink = New List(Of LinkCls)

        For imobile As Integer = 0 To (Transmitter.MultipleStations.Count - 1)
            MultipleLink.Add(New LinkCls(Transmitter.MultipleStations(imobile), Receiver, SimulationStep))
        Next

    End Sub

    Public Sub initialize363(ByVal SubcarrierFlag As Boolean)

        ' Slice count over twice the data-loop bandwidth at a fixed step. E.g. BWDataLoop 10^6
        ' gives 2·10^6/10^9 = 0.002, minus 10^-6 = 0.001999, divided by 10^-6 = 1999, plus 1 =
        ' 2000 slices; CInt rounds to the nearest integer.
        Dim bufferSize As Integer = CInt(((2 * Receiver.BWDataLoop / 10 ^ 9) - 10 ^ -6) / (10 ^ -6)) + 1
        ' A subcarrier doubles the slice count, e.g. 2000 becomes 4000.
        If SubcarrierFlag = True Then bufferSize = bufferSize * 2

        ' Every slice starts with no signal (fraction 0, power -999) and a D/I of 999, so
        ' untouched slices never look like the worst one.
        For i As Integer = 0 To bufferSize - 1
            If LinkType = "VTVR" Then Frequency363.Add(0.0)

            SignalFraction363.Add(0.0)
            Power363.Add(-999.0)
            DoverI363List.Add({0.0, 999.0})
        Next

        ' Only the victim link gets its fractions from VictimPowerFraction363 here; interfering
        ' links call InterfererPowerFraction363 each step in ComputeInterference363.
        If LinkType = "VTVR" Then
            VictimPowerFraction363(Me)
        End If

        ' Sub-link lists are sized to match so UpdateInterference363 can add them index by index;
        ' MultipleLink must already exist.
        If isMultipleLink Then
            For istat As Integer = 0 To MultipleLink.Count - 1
                For idx As Integer = 0 To bufferSize - 1
                    MultipleLink(istat).SignalFraction363.Add(0.0)
                    MultipleLink(istat).Power363.Add(-999.0)
                Next
            Next
        End If

    End Sub


    ''' <summary>
    ''' Each end moves by passing this link to its UpdatePosition; the receiver moves first for
    ''' VTVR, the transmitter first for ITIR, and ITVR links move nobody here.
    ''' </summary>
    Public Sub UpdateGeometry(ByVal istep As Integer, ByVal time As Double)

        Select Case LinkType
            Case "VTVR"
                Receiver.UpdatePosition(Me, istep, time)
                Transmitter.UpdatePosition(Me, istep, time)
            Case "ITIR"
                Transmitter.UpdatePosition(Me, istep, time)
                Receiver.UpdatePosition(Me, istep, time)
            Case "ITVR"

        End Select

    End Sub

    ''' <summary>
    ''' Clears both flags, then sets them by link type and player type; player types not listed
    ''' leave both False.
    ''' </summary>
    Public Sub CheckLinkStatus()

        LinkVisibility = False
        LinkTransmission = False

        Select Case LinkType
            Case "VTVR"
                Select Case Receiver.PlayerType
                    Case "PS"
                        LinkVisibility = True
                        ' In RS2017Mode the link transmits only while the beam centre is inside
                        ' the latitude/longitude box, with the left longitude edge excluded and
                        ' the other three edges included.
                        If Receiver.RS2017Mode Then
                            If Receiver.BeamCentreLon > Receiver.LongitudeLeft And Receiver.BeamCentreLon <= Receiver.LongitudeRight And Receiver.BeamCentreLat >= Receiver.LatitudeLower And Receiver.BeamCentreLat <= Receiver.LatitudeUpper Then
                                LinkTransmission = True
                            End If
                        Else
                            LinkTransmission = True
                        End If
                    Case "FSS", "RADAR", "AIRBORNE"
                        LinkTransmission = True
                        LinkVisibility = True
                    Case "SAT", "ES", "EXT", "AIRPLANE", "GSO"
                        CheckVisibility()

                        ' Elevation in degrees is the CheckVisibility angle minus the grazing
                        ' angle. E.g. 1.300 rad minus 1.146 rad is 0.154 rad, about 8.8 degrees.
                        RXElevationTX = (AngleECTXRX - grazeangleTX) * 180 / Math.PI
                        TXElevationRX = (AngleECRXTX - grazeangleRX) * 180 / Math.PI

                        ' All four conditions must hold, and range must strictly exceed
                        ' MinimumRange.
                        If LinkVisibility And RXElevationTX >= Transmitter.MinimumElevation And TXElevationRX >= Receiver.MinimumElevation And RangeTXRX > Transmitter.MinimumRange Then
                            LinkTransmission = True
                        End If

                End Select

            Case "ITVR"
                ' ITVR never sets LinkTransmission, so it stays False; only visibility is decided,
                ' and the branches below can overrule the CheckVisibility result.
                CheckVisibility()

                Select Case Transmitter.PlayerType
                    Case "ES"
                        RXElevationTX = (AngleECTXRX - grazeangleTX) * 180 / Math.PI
                        If RXElevationTX >= 0.0 Then
                            LinkVisibility = True
                        End If

                    ' For multi-station transmitters the parent's geometric visibility is dropped
                    ' and becomes True only if some sub-link is visible; a sub-link also counts as
                    ' visible when its station's elevation is not negative.
                    Case "FS", "MOBILE", "HAPS"
                        LinkVisibility = False
                        For imobile As Integer = 0 To MultipleLink.Count - 1
                            MultipleLink(imobile).CheckVisibility()
                            MultipleLink(imobile).RXElevationTX = (MultipleLink(imobile).AngleECTXRX - MultipleLink(imobile).grazeangleTX) * 180 / Math.PI
                            If MultipleLink(imobile).RXElevationTX >= 0.0 Then
                                MultipleLink(imobile).LinkVisibility = True
                            End If

                            If MultipleLink(imobile).LinkVisibility Then LinkVisibility = True
                        Next
                End Select

                ' Independent of the transmitter branch above: a non-negative receiver elevation
                ' toward the transmitter also makes the link visible.
                Select Case Receiver.PlayerType
                    Case "FSS", "ES", "RADAR"
                        TXElevationRX = (AngleECRXTX - grazeangleRX) * 180 / Math.PI
                        If TXElevationRX >= 0.0 Then
                            LinkVisibility = True
                        End If
                End Select

            Case "ITIR"
                Select Case Transmitter.PlayerType
                    Case "SAT", "ES", "EXT", "GSO"
                        CheckVisibility()

                        RXElevationTX = (AngleECTXRX - grazeangleTX) * 180 / Math.PI
                        TXElevationRX = (AngleECRXTX - grazeangleRX) * 180 / Math.PI

                        If LinkVisibility And RXElevationTX >= Transmitter.MinimumElevation And TXElevationRX >= Receiver.MinimumElevation And RangeTXRX > Transmitter.MinimumRange Then
                            LinkTransmission = True
                        End If

                        ' A continuous transmitter transmits whatever the geometry, while
                        ' visibility keeps its geometric value; the duty cycle can still switch it
                        ' off.
                        If Transmitter.TransmContinuos = True Then LinkTransmission = True

                        If LinkTransmission = True Then checkDutyCycle()
                    Case "FS", "MOBILE", "HAPS", "EESS"
                        LinkVisibility = True
                        LinkTransmission = True

                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Gates transmission with a 100-slot pattern, and DutyCycle of 100 or more never gates. The
    ''' first call only creates the pattern, so that step keeps its flag; each later transmitting
    ''' step reads one slot and moves on, and after slot 99 a fresh pattern is drawn. Steps that do
    ''' not transmit leave the index where it is.
    ''' </summary>
    Private Sub checkDutyCycle()

        If Transmitter.DutyCycle < 100.0 Then
            If bufferDutyCycle IsNot Nothing Then
                If LinkTransmission = True Then
                    If bufferDutyCycle.Item(bufferIndex) = False Then LinkTransmission = False
                    If bufferIndex = bufferDutyCycle.Count - 1 Then
                        bufferIndex = 0
                        InitBufferDutyCycle()
                    Else
                        bufferIndex += 1
                    End If
                End If
            Else
                bufferDutyCycle = New List(Of Boolean)
                InitBufferDutyCycle()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Sets CInt(DutyCycle) distinct slots of the 100 to True, e.g. DutyCycle 30 gives 30 on-slots
    ''' at random positions, so 30 of each 100 transmitting steps pass. The inner loop redraws until
    ''' it hits a free slot; CInt rounds, so 99.6 yields 100 on-slots.
    ''' </summary>
    Private Sub InitBufferDutyCycle()

        bufferDutyCycle.Clear()
        For i As Integer = 0 To 99
            bufferDutyCycle.Add(False)
        Next

        Dim idx As Integer
        Dim flag As Boolean = False
        For n As Integer = 0 To CInt(Transmitter.DutyCycle) - 1
            flag = False
            Do While Not flag
                idx = getRandomNumber(99)

                If bufferDutyCycle.Item(idx) = False Then
                    bufferDutyCycle.Item(idx) = True
                    flag = True
                End If
            Loop
        Next

    End Sub


    ''' <summary>
    ''' Derives range, range rate, grazing angles and three angles from the two position vectors,
    ''' then sets LinkVisibility if either horizon-distance test or either angle test passes.
    ''' </summary>
    Private Sub CheckVisibility()
        Dim RangeTXRXvector(3) As Double
        Dim Receiver_GeocentricDist As Double
        Dim Transmitter_GeocentricDist As Double
        Dim Receiver_MinAltitude As Double
        Dim Transmitter_MinAltitude As Double

        LinkVisibility = False

        ' Must be saved before RangeTXRX is overwritten, or the range rate below would always be
        ' 0.
        RangeTXRXprevious = RangeTXRX

        RangeTXRXvector = VecDiff(Receiver.Position, Transmitter.Position)
        Receiver_GeocentricDist = GetNorm(Receiver.Position)
        Transmitter_GeocentricDist = GetNorm(Transmitter.Position)

        RangeTXRX = GetNorm(RangeTXRXvector)

        RangeRateTXRX = (RangeTXRX - RangeTXRXprevious) / SimulationStep

        ' On the first call there is no real previous range, so the rate is forced to 0 instead of
        ' the full range divided by the step.
        If RangeTXRXprevious = 0.0 Then RangeRateTXRX = 0.0
        ' Keeps the Log10 of range in the space loss and PFD finite when both ends coincide.
        If RangeTXRX = 0.0 Then RangeTXRX = 0.001

        'CHECK IF MIN ALTITUDE OF THE LINK IS CRITICAL
        If Receiver_GeocentricDist < 6378.1366 Then Receiver_GeocentricDist = 6378.1366
        ' Positions inside the sphere are lifted to its surface, which keeps the square roots real
        ' and the Asin argument at most 1; a surface point then has horizon distance 0 and grazing
        ' angle pi/2.
        If Transmitter_GeocentricDist < 6378.1366 Then Transmitter_GeocentricDist = 6378.1366

        ' Tangent distance to the horizon, e.g. sqrt(7000^2 - 6378.1366^2) is about 2884 for a
        ' point 7000 from the centre.
        Receiver_MinAltitude = Math.Sqrt(Receiver_GeocentricDist ^ 2 - 6378.1366 ^ 2)
        Transmitter_MinAltitude = Math.Sqrt(Transmitter_GeocentricDist ^ 2 - 6378.1366 ^ 2)

        ' E.g. 7000 from the centre gives Asin(0.9112), about 1.146 rad or 65.7 degrees.
        grazeangleRX = Math.Asin(6378.1366 / Receiver_GeocentricDist)
        grazeangleTX = Math.Asin(6378.1366 / Transmitter_GeocentricDist)

        AngleECRXTX = GetAngle(Receiver.Position, RangeTXRXvector)
        AngleECTXRX = Math.PI - GetAngle(RangeTXRXvector, Transmitter.Position)
        AngleTXECRX = GetAngle(Receiver.Position, Transmitter.Position)

        ' Or, not And: either end being within its horizon distance is enough.
        If RangeTXRX <= Receiver_MinAltitude Or RangeTXRX <= Transmitter_MinAltitude Then
            LinkVisibility = True
        End If

        ' Either end's angle reaching its grazing angle is enough on its own.
        If AngleECRXTX >= grazeangleRX Or AngleECTXRX >= grazeangleTX Then
            LinkVisibility = True
        End If

    End Sub

    ''' <summary>
    ''' Re-aims the antennas for this step by player type; for VTVR links with a SAT, ES, EXT or GSO
    ''' receiver, the transmitter is re-aimed only when the receiver's IFICflag is False. Types
    ''' marked by the comments keep their pointing, and ITVR links re-aim nothing here.
    ''' </summary>
    Public Sub UpdatePointing(ByVal time As Double)

        Select Case LinkType
            Case "VTVR"
                Select Case Receiver.PlayerType
                    Case "SAT", "ES", "EXT", "GSO"
                        If Receiver.IFICflag = False Then
                            SetPointing(Transmitter, Receiver)
                        End If
                        SetPointing(Receiver, Transmitter)
                    Case "FSS"
                        'No UE Time Variable pointing at the moment
                    Case "RADAR"
                        SetPointingRADAR(time, Receiver)
                    Case "AIRPLANE"
                        SetPointing(Receiver, Transmitter)
                    Case "PS"
                        SetPointingPS(time, Receiver)
                    Case "AIRBORNE"
                        SetPointingAIRBORNERADAR(time, Receiver)
                End Select
            Case "ITIR"

                Select Case Transmitter.PlayerType
                    Case "SAT", "ES", "EXT", "GSO"
                        SetPointing(Transmitter, Receiver)
                    Case "EESS"
                        'SET(2019 Update)
                        SetPointingEESS(time, Transmitter)
                    Case "FS"
                        'No UE Time Variable pointing at the moment
                    Case "MOBILE"
                        'No UE Time Variable pointing at the moment
                    Case "HAPS"
                        'No UE Time Variable pointing at the moment
                End Select


        End Select

    End Sub

    ''' <summary>
    ''' Returns True when the off-axis angle from the last UpdateGain, in degrees, is inside the
    ''' transmitter's exclusion angle: RXCrossAngle for SAT, EXT and GSO, TXCrossAngle for ES. E.g.
    ''' 0.1 rad is 5.73 degrees, inside a 10 degree cone; a zero angle or other types give False.
    ''' </summary>
    Public Function ExclusionConeCheck() As Boolean

        If Transmitter.ExclusionAngle > 0.0 Then

            If Transmitter.PlayerType = "SAT" Or Transmitter.PlayerType = "EXT" Or Transmitter.PlayerType = "GSO" Then
                If RXCrossAngle * 180 / Math.PI < Transmitter.ExclusionAngle Then
                    Return True
                End If
            ElseIf Transmitter.PlayerType = "ES" Then
                If TXCrossAngle * 180 / Math.PI < Transmitter.ExclusionAngle Then
                    Return True
                End If
            End If

        End If

        Return False

    End Function

    ''' <summary>
    ''' Both gains restart at 0 dB, so a branch that skips a side leaves it at 0; VTVR links that
    ''' are one-way or IFIC keep both at 0 and their cross angles from earlier steps.
    ''' </summary>
    Public Sub UpdateGain()

        TXGain = 0.0
        RXGain = 0.0

        Select Case LinkType
            Case "VTVR"
                If Receiver.IFICflag = False And isOneWay = False Then

                    TXCrossAngle = CrossAnglePointing(Transmitter, Receiver)
                    TXGain = Transmitter.AntennaObj.getGain(TXCrossAngle)

                    RXCrossAngle = CrossAnglePointing(Receiver, Transmitter)
                    RXGain = Receiver.AntennaObj.getGain(RXCrossAngle)

                    ' Tiny angles are zeroed only after the gain is taken, so the gain uses the
                    ' raw angle; VTVR cuts off at 10^-5, the other types at 10^-4.
                    If TXCrossAngle < 0.00001 Then TXCrossAngle = 0.0
                    If RXCrossAngle < 0.00001 Then
                        RXCrossAngle = 0.0
                    End If
                End If
            ' Only the transmit side is computed; RXGain stays 0 and RXCrossAngle keeps its last
            ' value.
            Case "ITIR"

                TXCrossAngle = CrossAnglePointing(Transmitter, Receiver)
                TXGain = Transmitter.AntennaObj.getGain(TXCrossAngle)


                If TXCrossAngle < 0.0001 Then TXCrossAngle = 0.0

            Case "ITVR"
                If isMultipleLink = False Then

                    TXCrossAngle = CrossAnglePointing(Transmitter, Receiver)
                    TXGain = Transmitter.AntennaObj.getGain(TXCrossAngle)

                    RXCrossAngle = CrossAnglePointing(Receiver, Transmitter)
                    RXGain = Receiver.AntennaObj.getGain(RXCrossAngle)

                    If TXCrossAngle < 0.0001 Then TXCrossAngle = 0.0
                    If RXCrossAngle < 0.0001 Then RXCrossAngle = 0.0

                    ' For each FDP pointing step, the receiver's off-axis angle and gain are found
                    ' as in CrossAnglePointing but with that step's pointing vector, filling
                    ' indices 0 to FDPStepNumber-1.
                    If Receiver.FSSFDP = True Then

                        Dim FDPcrossAngle As Double
                        Dim FDPGain As Double
                        Dim PointingFDP(2) As Double

                        For idx As Integer = 0 To Receiver.FDPStepNumber - 1
                            PointingFDP(0) = Receiver.AntennaObj.PointingFDP(idx, 0)
                            PointingFDP(1) = Receiver.AntennaObj.PointingFDP(idx, 1)
                            PointingFDP(2) = Receiver.AntennaObj.PointingFDP(idx, 2)

                            FDPcrossAngle = Math.Acos(Math.Min(DotProduct(Normalize(VecDiff(Transmitter.Position, Receiver.Position)), PointingFDP), 1.0))
                            FDPGain = Receiver.AntennaObj.getGain(FDPcrossAngle)
                            RXGainFDP(idx) = FDPGain
                            RXCrossAngleFDP(idx) = FDPcrossAngle
                        Next


                    End If
                Else
                    ' Each sub-link gets its own angles and gains, while the parent's TXGain and
                    ' RXGain stay 0.
                    For imobile As Integer = 0 To MultipleLink.Count - 1

                        MultipleLink(imobile).TXCrossAngle = CrossAnglePointing(MultipleLink(imobile).Transmitter, MultipleLink(imobile).Receiver)
                        MultipleLink(imobile).TXGain = MultipleLink(imobile).Transmitter.AntennaObj.getGain(MultipleLink(imobile).TXCrossAngle)

                        MultipleLink(imobile).RXCrossAngle = CrossAnglePointing(MultipleLink(imobile).Receiver, MultipleLink(imobile).Transmitter)
                        MultipleLink(imobile).RXGain = MultipleLink(imobile).Receiver.AntennaObj.getGain(MultipleLink(imobile).RXCrossAngle)

                        If MultipleLink(imobile).TXCrossAngle < 0.0001 Then MultipleLink(imobile).TXCrossAngle = 0.0
                        If MultipleLink(imobile).RXCrossAngle < 0.0001 Then MultipleLink(imobile).RXCrossAngle = 0.0

                    Next

                End If

        End Select


    End Sub

    ''' <summary>
    ''' Off-axis angle in radians between the player's pointing vector and the unit vector toward
    ''' the other player. Math.Min caps the dot product at 1, since rounding can push it slightly
    ''' above and Acos would give NaN; e.g. 1.0000000002 becomes 1 and gives angle 0.
    ''' </summary>
    Private Function CrossAnglePointing(ByVal Player As PlayerCls, ByVal OtherPlayer As PlayerCls) As Double

        Return Math.Acos(Math.Min(DotProduct(Normalize(VecDiff(OtherPlayer.Position, Player.Position)), Player.AntennaObj.Pointing), 1.0))

    End Function

    ''' <summary>
    ''' Multi-station links run the budget only for visible sub-links and set ReceivedFrequency to
    ''' their mean, e.g. 10.0 and 10.2 give 10.1; with none visible it stays 0, and hidden sub-links
    ''' keep their previous values.
    ''' </summary>
    Public Sub UpdateLinkBudget()
        If isMultipleLink = False Then
            ComputeLinkBudget()
        Else

            ReceivedFrequency = 0.0
            Dim NumberFrequency As Integer = 0
            For imobile As Integer = 0 To MultipleLink.Count - 1
                If MultipleLink(imobile).LinkVisibility Then
                    MultipleLink(imobile).ComputeLinkBudget()
                    ReceivedFrequency = ReceivedFrequency + MultipleLink(imobile).ReceivedFrequency
                    NumberFrequency = NumberFrequency + 1
                End If
            Next

            If NumberFrequency > 0 Then ReceivedFrequency = ReceivedFrequency / NumberFrequency

        End If

    End Sub

    ''' <summary>
    ''' Uses RangeTXRX and RangeRateTXRX from this step's CheckVisibility and the gains from this
    ''' step's UpdateGain.
    ''' </summary>
    Private Sub ComputeLinkBudget()

        ReceivedPower = 0.0
        ReceivedCarrierPower = 0.0
        ReceivedDataPower = 0.0
        CarrierSNR = -999.0
        DataSNR = -999.0
        Doppler = 0.0
        DopplerRate = 0.0
        SpaceLoss = 0.0


        ' One-way links keep ReceivedFrequency equal to TransmittedFrequency, with space loss and
        ' Doppler at 0.
        ReceivedFrequency = TransmittedFrequency


        If isOneWay = False Then

            ' Free-space loss 20·log10(4·pi·f·d/c), with f scaled by 10^9 and c as 299792.458 so
            ' range is in km. E.g. f 2 and range 1000 give 20·log10(8.38·10^7), about 158.5 dB.
            SpaceLoss = 20.0 * Math.Log10(4.0 * TransmittedFrequency * 10 ^ 9 * Math.PI / 299792.458 * RangeTXRX)
            Doppler = -RangeRateTXRX * TransmittedFrequency * 10 ^ 6 / 299792.458   ' Hz
            ' Doppler is −RangeRateTXRX/c times TransmittedFrequency·10^6. Dividing by 10^6 brings
            ' it back to the unit of TransmittedFrequency before it is added.
            ReceivedFrequency = TransmittedFrequency + Doppler / (10 ^ 6)
            ' Finite difference of received frequency over one step, scaled by 10^6.
            DopplerRate = (ReceivedFrequency - ReceivedFrequencyPrev) / SimulationStep * 10.0 ^ 6

            ' Rates above 1000 in magnitude are zeroed; the first call, with ReceivedFrequencyPrev
            ' still 0, produces such a rate (f 2 and step 1 give 2·10^6).
            If Math.Abs(DopplerRate) > 1000.0 Then DopplerRate = 0.0

            ReceivedFrequencyPrev = ReceivedFrequency
        End If

        Dim ModelAtm As Double

        Select Case LinkType
            Case "VTVR"
                ' Only two-way VTVR links without IFIC compute power, the same condition under
                ' which UpdateGain computes their gains; the rest keep 0 dB power and -999 SNR.
                If Not (Receiver.IFICflag = False And isOneWay = False) Then Exit Select

                ' Has to come before the power sum, which adds VcmAcmActualGain.
                Transmitter.UpdateVcmAcmGain(TXElevationRX)

                ModelAtm = SpaceLoss + Transmitter.EnvAttenuation + Transmitter.PolarisationLoss + Receiver.FeederLoss + Transmitter.FeederLoss
                ' Power in dB is TX power plus both gains minus all losses, e.g. 10 + 30 + 40 -
                ' 160 + 0 = -80.
                ReceivedPower = Transmitter.TXPower + TXGain + RXGain - ModelAtm + Transmitter.VcmAcmActualGain

                ' Carrier and data shares add their modulation levels and subtract the receiver's
                ' technical degradations; each SNR then subtracts that loop's noise level.
                ReceivedCarrierPower = ReceivedPower + Transmitter.ModulationObj.CarrierLeveldB - Receiver.TechDegCarrierLoop
                ReceivedDataPower = ReceivedPower + Transmitter.ModulationObj.DataLeveldB - Receiver.TechDegDataLoop

                CarrierSNR = ReceivedCarrierPower - Receiver.CarrierNoiseLevel
                DataSNR = ReceivedDataPower - Receiver.DataNoiseLevel

                If Receiver.PlayerType = "ES" Then
                    PFDComputation()
                End If

            ' Interfering links set only ReceivedPower, which the interference routines scale by
            ' their fractions; carrier and data power stay 0 and the SNRs stay -999.
            Case "ITVR"
                Transmitter.UpdateVcmAcmGain(TXElevationRX)

                ModelAtm = SpaceLoss + Transmitter.EnvAttenuation + Transmitter.PolarisationLoss + Receiver.FeederLoss + Transmitter.FeederLoss


                ReceivedPower = Transmitter.TXPower + TXGain + RXGain - ModelAtm + Transmitter.VcmAcmActualGain
                If Receiver.PlayerType = "ES" Then PFDComputation()

                If Receiver.isGSOlink = True Then epfdComputation()

        End Select

    End Sub

    ''' <summary>
    ''' PFD in dB per square metre: EIRP minus 10·log10(4·pi·d^2), with the 10^6 turning km^2 into
    ''' m^2. E.g. d 1000 gives 10·log10(1.2566·10^13), about 131.0 dB. The IFIC case uses
    ''' IFICPowerDensity in place of TXPower, and the two Ifs cover both flag values.
    ''' </summary>
    Private Sub PFDComputation()

        If Transmitter.IFICflag = True Then
            TXRXPFD = Transmitter.IFICPowerDensity + TXGain - 10.0 * Math.Log10(4 * Math.PI * 10 ^ 6 * RangeTXRX ^ 2) + Transmitter.PFDSpreadFactor + Transmitter.VcmAcmActualGain
        End If

        If Transmitter.IFICflag = False Then
            TXRXPFD = Transmitter.TXPower + TXGain - 10.0 * Math.Log10(4 * Math.PI * 10 ^ 6 * RangeTXRX ^ 2) + Transmitter.PFDSpreadFactor + Transmitter.VcmAcmActualGain
        End If

        If TXRXPFD > PFDMax Then PFDMax = TXRXPFD

        ' Elevation mask on the limit: flat below 5 degrees, rising 0.5 dB per degree up to 25,
        ' then 10 dB. E.g. at 15 degrees it rises 5 dB, so a PFD of -120 against a limit of -125
        ' gives an excess of 0.
        If TXElevationRX < 5.0 Then
            PFDExcess = TXRXPFD - Transmitter.PFDLimit
        ElseIf TXElevationRX < 25.0 Then
            PFDExcess = TXRXPFD - Transmitter.PFDLimit - 0.5 * (TXElevationRX - 5.0)
        Else
            PFDExcess = TXRXPFD - Transmitter.PFDLimit - 10.0
        End If


        If PFDExcess > PFDExcessMax Then PFDExcessMax = PFDExcess

    End Sub

    ''' <summary>
    ''' Same PFD but with EPFDSpreadFactor, plus the receive gain relative to its peak (RXGain -
    ''' GainMaxdB), then converted from dB to linear. The two Ifs cover every flag value, so the
    ''' 10^-99 start is always replaced; e.g. -150 dB becomes 10^-15.
    ''' </summary>
    Private Sub epfdComputation()

        epfdLinear = 10 ^ -99

        If Transmitter.IFICflag = True Then
            epfdLinear = Transmitter.IFICPowerDensity + TXGain - 10.0 * Math.Log10(4 * Math.PI * 10 ^ 6 * RangeTXRX ^ 2) + Transmitter.EPFDSpreadFactor + Transmitter.VcmAcmActualGain + RXGain - Receiver.AntennaObj.GainMaxdB
        End If

        If Transmitter.IFICflag = False Then
            epfdLinear = Transmitter.TXPower + TXGain - 10.0 * Math.Log10(4 * Math.PI * 10 ^ 6 * RangeTXRX ^ 2) + Transmitter.EPFDSpreadFactor + Transmitter.VcmAcmActualGain + RXGain - Receiver.AntennaObj.GainMaxdB
        End If

        epfdLinear = 10 ^ (epfdLinear / 10)

    End Sub

    ''' <summary>
    ''' Multi-station links let each sub-link compute its own interference, then sum the loop powers
    ''' in linear terms and recompute the parent's Io, ratios and margins from those sums against
    ''' the victim link in systemObj.
    ''' </summary>
    Public Sub UpdateInterference(ByVal systemObj As SystemCls)

        If isMultipleLink = False Then
            ComputeInterference(systemObj)
        Else
            ' The sentinels make each margin 999: NoverI of 999 + NoverICrit gives MarginNoverI
            ' 999, and Io of -999 - IoCrit gives MarginIo 999.
            CarrierLoopIntFraction = 10 ^ -9
            DataLoopIntFraction = 10 ^ -9
            Io = -999 - systemObj.IoCrit
            NoverI = 999 + systemObj.NoverICrit
            DoverI = 999 + systemObj.DoverICrit
            EboverNoIo = 999
            CoverNI = 999
            MarginNoverI = 999.0
            MarginDoverI = 999.0
            MarginEboverNoIo = 999.0
            MarginCoverNI = 999.0
            MarginIo = 999.0
            CarrierLoopIdB = -999.0
            DataLoopIdB = -999.0

            Dim NT As Double = systemObj.VTVRLink.Receiver.NoiseDensity

            Dim BWCarrierLoop As Double = systemObj.VTVRLink.Receiver.BWCarrierLoopdB
            Dim BWDataLoop As Double = systemObj.VTVRLink.Receiver.BWDataLoopdB

            Dim TechDegCarrierLoop As Double = systemObj.VTVRLink.Receiver.TechDegCarrierLoop
            Dim TechDegDataLoop As Double = systemObj.VTVRLink.Receiver.TechDegDataLoop

            Dim RFIFBW As Double = systemObj.VTVRLink.Receiver.RFIFtotalBWdB

            InterferenceEvents = 0

            Dim sumPowerToCarrierDelta As Double = 0.0
            Dim sumPowerToDataDelta As Double = 0.0

            epfdLinear = 10 ^ -99

            For istat As Integer = 0 To MultipleLink.Count - 1
                MultipleLink(istat).ComputeInterference(systemObj)
                ' Powers add in linear terms: -130 and -133 dB give 10^-13 + 5.0·10^-14 =
                ' 1.5·10^-13, which is -128.2 dB; a sub-link without an event adds 10^-99.9, which
                ' changes nothing visible.
                sumPowerToCarrierDelta = sumPowerToCarrierDelta + 10 ^ (MultipleLink(istat).CarrierLoopIdB / 10)
                sumPowerToDataDelta = sumPowerToDataDelta + 10 ^ (MultipleLink(istat).DataLoopIdB / 10)
                ' Counts only sub-links that have an interference event.
                If MultipleLink(istat).InterferenceEventFlag = True Then InterferenceEvents = InterferenceEvents + 1

                ' epfd is summed only over sub-links with an event, and only for receivers with
                ' isGSOlink set; otherwise it stays 10^-99.
                If Receiver.isGSOlink = True And MultipleLink(istat).InterferenceEventFlag = True Then
                    epfdLinear += MultipleLink(istat).epfdLinear
                End If
            Next

            CarrierLoopIdB = 10 * Math.Log10(sumPowerToCarrierDelta)
            DataLoopIdB = 10 * Math.Log10(sumPowerToDataDelta)

            ' Io is the loop power per unit bandwidth plus 30: the data loop over the RF/IF
            ' bandwidth normally, the carrier loop over its own bandwidth for carrier-only
            ' victims.
            If systemObj.VTVRLink.isCarrierOnly = False Then
                Io = DataLoopIdB - RFIFBW + 30.0
            End If

            If systemObj.VTVRLink.isCarrierOnly = True Then
                Io = CarrierLoopIdB - BWCarrierLoop + 30.0
            End If

            ' E.g. NT -200 and Io -165 give -200 + 30 + 165 = -5 dB.
            NoverI = NT + 30.0 - Io

            ' Victim ratios need a two-way victim and no IFIC at this receiver; otherwise they are
            ' set to 999, so they never cause an excess.
            If systemObj.VTVRLink.isOneWay = False And Receiver.IFICflag = False Then

                Dim CarrierLevel As Double = systemObj.VTVRLink.Transmitter.ModulationObj.CarrierLeveldB
                Dim DataLevel As Double = systemObj.VTVRLink.Transmitter.ModulationObj.DataLeveldB
                Dim ModulationScheme As String = systemObj.VTVRLink.Transmitter.ModulationObj.ModulationScheme
                Dim ReceivedPower As Double = systemObj.VTVRLink.ReceivedPower

                CoverNo = ReceivedPower + CarrierLevel - TechDegCarrierLoop - NT
                CoverN = CoverNo - BWCarrierLoop
                CoverI = ReceivedPower + CarrierLevel - TechDegCarrierLoop - CarrierLoopIdB
                ' Noise and interference relative to the carrier add in linear terms, e.g. C/I 10
                ' and C/N 10 give -10·log10(0.1 + 0.1), about 7.0 dB.
                CoverNI = -10 * Math.Log10(10 ^ (+CoverI / -10) + 10 ^ (+CoverN / -10))
                CoverIo = CoverI + BWCarrierLoop
                If ModulationScheme <> "Carrier Only" Then

                    Dim SymbolRateInverse As Double = 10 * Math.Log10(systemObj.VTVRLink.Transmitter.SymbolRate)
                    DoverNo = ReceivedPower + DataLevel - TechDegDataLoop - NT
                    DoverN = DoverNo - RFIFBW
                    DoverI = ReceivedPower + DataLevel - TechDegDataLoop - DataLoopIdB
                    DoverIo = DoverI + RFIFBW
                    DoverNI = -10 * Math.Log10(10 ^ (+DoverN / -10) + 10 ^ (+DoverI / -10))
                    ' The Eb ratios subtract the symbol rate in dB from the D/No and D/Io
                    ' densities.
                    EboverNo = DoverNo - SymbolRateInverse
                    EboverIo = DoverIo - SymbolRateInverse
                    EboverNoIo = -10 * Math.Log10(10 ^ (+EboverIo / -10) + 10 ^ (+EboverNo / -10))
                ElseIf ModulationScheme = "Carrier Only" Then
                    DoverI = 999.0
                    EboverNoIo = 999.0
                End If
            Else
                DoverI = 999.0
                CoverNI = 999.0
                EboverNoIo = 999.0
            End If

            MarginNoverI = NoverI - systemObj.NoverICrit
            MarginDoverI = DoverI - systemObj.DoverICrit
            MarginEboverNoIo = EboverNoIo - systemObj.EboverNoIoCrit
            MarginCoverNI = CoverNI - systemObj.CoverNICrit
            MarginIo = systemObj.IoCrit - Io

            ' Two separate tests: all four margins positive clears the flag, any negative sets it;
            ' if none is negative but one is exactly 0, the flag keeps its last value. MarginIo
            ' takes no part.
            If MarginNoverI > 0.0 And MarginDoverI > 0.0 And MarginEboverNoIo > 0.0 And MarginCoverNI > 0.0 Then
                InterferenceExcessFlag = False
            End If

            If MarginNoverI < 0.0 Or MarginDoverI < 0.0 Or MarginEboverNoIo < 0.0 Or MarginCoverNI < 0.0 Then
                InterferenceExcessFlag = True
            End If

            ' Resized from the two-element default only while its upper bound is 1; each step's Io
            ' moves this link's Io by that step's gain minus the main-beam RXGain.
            If systemObj.VTVRLink.Receiver.FSSFDP = True Then

                If IoFDP.GetUpperBound(0) = 1 Then
                    ReDim IoFDP(systemObj.VTVRLink.Receiver.FDPStepNumber - 1)
                End If

                For idx As Integer = 0 To systemObj.VTVRLink.Receiver.FDPStepNumber - 1
                    IoFDP(idx) = -999.0
                    If InterferenceEventFlag Then
                        IoFDP(idx) = Io + RXGainFDP(idx) - RXGain
                    End If
                Next

            End If

            ' Keeps the lowest index, because isFirstStation stops later matches from overwriting
            ' it.
            If InterferenceEventFlag Then
                Dim isFirstStation As Boolean = True
                For istat As Integer = 0 To MultipleLink.Count - 1
                    If MultipleLink(istat).InterferenceEventFlag And isFirstStation Then
                        isFirstStation = False
                        FirstInterferingStation = istat
                    End If
                Next
            End If
        End If 'If mobile
    End Sub


    ''' <summary>
    ''' Resets everything to no-interference sentinels, then recomputes only while the victim link
    ''' transmits; otherwise the margins stay at 999.
    ''' </summary>
    Private Sub ComputeInterference(ByVal SystemObj As SystemCls)
        CarrierLoopIntFraction = 10 ^ (-9)
        DataLoopIntFraction = 10 ^ (-9)
        Io = -999 - SystemObj.IoCrit
        NoverI = 999 + SystemObj.NoverICrit
        DoverI = 999 + SystemObj.DoverICrit
        EboverNoIo = 999
        CoverNI = 999
        MarginNoverI = 999.0
        MarginDoverI = 999.0
        MarginEboverNoIo = 999.0
        MarginCoverNI = 999.0
        MarginIo = 999.0
        CarrierLoopIdB = -999
        DataLoopIdB = -999

        If SystemObj.VTVRLink.LinkTransmission = True Then

            ' Loop powers are ReceivedPower scaled by CarrierLoopIntFraction and
            ' DataLoopIntFraction after PowerFraction runs; the 10^-9 start alone would put each
            ' loop 90 dB below. Without an event the loop powers stay -999, so Io comes out at
            ' -969 minus the bandwidth.
            If InterferenceEventFlag Then
                PowerFraction(SystemObj.VTVRLink, Me)
                CarrierLoopIdB = ReceivedPower + 10 * Math.Log10(CarrierLoopIntFraction)
                DataLoopIdB = ReceivedPower + 10 * Math.Log10(DataLoopIntFraction)
                InterferenceEvents = 1
            End If

            Dim NT As Double
            NT = SystemObj.VTVRLink.Receiver.NoiseDensity
            Dim BWCarrierLoop As Double
            Dim BWDataLoop As Double
            BWCarrierLoop = SystemObj.VTVRLink.Receiver.BWCarrierLoopdB
            BWDataLoop = SystemObj.VTVRLink.Receiver.BWDataLoopdB
            Dim TechDegCarrierLoop As Double
            Dim TechDegDataLoop As Double
            TechDegCarrierLoop = SystemObj.VTVRLink.Receiver.TechDegCarrierLoop
            TechDegDataLoop = SystemObj.VTVRLink.Receiver.TechDegDataLoop
            Dim RFIFBW As Double
            RFIFBW = SystemObj.VTVRLink.Receiver.RFIFtotalBWdB
            ' Io, ratio, margin and FDP rules below match the multi-station branch of
            ' UpdateInterference.
            If SystemObj.VTVRLink.isCarrierOnly = False Then
                Io = DataLoopIdB - RFIFBW + 30
            End If

            If SystemObj.VTVRLink.isCarrierOnly = True Then
                Io = CarrierLoopIdB - BWCarrierLoop + 30
            End If
            NoverI = NT + 30 - Io
            If SystemObj.VTVRLink.isOneWay = False And Receiver.IFICflag = False Then
                Dim CarrierLevel As Double
                Dim DataLevel As Double
                Dim ModulationScheme As String
                CarrierLevel = SystemObj.VTVRLink.Transmitter.ModulationObj.CarrierLeveldB
                DataLevel = SystemObj.VTVRLink.Transmitter.ModulationObj.DataLeveldB
                ModulationScheme = SystemObj.VTVRLink.Transmitter.ModulationObj.ModulationScheme
                Dim ReceivedPower As Double
                ReceivedPower = SystemObj.VTVRLink.ReceivedPower
                CoverNo = ReceivedPower + CarrierLevel - TechDegCarrierLoop - NT
                CoverN = CoverNo - BWCarrierLoop
                CoverI = ReceivedPower + CarrierLevel - TechDegCarrierLoop - CarrierLoopIdB
                CoverNI = -10 * Math.Log10(10 ^ (+CoverI / -10) + 10 ^ (+CoverN / -10))
                CoverIo = CoverI + BWCarrierLoop
                If ModulationScheme <> "Carrier Only" Then

                    Dim SymbolRateInverse As Double
                    SymbolRateInverse = 10 * Math.Log10(SystemObj.VTVRLink.Transmitter.SymbolRate)
                    DoverNo = ReceivedPower + DataLevel - TechDegDataLoop - NT
                    DoverN = DoverNo - RFIFBW
                    DoverI = ReceivedPower + DataLevel - TechDegDataLoop - DataLoopIdB
                    DoverIo = DoverI + RFIFBW
                    DoverNI = -10 * Math.Log10(10 ^ (+DoverN / -10) + 10 ^ (+DoverI / -10))
                    EboverNo = DoverNo - SymbolRateInverse
                    EboverIo = DoverIo - SymbolRateInverse
                    EboverNoIo = -10 * Math.Log10(10 ^ (+EboverIo / -10) + 10 ^ (+EboverNo / -10))
                ElseIf ModulationScheme = "Carrier Only" Then
                    DoverI = 999.0
                    EboverNoIo = 999.0
                End If
            Else
                DoverI = Math.Abs(999)
                CoverNI = Math.Abs(999)
                EboverNoIo = Math.Abs(999)
            End If
            MarginNoverI = NoverI - SystemObj.NoverICrit
            MarginDoverI = DoverI - SystemObj.DoverICrit
            MarginEboverNoIo = EboverNoIo - SystemObj.EboverNoIoCrit
            MarginCoverNI = CoverNI - SystemObj.CoverNICrit
            MarginIo = SystemObj.IoCrit - Io
            If MarginNoverI > 0.0 And MarginDoverI > 0.0 And MarginEboverNoIo > 0.0 And MarginCoverNI > 0.0 Then
                InterferenceExcessFlag = False
            End If
            If MarginNoverI < 0.0 Or MarginDoverI < 0.0 Or MarginEboverNoIo < 0.0 Or MarginCoverNI < 0.0 Then
                InterferenceExcessFlag = True
            End If
            If SystemObj.VTVRLink.Receiver.FSSFDP = True Then
                If IoFDP.GetUpperBound(0) = 1 Then
                    ReDim IoFDP(SystemObj.VTVRLink.Receiver.FDPStepNumber - 1)
                End If
                For idx As Integer = 0 To SystemObj.VTVRLink.Receiver.FDPStepNumber - 1
                    IoFDP(idx) = -999.0
                    If InterferenceEventFlag Then
                        IoFDP(idx) = Io + RXGainFDP(idx) - RXGain
                    End If
                Next

            End If
        End If
    End Sub


    ''' <summary>
    ''' Multi-station links sum each slice over the sub-links in linear terms; a slice where N
    ''' sub-links all sit at -999 ends at -999 + 10·log10(N), e.g. -996 for two. The lists must
    ''' already be sized by initialize363.
    ''' </summary>
    Public Sub UpdateInterference363(ByRef VTVRLink As LinkCls)
        If isMultipleLink = False Then
            ComputeInterference363(VTVRLink)
        Else
            Dim sumPowerToDelta As New List(Of Double)
            For i As Integer = 0 To Power363.Count - 1
                Power363(i) = -999.0
                sumPowerToDelta.Add(0.0)
            Next

            For istat As Integer = 0 To MultipleLink.Count - 1
                MultipleLink(istat).ComputeInterference363(VTVRLink)
                For i As Integer = 0 To Power363.Count - 1
                    sumPowerToDelta(i) = sumPowerToDelta(i) + 10 ^ (MultipleLink(istat).Power363(i) / 10)
                Next
            Next
            For i As Integer = 0 To Power363.Count - 1
                Power363(i) = 10 * Math.Log10(sumPowerToDelta(i))
            Next
        End If


    End Sub


    ''' <summary>
    ''' With an event, each slice's power is ReceivedPower plus its fraction in dB, e.g. -120 and
    ''' 0.01 give -140; zero fractions become -999, which avoids Log10(0). Without an event every
    ''' slice is -999.
    ''' </summary>
    Private Sub ComputeInterference363(ByRef VTVRLink As LinkCls)
        If InterferenceEventFlag Then
            InterfererPowerFraction363(VTVRLink, Me)
            For i As Integer = 0 To Power363.Count - 1
                If SignalFraction363(i) > 0.0 Then
                    Power363(i) = ReceivedPower + 10 * Math.Log10(SignalFraction363(i))
                Else
                    Power363(i) = -999
                End If
            Next
        Else
            For i As Integer = 0 To Power363.Count - 1
                Power363(i) = -999.0
            Next

        End If
    End Sub


    ''' <summary>
    ''' Same slice conversion for the victim link, using the fractions that initialize363 passed to
    ''' VictimPowerFraction363; ReceivedPower must be current from ComputeLinkBudget.
    ''' </summary>
    Public Sub ComputeVictimPower363()
        For i As Integer = 0 To SignalFraction363.Count - 1
            If SignalFraction363(i) > 0.0 Then
                Power363(i) = ReceivedPower + 10 * Math.Log10(SignalFraction363(i))
            Else
                Power363(i) = -999
            End If
        Next
    End Sub


    ''' <summary>
    ''' Passes the step's time, victim-link flags and system-level flags to the statistics object in
    ''' two calls.
    ''' </summary>
    Public Sub StorePars(ByVal time As Double, ByVal VTVRVisibility As Boolean, ByVal VTVRTransmission As Boolean, ByVal SystemInterferenceFlag As Boolean, ByVal SystemExcessFlag As Boolean)

        StatisticObj.StoreInfo(time, VTVRVisibility, VTVRTransmission)
        StatisticObj.StoreLinkStatus(SystemInterferenceFlag, SystemExcessFlag)

    End Sub

    ''' <summary>
    ''' Disposes the statistics object and both players, clears the references and calls Finalize;
    ''' sub-links in MultipleLink share this Receiver but are not disposed here, and the instance
    ''' must not be used afterwards.
    ''' </summary>
    Public Sub Dispose()
        StatisticObj.Dispose()
        StatisticObj = Nothing

        If Transmitter IsNot Nothing Then
            Transmitter.Dispose()
            Transmitter = Nothing
        End If

        If Receiver IsNot Nothing Then
            Receiver.Dispose()
            Receiver = Nothing
        End If
        Finalize()
    End Sub


    ''' <summary>
    ''' Per slice, D/I is victim slice power minus this link's slice power, e.g. -120 and -140 give
    ''' 20 dB, and only slices carrying victim signal compete for the minimum. It starts at 999, so
    ''' steps without an event, or with a one-way or IFIC victim, report 999.
    ''' </summary>
    Public Sub Compute363Metric(ByVal SystemObj As SystemCls)

        DoverI363 = 999.0
        If InterferenceEventFlag Then
            If SystemObj.VTVRLink.isOneWay = False And Receiver.IFICflag = False Then
                Dim ModulationScheme As String = SystemObj.VTVRLink.Transmitter.ModulationObj.ModulationScheme
                Dim ReceivedPower As Double = SystemObj.VTVRLink.ReceivedPower
                For i As Integer = 0 To SystemObj.VTVRLink.SignalFraction363.Count - 1
                    DoverI363List(i) = {SystemObj.VTVRLink.Frequency363(i), SystemObj.VTVRLink.Power363(i) - Power363(i)}

                    ' Keeps the worst slice that carries victim signal. If no slice falls below
                    ' 999, Freq363 and Slice363 keep their previous values.
                    If DoverI363List(i)(1) < DoverI363 And SystemObj.VTVRLink.SignalFraction363(i) > 0.0 Then
                        DoverI363 = DoverI363List(i)(1)
                        Freq363 = DoverI363List(i)(0)
                        Slice363 = i
                    End If
                Next

            End If
        End If

    End Sub


    ''' <summary>
    ''' Shows one modal warning for each end that is an EXT player whose dynamics object flagged a
    ''' reading error; any exception on the way is caught and ignored.
    ''' </summary>
    Public Sub CheckExternalError()
        Try
            If Transmitter IsNot Nothing Then
                If Transmitter.PlayerType = "EXT" Then
                    If Transmitter.DynamicsObj.ExternalReadingError = True Then
                        Dim f As MsgPopUp = New MsgPopUp("WARNING! " & Transmitter.PlayerID & vbNewLine & vbNewLine & "SOME INCONSISTENCIES OCCURED DURING EXTERNAL FILE READING")
                        f.ShowDialog()
                        f.Dispose()
                    End If
                End If
            End If
            If Receiver IsNot Nothing Then
                If Receiver.PlayerType = "EXT" Then
                    If Receiver.DynamicsObj.ExternalReadingError = True Then
                        Dim f As MsgPopUp = New MsgPopUp("WARNING! " & Receiver.PlayerID & vbNewLine & vbNewLine & "SOME INCONSISTENCIES OCCURED DURING EXTERNAL FILE READING")
                        f.ShowDialog()
                        f.Dispose()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
