''' <summary>
''' Sets antenna pointing vectors for players, receivers and transmitters, mostly by building an
''' auxiliary point in Cartesian space and aiming the antenna's unit Pointing vector from the
''' object's Position toward it. For scanning sensors, SetPSTX and SetEESSRX derive that point
''' (FakeTXPosition or FakeRXPosition) from three inputs: the movement between PositionPrev and
''' Position, a tilt fitted iteratively through a ScaleFactor kept on the object between calls, and
''' a scan phase that grows with time. SetPointingPS and SetPointingEESS only read that point, so
''' each must follow its builder within the same step. The FSS and radar routines instead place the
''' point at a small longitude/latitude offset along an azimuth, raised or lowered by the elevation
''' or tilt.
''' </summary>
Module AntennaPointingModule
    Sub SetPointing(ByVal FromPlayer As PlayerCls, ByVal ToPlayer As PlayerCls)
        ' When PointingToEC is set, ToPlayer is ignored and the direction comes from FromPlayer's
        ' Position alone; otherwise the antenna aims at ToPlayer.
        If FromPlayer.AntennaObj.PointingToEC Then
            ' Types SAT, EXT, AIRPLANE and GSO get the reversed unit position vector, pointing
            ' back through the coordinate origin; every other type gets the unit position vector
            ' itself, pointing away from the origin.
            If FromPlayer.PlayerType = "SAT" Or FromPlayer.PlayerType = "EXT" Or FromPlayer.PlayerType = "AIRPLANE" Or FromPlayer.PlayerType = "GSO" Then
                FromPlayer.AntennaObj.Pointing = VecReverse(Normalize(FromPlayer.Position))
            Else
                FromPlayer.AntennaObj.Pointing = Normalize(FromPlayer.Position)
            End If
        Else

            ' Unit vector from FromPlayer to ToPlayer; only FromPlayer's antenna is changed.
            FromPlayer.AntennaObj.Pointing = Normalize(VecDiff(ToPlayer.Position, FromPlayer.Position))
        End If
    End Sub
    ''' <summary>
    ''' Reads FakeTXPosition as left by SetPSTX, so SetPSTX must run first in the same step or the
    ''' antenna aims at the previous step's point; time is not used here.
    ''' </summary>
    Sub SetPointingPS(ByVal time As Double, ByRef ReceiverObj As ReceiverCls)
        ReceiverObj.AntennaObj.Pointing = Normalize(VecDiff(ReceiverObj.FakeTXPosition, ReceiverObj.Position))
    End Sub
    ''' <summary>
    ''' Builds FakeTXPosition in three stages: the beam axis temp1 from position and tilt, vectors
    ''' perpendicular to it from cross products with the movement vector, and a mix of these set by
    ''' SensorMode and scan phase. Any SensorMode other than CIRCULAR, PUSH BROOM or LINEAR leaves
    ''' FakeTXPosition as it was before the beam centre is recomputed.
    ''' </summary>
    Sub SetPSTX(ByVal time As Double, ByRef ReceiverObj As ReceiverCls)
        Dim col As Integer

        'Compute from playe 1 beam axis
        Dim temp0(3) As Double
        Dim temp1(3) As Double
        Dim temp2(3) As Double
        Dim temp3(3) As Double
        Dim tel4 As Double
        Dim tel2 As Double
        ' Movement since the previous step; it drives both the tilt fit and the cross products
        ' below, so a sensor that has not moved yields zero cross products.
        temp0 = VecDiff(ReceiverObj.Position, ReceiverObj.PositionPrev)
        'only equal tilt angles situations
        'find scale fitting angle
        Dim Angle As Double
        Dim scalefactorOLD As Double
        Dim scalefactorNEW As Double


        'linear scanner
        If Math.Abs(ReceiverObj.TiltAngle) < 0.1 Then
            temp1 = VecReverse(ReceiverObj.Position)
        Else

            Angle = 0.0
            col = 0
            ' Moves the aim point along the track: temp1 is the reversed position plus ScaleFactor
            ' times the movement, and ScaleFactor is rescaled until the angle between temp1 and
            ' the reversed position is within 0.01 degrees of TiltAngle. ScaleFactor is stored on
            ' the receiver, so each later call starts from the last fitted value.
            Do Until Math.Abs(Angle - ReceiverObj.TiltAngle) < 0.01
                temp1(0) = ReceiverObj.ScaleFactor * temp0(0) - ReceiverObj.Position(0)
                temp1(1) = ReceiverObj.ScaleFactor * temp0(1) - ReceiverObj.Position(1)
                temp1(2) = ReceiverObj.ScaleFactor * temp0(2) - ReceiverObj.Position(2)

                ' Angle in degrees between the reversed position and temp1; Acos returns values
                ' from 0 to 180.
                Angle = Math.Acos(DotProduct(VecReverse(ReceiverObj.Position), temp1) / GetNorm(temp1) / GetNorm(ReceiverObj.Position)) * (180 / Math.PI)
                ' The floor keeps the rescale finite. If the sensor has not moved since the
                ' previous step, temp0 is zero and the measured angle never approaches TiltAngle,
                ' so the loop exits before rescaling and the factor is kept.
                If Angle < 0.000001 Then
                    Angle = 0.000001
                End If
                col = col + 1
                ' At most 1000 passes. On this exit the rescale below is skipped, so ScaleFactor
                ' keeps the value that produced the last temp1.
                If col > 1000 Or GetNorm(temp0) = 0 Then
                    Exit Do
                End If
                ' Proportional update: with TiltAngle 30 and a measured angle of 15, ScaleFactor
                ' doubles; with a measured 40 it is multiplied by 0.75.
                ReceiverObj.ScaleFactor = ReceiverObj.ScaleFactor * ReceiverObj.TiltAngle / Angle
            Loop
            ' Movement vector stretched by the fitted factor; CIRCULAR uses it as the base of its
            ' target point.
            temp0(0) = ReceiverObj.ScaleFactor * temp0(0)
            temp0(1) = ReceiverObj.ScaleFactor * temp0(1)
            temp0(2) = ReceiverObj.ScaleFactor * temp0(2)
        End If

        'calculate normal orthogonal to beam axis
        If ReceiverObj.SensorMode = "CIRCULAR" Then

            ' Opening angles above 0.1 degrees trace a circle around the beam axis; smaller ones
            ' take the scaled movement vector alone as the target point.
            If ReceiverObj.OpeningAngle > 0.1 Then
                'beam axis temp1
                'movement vector temp0
                'beam ellipse
                temp2(0) = temp1(1) * temp0(2) - temp0(1) * temp1(2)
                temp2(1) = temp1(2) * temp0(0) - temp0(2) * temp1(0)
                temp2(2) = temp1(0) * temp0(1) - temp0(0) * temp1(1)
                tel2 = Math.Tan(ReceiverObj.OpeningAngle / (180 / Math.PI))
                'vector 2 fit with opening half angle
                Dim NormTemp2 As Double = GetNorm(temp2)
                If NormTemp2 = 0 Then
                    NormTemp2 = 0.000001
                End If
                ' Scales temp2 to length |temp1|·tan(OpeningAngle); for example, an axis of length
                ' 800 with a 45 degree opening gives 800. A zero cross product (no movement, or
                ' movement along the axis) has its norm floored at 0.000001, but the scaled vector
                ' stays zero.
                scalefactorOLD = GetNorm(temp1) / NormTemp2 * tel2

                temp2(0) = scalefactorOLD * temp2(0)
                temp2(1) = scalefactorOLD * temp2(1)
                temp2(2) = scalefactorOLD * temp2(2)

                'non moving next point
                temp3(0) = temp1(1) * temp2(2) - temp2(1) * temp1(2)
                temp3(1) = temp1(2) * temp2(0) - temp2(2) * temp1(0)
                temp3(2) = temp1(0) * temp2(1) - temp2(0) * temp1(1)

                Dim NormTemp3 As Double = GetNorm(temp3)
                If NormTemp3 = 0 Then
                    NormTemp3 = 0.000001
                End If
                scalefactorNEW = GetNorm(temp1) / NormTemp3 * tel2

                temp3(0) = scalefactorNEW * temp3(0)
                temp3(1) = scalefactorNEW * temp3(1)
                temp3(2) = scalefactorNEW * temp3(2)
                ' Scan phase: the angle swept at RotationSpeed wraps every ScanAngle, then
                ' ScanStartAngle is added and the sum is converted to radians. With RotationSpeed
                ' 10, time 7, ScanAngle 60 and ScanStartAngle 20: 70 Mod 60 = 10, plus 20 gives 30
                ' degrees, about 0.5236 rad. A ScanAngle of zero makes the Double Mod return NaN.
                tel4 = ReceiverObj.RotationSpeed * time Mod ReceiverObj.ScanAngle
                tel4 = (tel4 + ReceiverObj.ScanStartAngle) / (180 / Math.PI)

                ' Scaled movement vector plus the circle offset at phase tel4: phase 0 gives temp0
                ' − temp3, and 90 degrees gives temp0 + temp2.
                ReceiverObj.FakeTXPosition(0) = temp0(0) + temp2(0) * Math.Sin(tel4) - temp3(0) * Math.Cos(tel4)
                ReceiverObj.FakeTXPosition(1) = temp0(1) + temp2(1) * Math.Sin(tel4) - temp3(1) * Math.Cos(tel4)
                ReceiverObj.FakeTXPosition(2) = temp0(2) + temp2(2) * Math.Sin(tel4) - temp3(2) * Math.Cos(tel4)

                ' omega keeps the phase in radians, ScanStartAngle included.
                ReceiverObj.omega = tel4
            Else
                ' Assigns the array reference, so FakeTXPosition becomes the local temp0 array
                ' built in this call.
                ReceiverObj.FakeTXPosition = temp0
            End If

        ElseIf ReceiverObj.SensorMode = "PUSH BROOM" Then
            ' sensor opening angle ReceiverObj.OpeningAngle used as push broom angle along track
            'beam axis temp1
            'movement vector temp0
            'non-moving next point
            temp3(0) = temp1(1) * temp0(2) - temp0(1) * temp1(2)
            temp3(1) = temp1(2) * temp0(0) - temp0(2) * temp1(0)
            temp3(2) = temp1(0) * temp0(1) - temp0(0) * temp1(1)

            Dim NormTemp3 As Double = GetNorm(temp3)
            If NormTemp3 = 0 Then
                NormTemp3 = 0.000001
            End If
            scalefactorNEW = GetNorm(temp1) / NormTemp3


            temp3(0) = scalefactorNEW * temp3(0)
            temp3(1) = scalefactorNEW * temp3(1)
            temp3(2) = scalefactorNEW * temp3(2)
            tel4 = ReceiverObj.OpeningAngle / (180 / Math.PI)


            ' Unlike CIRCULAR, the point is anchored at the sensor position; an OpeningAngle of 0
            ' gives Position + temp1.
            ReceiverObj.FakeTXPosition(0) = ReceiverObj.Position(0) + temp3(0) * Math.Sin(tel4) + temp1(0) * Math.Cos(tel4)
            ReceiverObj.FakeTXPosition(1) = ReceiverObj.Position(1) + temp3(1) * Math.Sin(tel4) + temp1(1) * Math.Cos(tel4)
            ReceiverObj.FakeTXPosition(2) = ReceiverObj.Position(2) + temp3(2) * Math.Sin(tel4) + temp1(2) * Math.Cos(tel4)

        ElseIf ReceiverObj.SensorMode = "LINEAR" Then

            'beam axis temp1
            'movement vector temp0
            'non-moving next point
            temp3(0) = temp1(1) * temp0(2) - temp0(1) * temp1(2)
            temp3(1) = temp1(2) * temp0(0) - temp0(2) * temp1(0)
            temp3(2) = temp1(0) * temp0(1) - temp0(0) * temp1(1)

            Dim NormTemp3 As Double = GetNorm(temp3)
            If NormTemp3 = 0 Then
                NormTemp3 = 0.000001
            End If
            scalefactorNEW = GetNorm(temp1) / NormTemp3


            temp3(0) = scalefactorNEW * temp3(0)
            temp3(1) = scalefactorNEW * temp3(1)
            temp3(2) = scalefactorNEW * temp3(2)
            tel4 = ReceiverObj.RotationSpeed * time Mod ReceiverObj.ScanAngle
            tel4 = (tel4 + ReceiverObj.ScanStartAngle) / (180 / Math.PI)


            ReceiverObj.FakeTXPosition(0) = ReceiverObj.Position(0) + temp3(0) * Math.Sin(tel4) + temp1(0) * Math.Cos(tel4)
            ReceiverObj.FakeTXPosition(1) = ReceiverObj.Position(1) + temp3(1) * Math.Sin(tel4) + temp1(1) * Math.Cos(tel4)
            ReceiverObj.FakeTXPosition(2) = ReceiverObj.Position(2) + temp3(2) * Math.Sin(tel4) + temp1(2) * Math.Cos(tel4)
        End If

        'compute sensor beam centre
        SensorBeamCentre(ReceiverObj.Position, ReceiverObj.FakeTXPosition, ReceiverObj.BeamCentreLon, ReceiverObj.BeamCentreLat)
    End Sub


    ''' <summary>
    ''' Aims at a neighbour point offset by sin(Azimuth)/10 in longitude and cos(Azimuth)/10 in
    ''' latitude, with height Altitude + 11.1317·sin(Elevation). ConvertEarthlonlatXYZ writes that
    ''' point into FakeTXPosition. Azimuth 90 shifts only longitude (by 0.1), azimuth 0 only
    ''' latitude, and Elevation 0 keeps the height at Altitude.
    ''' </summary>
    Sub InitFSSPointing(ByVal ReceiverObj As ReceiverCls)

        Dim NeigborLonLatX As Double
        Dim NeigborLonLatY As Double
        Dim SatElevationLevel As Double
        Dim col As Integer
        Dim temp2(2) As Double
        Dim temp3(2) As Double
        Dim SatElevation As Double


        SatElevation = ReceiverObj.Elevation

        NeigborLonLatX = ReceiverObj.Longitude + Math.Sin(ReceiverObj.Azimuth / (180 / Math.PI)) / 10
        NeigborLonLatY = ReceiverObj.Latitude + Math.Cos(ReceiverObj.Azimuth / (180 / Math.PI)) / 10

        SatElevationLevel = ReceiverObj.Altitude + 11.1317 * Math.Sin(SatElevation / (180 / Math.PI))


        ConvertEarthlonlatXYZ(SatElevationLevel, NeigborLonLatX, NeigborLonLatY, ReceiverObj.FakeTXPosition)

        ReceiverObj.AntennaObj.Pointing = Normalize(VecDiff(ReceiverObj.FakeTXPosition, ReceiverObj.Position))

        'FSS Full deployment pointing in horizon coordinate system
        If ReceiverObj.FSSFDP Then
            ' ReDim discards earlier rows; the loop fills rows 0 to FDPStepNumber − 1, each with a
            ' unit vector in columns 0 to 2.
            ReDim ReceiverObj.AntennaObj.PointingFDP(ReceiverObj.FDPStepNumber, 3)
            For col = 0 To ReceiverObj.FDPStepNumber - 1
                ' Azimuths step from FDPAzimuthStart by FDPStep, so start 0, step 30 and 12 steps
                ' cover 0 to 330. Each uses the same neighbour-point rule as the main pointing.
                Dim FDPAziimuth As Double = ReceiverObj.FDPAzimuthStart + col * ReceiverObj.FDPStep
                Dim FDPNeighborLon As Double = ReceiverObj.Longitude + Math.Sin(FDPAziimuth / (180 / Math.PI)) / 10
                Dim FDPNeighborLat As Double = ReceiverObj.Latitude + Math.Cos(FDPAziimuth / (180 / Math.PI)) / 10
                ConvertEarthlonlatXYZ(ReceiverObj.Altitude + 11.1317 * Math.Sin(ReceiverObj.Elevation / (180 / Math.PI)), FDPNeighborLon, FDPNeighborLat, temp2)
                temp3 = Normalize(VecDiff(temp2, ReceiverObj.Position))
                ReceiverObj.AntennaObj.PointingFDP(col, 0) = temp3(0)
                ReceiverObj.AntennaObj.PointingFDP(col, 1) = temp3(1)
                ReceiverObj.AntennaObj.PointingFDP(col, 2) = temp3(2)
            Next col
        End If


    End Sub
    ''' <summary>
    ''' The azimuth is RotationSpeed·time in degrees. The neighbour point lies 0.01·cos(Elevation)
    ''' away along it and is raised by 1.11317·sin(Elevation), with Altitude plus 6378.1366 passed
    ''' to ConvertLonLatXYZ. With RotationSpeed 6 and time 15 the azimuth is 90, so only longitude
    ''' moves; at Elevation 90 the horizontal offset vanishes and only the height changes.
    ''' </summary>
    Sub SetPointingRADAR(ByVal time As Double, ByRef ReceiverObj As ReceiverCls)
        Dim NeigborLon As Double
        Dim NeigborLat As Double
        NeigborLon = ReceiverObj.Longitude + 0.01 * Math.Sin(ReceiverObj.RotationSpeed * time / (180 / Math.PI)) * Math.Cos(ReceiverObj.Elevation / (180 / Math.PI))
        NeigborLat = ReceiverObj.Latitude + 0.01 * Math.Cos(ReceiverObj.RotationSpeed * time / (180 / Math.PI)) * Math.Cos(ReceiverObj.Elevation / (180 / Math.PI))
        ConvertLonLatXYZ(ReceiverObj.Altitude + 1.11317 * Math.Sin(ReceiverObj.Elevation / (180 / Math.PI)) + 6378.1366, NeigborLon, NeigborLat, ReceiverObj.FakeTXPosition)
        ReceiverObj.AntennaObj.Pointing = Normalize(VecDiff(ReceiverObj.FakeTXPosition, ReceiverObj.Position))
    End Sub

    ''' <summary>
    ''' Same construction with TiltAngle in place of Elevation, but the sine term is subtracted, so
    ''' a positive tilt places the point below the platform's altitude.
    ''' </summary>
    Sub SetPointingAIRBORNERADAR(ByVal time As Double, ByRef ReceiverObj As ReceiverCls)
        Dim NeigborLon As Double
        Dim NeigborLat As Double
        NeigborLon = ReceiverObj.Longitude + 0.01 * Math.Sin(ReceiverObj.RotationSpeed * time / (180 / Math.PI)) * Math.Cos(ReceiverObj.TiltAngle / (180 / Math.PI))
        NeigborLat = ReceiverObj.Latitude + 0.01 * Math.Cos(ReceiverObj.RotationSpeed * time / (180 / Math.PI)) * Math.Cos(ReceiverObj.TiltAngle / (180 / Math.PI))
        ConvertLonLatXYZ(ReceiverObj.Altitude - 1.11317 * Math.Sin(ReceiverObj.TiltAngle / (180 / Math.PI)) + 6378.1366, NeigborLon, NeigborLat, ReceiverObj.FakeTXPosition)
        ReceiverObj.AntennaObj.Pointing = Normalize(VecDiff(ReceiverObj.FakeTXPosition, ReceiverObj.Position))
    End Sub


    ''' <summary>
    ''' Reads FakeRXPosition as set by SetEESSRX, which must run first in the same step; time is not
    ''' used here.
    ''' </summary>
    Sub SetPointingEESS(ByVal time As Double, ByRef TransmitterObj As TransmitterCls)
        TransmitterObj.AntennaObj.Pointing = Normalize(VecDiff(TransmitterObj.FakeRXPosition, TransmitterObj.Position))
    End Sub
    ''' <summary>
    ''' Transmitter counterpart of SetPSTX: it produces FakeRXPosition with the same tilt fit,
    ''' updating the transmitter's own ScaleFactor, and the same geometry. FIXED matches PUSH BROOM,
    ''' CIRCULAR records no omega, and any other SensorMode leaves FakeRXPosition unchanged.
    ''' </summary>
    Sub SetEESSRX(ByVal time As Double, ByRef TransmitterObj As TransmitterCls)
        Dim col As Integer

        'Compute from playe 1 beam axis
        Dim temp0(2) As Double
        Dim temp1(2) As Double
        Dim temp2(2) As Double
        Dim temp3(2) As Double
        Dim tel4 As Double
        Dim tel2 As Double
        temp0 = VecDiff(TransmitterObj.Position, TransmitterObj.PositionPrev)
        'only equal tilt angles situations
        'find scale fitting angle
        Dim Angle As Double
        Dim scalefactorOLD As Double
        Dim scalefactorNEW As Double


        'linear scanner
        If Math.Abs(TransmitterObj.TiltAngle) < 0.1 Then
            temp1 = VecReverse(TransmitterObj.Position)
        Else

            Angle = 0.0
            col = 0
            ' Same fit as SetPSTX: it ends within 0.01 degrees of TiltAngle, after 1000 passes, or
            ' at once when the transmitter has not moved, leaving ScaleFactor unchanged.
            Do Until Math.Abs(Angle - TransmitterObj.TiltAngle) < 0.01
                temp1(0) = TransmitterObj.ScaleFactor * temp0(0) - TransmitterObj.Position(0)
                temp1(1) = TransmitterObj.ScaleFactor * temp0(1) - TransmitterObj.Position(1)
                temp1(2) = TransmitterObj.ScaleFactor * temp0(2) - TransmitterObj.Position(2)

                Angle = Math.Acos(DotProduct(VecReverse(TransmitterObj.Position), temp1) / GetNorm(temp1) / GetNorm(TransmitterObj.Position)) * (180 / Math.PI)
                If Angle < 0.000001 Then
                    Angle = 0.000001
                End If
                col = col + 1
                If col > 1000 Or GetNorm(temp0) = 0 Then
                    Exit Do
                End If
                TransmitterObj.ScaleFactor = TransmitterObj.ScaleFactor * TransmitterObj.TiltAngle / Angle
            Loop
            temp0(0) = TransmitterObj.ScaleFactor * temp0(0)
            temp0(1) = TransmitterObj.ScaleFactor * temp0(1)
            temp0(2) = TransmitterObj.ScaleFactor * temp0(2)
        End If

        'calculate normal orthogonal to beam axis
        If TransmitterObj.SensorMode = "CIRCULAR" Then

            ' Circle of radius |temp1|·tan(OpeningAngle) around the axis, phased by the wrapped
            ' scan angle; opening angles of 0.1 degrees or less use the scaled movement vector
            ' directly.
            If TransmitterObj.OpeningAngle > 0.1 Then
                'beam axis temp1
                'movement vector temp0
                'beam ellipse
                temp2(0) = temp1(1) * temp0(2) - temp0(1) * temp1(2)
                temp2(1) = temp1(2) * temp0(0) - temp0(2) * temp1(0)
                temp2(2) = temp1(0) * temp0(1) - temp0(0) * temp1(1)
                tel2 = Math.Tan(TransmitterObj.OpeningAngle / (180 / Math.PI))
                'vector 2 fit with opening half angle
                Dim NormTemp2 As Double = GetNorm(temp2)
                If NormTemp2 = 0 Then
                    NormTemp2 = 0.000001
                End If
                scalefactorOLD = GetNorm(temp1) / NormTemp2 * tel2

                temp2(0) = scalefactorOLD * temp2(0)
                temp2(1) = scalefactorOLD * temp2(1)
                temp2(2) = scalefactorOLD * temp2(2)

                'non moving next point
                temp3(0) = temp1(1) * temp2(2) - temp2(1) * temp1(2)
                temp3(1) = temp1(2) * temp2(0) - temp2(2) * temp1(0)
                temp3(2) = temp1(0) * temp2(1) - temp2(0) * temp1(1)

                Dim NormTemp3 As Double = GetNorm(temp3)
                If NormTemp3 = 0 Then
                    NormTemp3 = 0.000001
                End If
                scalefactorNEW = GetNorm(temp1) / NormTemp3 * tel2

                temp3(0) = scalefactorNEW * temp3(0)
                temp3(1) = scalefactorNEW * temp3(1)
                temp3(2) = scalefactorNEW * temp3(2)
                ' Same wrapped phase as SetPSTX, but it is not stored on the transmitter.
                tel4 = TransmitterObj.RotationSpeed * time Mod TransmitterObj.ScanAngle
                tel4 = (tel4 + TransmitterObj.ScanStartAngle) / (180 / Math.PI)

                TransmitterObj.FakeRXPosition(0) = temp0(0) + temp2(0) * Math.Sin(tel4) - temp3(0) * Math.Cos(tel4)
                TransmitterObj.FakeRXPosition(1) = temp0(1) + temp2(1) * Math.Sin(tel4) - temp3(1) * Math.Cos(tel4)
                TransmitterObj.FakeRXPosition(2) = temp0(2) + temp2(2) * Math.Sin(tel4) - temp3(2) * Math.Cos(tel4)

            Else
                ' FakeRXPosition takes the reference to the local temp0 array.
                TransmitterObj.FakeRXPosition = temp0
            End If

        ElseIf TransmitterObj.SensorMode = "FIXED" Then
            'beam axis temp1
            'movement vector temp0
            'non-moving next point
            temp3(0) = temp1(1) * temp0(2) - temp0(1) * temp1(2)
            temp3(1) = temp1(2) * temp0(0) - temp0(2) * temp1(0)
            temp3(2) = temp1(0) * temp0(1) - temp0(0) * temp1(1)

            Dim NormTemp3 As Double = GetNorm(temp3)
            If NormTemp3 = 0 Then
                NormTemp3 = 0.000001
            End If
            scalefactorNEW = GetNorm(temp1) / NormTemp3


            temp3(0) = scalefactorNEW * temp3(0)
            temp3(1) = scalefactorNEW * temp3(1)
            temp3(2) = scalefactorNEW * temp3(2)
            tel4 = TransmitterObj.OpeningAngle / (180 / Math.PI)


            TransmitterObj.FakeRXPosition(0) = TransmitterObj.Position(0) + temp3(0) * Math.Sin(tel4) + temp1(0) * Math.Cos(tel4)
            TransmitterObj.FakeRXPosition(1) = TransmitterObj.Position(1) + temp3(1) * Math.Sin(tel4) + temp1(1) * Math.Cos(tel4)
            TransmitterObj.FakeRXPosition(2) = TransmitterObj.Position(2) + temp3(2) * Math.Sin(tel4) + temp1(2) * Math.Cos(tel4)

        ElseIf TransmitterObj.SensorMode = "LINEAR" Then

            'beam axis temp1
            'movement vector temp0
            'non-moving next point
            temp3(0) = temp1(1) * temp0(2) - temp0(1) * temp1(2)
            temp3(1) = temp1(2) * temp0(0) - temp0(2) * temp1(0)
            temp3(2) = temp1(0) * temp0(1) - temp0(0) * temp1(1)

            Dim NormTemp3 As Double = GetNorm(temp3)
            If NormTemp3 = 0 Then
                NormTemp3 = 0.000001
            End If
            scalefactorNEW = GetNorm(temp1) / NormTemp3


            temp3(0) = scalefactorNEW * temp3(0)
            temp3(1) = scalefactorNEW * temp3(1)
            temp3(2) = scalefactorNEW * temp3(2)
            tel4 = TransmitterObj.RotationSpeed * time Mod TransmitterObj.ScanAngle
            tel4 = (tel4 + TransmitterObj.ScanStartAngle) / (180 / Math.PI)


            TransmitterObj.FakeRXPosition(0) = TransmitterObj.Position(0) + temp3(0) * Math.Sin(tel4) + temp1(0) * Math.Cos(tel4)
            TransmitterObj.FakeRXPosition(1) = TransmitterObj.Position(1) + temp3(1) * Math.Sin(tel4) + temp1(1) * Math.Cos(tel4)
            TransmitterObj.FakeRXPosition(2) = TransmitterObj.Position(2) + temp3(2) * Math.Sin(tel4) + temp1(2) * Math.Cos(tel4)
        End If

        'compute sensor beam centre
        SensorBeamCentre(TransmitterObj.Position, TransmitterObj.FakeRXPosition, TransmitterObj.BeamCentreLon, TransmitterObj.BeamCentreLat)

    End Sub

End Module
