''' <summary>
''' Collects per-step statistics for one link by copying the live values of a shared LinkCls object
''' into lists of singles. SetSelection picks which groups of values to record, using per-link-type
''' option arrays and the player type at each end. SetPostProcessing separately turns on full
''' position logging. StoreInfo and StoreLinkStatus read the flags these set, so the choices apply
''' only to later calls. Each step then calls StoreLinkStatus and StoreInfo, which branch on the
''' link type and on the link's visibility, transmission or interference state. Dispose releases the
''' per-value lists, after which StoreInfo can no longer append to them.
''' </summary>
Public Class LinkStatisticsCls

    ''' <summary>
    ''' Group switches chosen by SetSelection, each enabling a set of lists below. For example,
    ''' StoreLinkBudget covers SpaceLoss through PFDexcess, and StorePositionTX/RX each cover the
    ''' three coordinate lists of their end.
    ''' </summary>
    Public StoreElevation As Boolean = False
    Public StoreAngleAndGain As Boolean = False
    Public StoreLinkBudget As Boolean = False
    Public StoreRangeDoppler As Boolean = False
    Public StorePositionTX As Boolean = False
    Public StorePositionRX As Boolean = False

    ''' <summary>
    ''' Set from GenerateTxt in SetSelection and not read inside this class.
    ''' </summary>
    Public isToBePrinted As Boolean = False
    ''' <summary>
    ''' True when at least one group switch survives SetSelection. While it is False, StoreInfo
    ''' skips all per-group storage but still records the post-processing positions.
    ''' </summary>
    Public isToBeStored As Boolean = False

    ''' <summary>
    ''' One status code is added per StoreLinkStatus call, so its length counts calls rather than
    ''' stored samples.
    ''' </summary>
    Public LinkStatus As List(Of Byte) = New List(Of Byte)

    ''' <summary>
    ''' The value lists fill under different conditions (visibility, transmission, interference
    ''' event, player type), so their lengths can differ and index i in one need not match index i
    ''' in another. For example, in a VTVR link Range grows only when the link is visible and
    ''' transmitting, while RXGain grows on transmission alone.
    ''' </summary>
    Public Elevation As List(Of Single) = New List(Of Single)
    Public ElevationDiscarded As List(Of Single) = New List(Of Single) 'when control links are discarded
    Public RXGain As List(Of Single) = New List(Of Single)
    Public TXGain As List(Of Single) = New List(Of Single)
    Public RXCrossAngle As List(Of Single) = New List(Of Single)
    Public TXCrossAngle As List(Of Single) = New List(Of Single)
    Public Range As List(Of Single) = New List(Of Single)
    Public Doppler As List(Of Single) = New List(Of Single)
    Public PositionTX_X As List(Of Single) = New List(Of Single)
    Public PositionTX_Y As List(Of Single) = New List(Of Single)
    Public PositionTX_Z As List(Of Single) = New List(Of Single)
    Public PositionRX_X As List(Of Single) = New List(Of Single)
    Public PositionRX_Y As List(Of Single) = New List(Of Single)
    Public PositionRX_Z As List(Of Single) = New List(Of Single)
    Public SpaceLoss As List(Of Single) = New List(Of Single)
    Public ReceivedPower As List(Of Single) = New List(Of Single)
    Public ReceivedCarrierPower As List(Of Single) = New List(Of Single)
    Public ReceivedDataPower As List(Of Single) = New List(Of Single)
    Public CarrierLoopFraction As List(Of Single) = New List(Of Single)
    Public DataLoopFraction As List(Of Single) = New List(Of Single)
    Public PFD As List(Of Single) = New List(Of Single)
    Public PFDexcess As List(Of Single) = New List(Of Single)

    ''' <summary>
    ''' Shared link whose current state is read on every call; this class never writes to it.
    ''' </summary>
    Private LinkObj As LinkCls

    'for post processing
    Public StoreAllPositionTX As Boolean = False
    Public StoreAllPositionRX As Boolean = False
    ''' <summary>
    ''' Each entry is its own three-element X,Y,Z array, added once per StoreInfo call when the
    ''' matching StoreAll flag is set.
    ''' </summary>
    Public PositionAllTX As List(Of Single()) = New List(Of Single())
    Public PositionAllRX As List(Of Single()) = New List(Of Single())


    ''' <summary>
    ''' Keeps a reference to the link, so each sample reflects whatever the link holds at that
    ''' moment; the caller must update the link before each StoreInfo or StoreLinkStatus call.
    ''' </summary>
    Sub New(ByRef _LinkObj As LinkCls)
        LinkObj = _LinkObj
    End Sub

    ''' <summary>
    ''' StoreLinkPars is indexed first by link type (0 VTVR, 1 ITIR, 2 ITVR) and then by group (0
    ''' elevation, 1 angles and gains, 2 link budget, 3 range and Doppler, 4 both positions). For
    ''' VTVR and ITVR the inner array needs at least five entries. The options can only raise
    ''' switches and only the overrides below lower them, so a second call keeps the earlier
    ''' choices.
    ''' </summary>
    Sub SetSelection(ByVal StoreLinkPars As List(Of Boolean()), ByVal GenerateTxt As Boolean)
        Me.isToBePrinted = GenerateTxt

        Select Case LinkObj.LinkType

            Case "VTVR"
                If StoreLinkPars.Item(0)(0) = True Then StoreElevation = True
                If StoreLinkPars.Item(0)(1) = True Then StoreAngleAndGain = True
                If StoreLinkPars.Item(0)(2) = True Then StoreLinkBudget = True
                If StoreLinkPars.Item(0)(3) = True Then StoreRangeDoppler = True
                If StoreLinkPars.Item(0)(4) = True Then StorePositionRX = True
                If StoreLinkPars.Item(0)(4) = True Then StorePositionTX = True
                ' For an IFIC receiver, gains and budget are dropped while elevation,
                ' range/Doppler and positions remain.
                If LinkObj.Receiver.IFICflag = True Then 'make angle and gain false just for the IFIC
                    StoreAngleAndGain = False
                    StoreLinkBudget = False
                End If
                ' A one-way VTVR link keeps only the position switches; StoreInfo also checks
                ' isOneWay before storing elevation.
                If LinkObj.isOneWay = True Then
                    StoreAngleAndGain = False
                    StoreLinkBudget = False
                    StoreElevation = False
                    StoreRangeDoppler = False
                End If

            ' ITIR reads only groups 0 and 4, so its angle, budget and range switches keep their
            ' previous values.
            Case "ITIR"
                If StoreLinkPars.Item(1)(4) = True Then StorePositionRX = True
                If StoreLinkPars.Item(1)(4) = True Then StorePositionTX = True
                If StoreLinkPars.Item(1)(0) = True Then StoreElevation = True

            Case "ITVR"
                If StoreLinkPars.Item(2)(0) = True Then StoreElevation = True
                If StoreLinkPars.Item(2)(1) = True Then StoreAngleAndGain = True
                If StoreLinkPars.Item(2)(2) = True Then StoreLinkBudget = True
                If StoreLinkPars.Item(2)(3) = True Then StoreRangeDoppler = True
                If StoreLinkPars.Item(2)(4) = True Then StorePositionRX = True
                If StoreLinkPars.Item(2)(4) = True Then StorePositionTX = True

        End Select

        'to overcome that the Mir player not initialised issue when VTHandsetReceiver is true
        If LinkObj.Receiver.PlayerType <> "SAT" And LinkObj.Receiver.PlayerType <> "EXT" _
            And LinkObj.Receiver.PlayerType <> "PS" And LinkObj.Receiver.PlayerType <> "AIRPLANE" _
            And LinkObj.Receiver.PlayerType <> "PS" Then StorePositionRX = False
        ' Position switches are then cleared by player type, whatever the options asked. Receiver
        ' positions stay only for SAT, EXT, PS or AIRPLANE receivers (the preceding statement),
        ' and transmitter positions only for SAT, EXT or EESS transmitters.
        If LinkObj.Transmitter.PlayerType <> "SAT" And LinkObj.Transmitter.PlayerType <> "EXT" And LinkObj.Transmitter.PlayerType _
        <> "EESS" Then StorePositionTX = False

        ' Evaluated after all overrides. For example, a one-way VTVR link with neither end of a
        ' position-keeping player type ends with isToBeStored False, and StoreInfo then records
        ' only post-processing positions.
        If StoreElevation = True Or StoreAngleAndGain = True Or StoreLinkBudget = True Or StoreRangeDoppler = True Or
            StorePositionRX = True Or StorePositionTX = True Then Me.isToBeStored = True

    End Sub

    ''' <summary>
    ''' Runs independently of SetSelection and its options array. It enables full position logging
    ''' for each end whose player type is in the same lists SetSelection uses.
    ''' </summary>
    Sub SetPostProcessing()

        Me.StoreAllPositionRX = True
        Me.StoreAllPositionTX = True

        If LinkObj.Receiver.PlayerType <> "SAT" And LinkObj.Receiver.PlayerType <> "EXT" _
            And LinkObj.Receiver.PlayerType <> "PS" And LinkObj.Receiver.PlayerType <> "AIRPLANE" _
            Then Me.StoreAllPositionRX = False
        If LinkObj.Transmitter.PlayerType <> "SAT" And LinkObj.Transmitter.PlayerType <> "EXT" And LinkObj.Transmitter.PlayerType <> "EESS" _
            Then Me.StoreAllPositionTX = False

    End Sub

    ''' <summary>
    ''' Codes: 0 not visible, 1 visible without transmission, 2 visible with transmission. For VTVR
    ''' the later tests override these, so ExcessFlag (4) wins over InterferenceFlag (3), which wins
    ''' over the visibility codes even when the link is not visible; for example, visible,
    ''' transmitting and both flags True gives 4.
    ''' </summary>
    Sub StoreLinkStatus(ByVal InterferenceFlag As Boolean, ByVal ExcessFlag As Boolean)

        Dim status As Byte = 0

        Select Case LinkObj.LinkType

            Case "VTVR"
                If LinkObj.LinkVisibility = False Then status = 0
                If LinkObj.LinkVisibility = True And LinkObj.LinkTransmission = False Then status = 1
                If LinkObj.LinkVisibility = True And LinkObj.LinkTransmission = True Then status = 2
                If InterferenceFlag = True Then status = 3
                If ExcessFlag = True Then status = 4

            ' Both flag arguments are ignored for ITIR, so only 0, 1 or 2 can arise.
            Case "ITIR"
                If LinkObj.LinkVisibility = False Then status = 0
                If LinkObj.LinkVisibility = True And LinkObj.LinkTransmission = False Then status = 1
                If LinkObj.LinkVisibility = True And LinkObj.LinkTransmission = True Then status = 2

            ' ITVR tests the link's own interference event flag instead of transmission, giving 0,
            ' 1 or 3 and never 2.
            Case "ITVR"
                If LinkObj.LinkVisibility = False Then status = 0
                If LinkObj.LinkVisibility = True And LinkObj.InterferenceEventFlag = False Then status = 1
                If LinkObj.LinkVisibility = True And LinkObj.InterferenceEventFlag = True Then status = 3

        End Select

        ' status starts at 0, so an unrecognised link type still appends 0.
        LinkStatus.Add(status)

    End Sub


    ''' <summary>
    ''' Appends one sample for each enabled group according to the link type. Then, regardless of
    ''' isToBeStored, it appends the full-position arrays.
    ''' </summary>
    Sub StoreInfo(ByVal time As Double, ByVal VTVRVisibility As Boolean, ByVal VTVRTransmission As Boolean)

        'store elexvation for both bands - type A link - for interference is just one band

        If isToBeStored Then
            Select Case LinkObj.LinkType

                Case "VTVR" 'victim link

                    ' Elevation comes from whichever end is an earth station ("ES"): TXElevationRX
                    ' when the receiver is, RXElevationTX when the transmitter is. If both ends
                    ' are, one call appends two values. Visible but non-transmitting steps go to
                    ' ElevationDiscarded instead.
                    If LinkObj.LinkVisibility = True Then 'geometric visibility

                        If LinkObj.Receiver.PlayerType = "ES" And StoreElevation = True And LinkObj.isOneWay = False Then
                            If LinkObj.LinkTransmission = True Then
                                Elevation.Add(LinkObj.TXElevationRX)
                            End If
                            If LinkObj.LinkTransmission = False Then
                                ElevationDiscarded.Add(LinkObj.TXElevationRX)
                            End If
                        End If
                        If LinkObj.Transmitter.PlayerType = "ES" And StoreElevation = True And LinkObj.isOneWay = False Then
                            If LinkObj.LinkTransmission = True Then
                                Elevation.Add(LinkObj.RXElevationTX)
                            End If
                            If LinkObj.LinkTransmission = False Then
                                ElevationDiscarded.Add(LinkObj.RXElevationTX)
                            End If
                        End If

                        ' Here, range, Doppler and positions need both visibility and
                        ' transmission.
                        If LinkObj.LinkTransmission = True Then

                            If StoreRangeDoppler = True Then Range.Add(LinkObj.RangeTXRX)
                            If StoreRangeDoppler = True Then Doppler.Add(LinkObj.Doppler)

                            If StorePositionRX = True Then
                                PositionRX_X.Add(LinkObj.Receiver.Position(0))
                                PositionRX_Y.Add(LinkObj.Receiver.Position(1))
                                PositionRX_Z.Add(LinkObj.Receiver.Position(2))
                            End If
                            If StorePositionTX = True Then
                                PositionTX_X.Add(LinkObj.Transmitter.Position(0))
                                PositionTX_Y.Add(LinkObj.Transmitter.Position(1))
                                PositionTX_Z.Add(LinkObj.Transmitter.Position(2))
                            End If

                        End If

                    End If

                    ' This test sits outside the visibility test, so gains, angles and budget are
                    ' appended on transmission alone.
                    If LinkObj.LinkTransmission = True Then 'transmission

                        If StoreAngleAndGain = True Then
                            RXGain.Add(LinkObj.RXGain)
                            TXGain.Add(LinkObj.TXGain)
                            ' 57.29577951308232 is 180/π, which converts the cross angles from
                            ' radians to degrees; for example, 0.1 rad becomes about 5.73.
                            RXCrossAngle.Add(LinkObj.RXCrossAngle * 57.29577951308232)
                            TXCrossAngle.Add(LinkObj.TXCrossAngle * 57.29577951308232)
                        End If

                        If StoreLinkBudget = True Then
                            SpaceLoss.Add(LinkObj.SpaceLoss)
                            ReceivedPower.Add(LinkObj.ReceivedPower)
                            ReceivedCarrierPower.Add(LinkObj.ReceivedCarrierPower)
                            ReceivedDataPower.Add(LinkObj.ReceivedDataPower)

                            ' PFD and its excess are sampled only for a non-IFIC earth-station
                            ' receiver, so these two lists can be shorter than SpaceLoss.
                            If LinkObj.Receiver.PlayerType = "ES" And LinkObj.Receiver.IFICflag = False Then
                                PFD.Add(LinkObj.TXRXPFD)
                            End If

                            If LinkObj.Receiver.PlayerType = "ES" And LinkObj.Receiver.IFICflag = False Then
                                PFDexcess.Add(LinkObj.PFDExcess)
                            End If
                        End If

                    End If

                Case "ITIR" 'geometric visibility only ?

                    ' ITIR stores only elevation and positions.
                    If LinkObj.LinkVisibility = True Then 'geometric visibility

                        If LinkObj.Receiver.PlayerType = "ES" And StoreElevation = True And LinkObj.isOneWay = False Then
                            If LinkObj.LinkTransmission = True Then
                                Elevation.Add(LinkObj.TXElevationRX)
                            End If
                            If LinkObj.LinkTransmission = False Then
                                ElevationDiscarded.Add(LinkObj.TXElevationRX)
                            End If
                        End If
                        If LinkObj.Transmitter.PlayerType = "ES" And StoreElevation = True And LinkObj.isOneWay = False Then
                            If LinkObj.LinkTransmission = True Then
                                Elevation.Add(LinkObj.RXElevationTX)
                            End If
                            If LinkObj.LinkTransmission = False Then
                                ElevationDiscarded.Add(LinkObj.RXElevationTX)
                            End If
                        End If

                    End If

                    ' For ITIR, positions depend on transmission alone, not on visibility.
                    If LinkObj.LinkTransmission = True Then 'transmission

                        If StorePositionRX = True Then
                            PositionRX_X.Add(LinkObj.Receiver.Position(0))
                            PositionRX_Y.Add(LinkObj.Receiver.Position(1))
                            PositionRX_Z.Add(LinkObj.Receiver.Position(2))
                        End If
                        If StorePositionTX = True Then
                            PositionTX_X.Add(LinkObj.Transmitter.Position(0))
                            PositionTX_Y.Add(LinkObj.Transmitter.Position(1))
                            PositionTX_Z.Add(LinkObj.Transmitter.Position(2))
                        End If

                    End If

                Case "ITVR" 'interference link

                    ' ITVR ignores visibility and transmission, and everything depends on the
                    ' interference event flag. Its elevation storage is not gated by isOneWay.
                    If LinkObj.InterferenceEventFlag = True Then 'interference event

                        If StoreRangeDoppler = True Then Range.Add(LinkObj.RangeTXRX)
                        If StoreRangeDoppler = True Then Doppler.Add(LinkObj.Doppler)

                        If StorePositionRX = True Then
                            PositionRX_X.Add(LinkObj.Receiver.Position(0))
                            PositionRX_Y.Add(LinkObj.Receiver.Position(1))
                            PositionRX_Z.Add(LinkObj.Receiver.Position(2))
                        End If
                        If StorePositionTX = True Then
                            PositionTX_X.Add(LinkObj.Transmitter.Position(0))
                            PositionTX_Y.Add(LinkObj.Transmitter.Position(1))
                            PositionTX_Z.Add(LinkObj.Transmitter.Position(2))
                        End If

                        If StoreElevation = True Then
                            If LinkObj.Receiver.PlayerType = "ES" Then Elevation.Add(LinkObj.TXElevationRX)
                            If LinkObj.Transmitter.PlayerType = "ES" Then Elevation.Add(LinkObj.RXElevationTX)
                        End If

                        If StoreAngleAndGain = True Then
                            RXGain.Add(LinkObj.RXGain)
                            TXGain.Add(LinkObj.TXGain)
                            RXCrossAngle.Add(LinkObj.RXCrossAngle * 57.29577951308232)
                            TXCrossAngle.Add(LinkObj.TXCrossAngle * 57.29577951308232)
                        End If

                        If StoreLinkBudget = True Then
                            SpaceLoss.Add(LinkObj.SpaceLoss)
                            ReceivedPower.Add(LinkObj.ReceivedPower)
                            ' The loop fractions are stored in dB, so 0.01 becomes -20. A fraction
                            ' of 0 gives negative infinity and a negative one gives NaN, since
                            ' Math.Log10 does not throw.
                            CarrierLoopFraction.Add(10 * Math.Log10(LinkObj.CarrierLoopIntFraction))
                            DataLoopFraction.Add(10 * Math.Log10(LinkObj.DataLoopIntFraction))
                            If LinkObj.Receiver.PlayerType = "ES" Then PFD.Add(LinkObj.TXRXPFD)
                            If LinkObj.Receiver.PlayerType = "ES" Then PFDexcess.Add(LinkObj.PFDExcess)
                        End If

                    End If

            End Select
        End If

        ''store post-processing data
        Dim Position(2) As Single
        ' Each call declares a fresh Position array, so entries from earlier calls are not
        ' overwritten.
        If StoreAllPositionRX Then
            Position(0) = LinkObj.Receiver.Position(0)
            Position(1) = LinkObj.Receiver.Position(1)
            Position(2) = LinkObj.Receiver.Position(2)
            PositionAllRX.Add(Position)
        End If
        If StoreAllPositionTX Then
            ' A new array is needed because the RX entry already holds a reference to the first
            ' one; refilling that array would change the stored RX position to the TX coordinates.
            Position = New Single(2) {}
            Position(0) = LinkObj.Transmitter.Position(0)
            Position(1) = LinkObj.Transmitter.Position(1)
            Position(2) = LinkObj.Transmitter.Position(2)
            PositionAllTX.Add(Position)
        End If

    End Sub

    ''' <summary>
    ''' Sets the per-value lists to Nothing, so a later StoreInfo call that reaches an Add on one of
    ''' them throws NullReferenceException. LinkStatus and the PositionAll lists are left as they
    ''' are.
    ''' </summary>
    Sub Dispose()

        Me.Elevation = Nothing
        Me.ElevationDiscarded = Nothing
        Me.RXGain = Nothing
        Me.TXGain = Nothing
        Me.RXCrossAngle = Nothing
        Me.TXCrossAngle = Nothing
        Me.Range = Nothing
        Me.Doppler = Nothing
        Me.PositionTX_X = Nothing
        Me.PositionTX_Y = Nothing
        Me.PositionTX_Z = Nothing

        Me.PositionRX_X = Nothing
        Me.PositionRX_Y = Nothing
        Me.PositionRX_Z = Nothing

        Me.SpaceLoss = Nothing
        Me.ReceivedPower = Nothing
        Me.ReceivedCarrierPower = Nothing
        Me.ReceivedDataPower = Nothing
        Me.CarrierLoopFraction = Nothing
        Me.DataLoopFraction = Nothing
        Me.PFD = Nothing
        Me.PFDexcess = Nothing

        Me.Finalize()

    End Sub


End Class
