' Holds orbit, external-file and flight-path settings for one simulation player, and moves that
' player's transmitter or receiver to its position at each simulation time. Setup runs first
' through one of the Init methods, and setSSO comes before InitSCDynamics for sun-synchronous
' orbits; these derive the orbital period, the oblateness factor, time offsets or a tilt angle.
' After that, TransmitterUpdatePosition or ReceiverUpdatePosition is called once per step and
' branches on PlayerType. Orbiting types call PropagateSatellite with this object's elements, EXT
' types read vectors through the shared ExtRead reader, and airborne types move linearly from
' their start values.
Imports System.IO

Public Class DynamicsCls

    Public SemiMajorAxis As Double
    Public Apogee As Double
    Public Eccentricity As Double
    Public Perigee As Double
    Public Inclination As Double
    Public EpochDate As Date
    Public EpochTime As Date
    Public RightAscension As Double
    Public PerigeeArgument As Double
    Public RevolutionTimeSeconds As Double
    Public TrueAnomaly As Double
    Public MeanAnomaly As Double
    'SSO
    Public MLTAN As Date
    Public isSSO As Boolean = False
    Public InitialSimulationJ2000 As Double
    ''' <summary>
    ''' Whole seconds from ReferenceEpoch to the simulation start, because DateDiff with "s" drops
    ''' fractions.
    ''' </summary>
    Public OrbitTimeOffset As Double
    Public ReferenceEpoch As Date
    Public OblatenessFactor As Double
    Public PlayerType As String
    Public ExternalFileName As String
    Public isOEM As Boolean = False
    Public isToInterpolate As Boolean = False
    'External file
    Public ExtTimeStep As Double
    Public PreVector(2) As Double
    Public preTimeTag As Date
    Public preTimeTagD As Double
    Public PostVector(2) As Double
    Public postTimeTag As Date
    Public postTimeTagD As Double
    'PSTX
    Public AlphaTilt As Double
    Public MeanAnomalyPSTX As Double

    Public LongitudeStart As Double
    Public LongitudeEnd As Double
    Public LatitudeStart As Double
    Public LatitudeEnd As Double
    Public AltitudeStart As Double
    Public AltitudeEnd As Double
    Public PlaneLongitudeStep As Double
    Public PlaneLatitudeStep As Double
    Public PlaneAltitudeStep As Double

    ''' <summary>
    ''' Opened only by InitExternalSpacecraftFromFile and kept open across steps so each EXT update
    ''' continues from where the last read stopped. It stays Nothing for other players, which is why
    ''' Dispose checks it.
    ''' </summary>
    Private ExtRead As StreamReader
    Public ExternalReadingError As Boolean = False

    Public Sub New(_playerType As String)
        PlayerType = _playerType
    End Sub

    ''' <summary>
    ''' Sets both the epoch date and the epoch time to the simulation start, so the epoch that
    ''' InitSCDynamics combines starts from that instant.
    ''' </summary>
    Public Sub setSSO(InitialSimulationTime As Date)
        EpochDate = InitialSimulationTime
        EpochTime = InitialSimulationTime
        isSSO = True
        RightAscension = GetSSORAAN(InitialSimulationTime, MLTAN)
    End Sub

    Public Sub InitSCDynamics(timeStep As Double, InitialSimulationTime As Date, ByRef PlayerObj As PlayerCls)
        InitialSimulationJ2000 = getJ2000Offset(InitialSimulationTime)
        ReferenceEpoch = getDateTime(EpochDate, EpochTime)
        ' Kepler period T = 2π·sqrt(a³/μ) with Earth's μ = 398600.4418 km³/s². For a = 7000 km,
        ' a³/μ ≈ 860511, its root is ≈ 927.6, and T ≈ 5828 s, about 97 minutes.
        RevolutionTimeSeconds = Math.Sqrt(SemiMajorAxis ^ 3 / 398600.4418) * 2 * Math.PI
        ' Scales as 1/((1−e²)²·a²·T), so it grows for lower and more eccentric orbits.
        ' RevolutionTimeSeconds must already be computed on the line above.
        OblatenessFactor = 415088.96125127794 / ((1 - Eccentricity * Eccentricity) ^ 2 * SemiMajorAxis ^ 2 * RevolutionTimeSeconds)
        OrbitTimeOffset = DateDiff("s", ReferenceEpoch, InitialSimulationTime)
        ' Propagates to time −timeStep, so the first update copies a real earlier position into
        ' PositionPrev.
        PropagateSatellite(-timeStep, Me, PlayerObj.Position)
    End Sub

    Public Sub InitPassiveSensor(timeStep As Double, ByRef receiverObj As ReceiverCls)
        If receiverObj.TiltAngle > 0 Then
            ' Scans candidate angles from 0 to TiltAngle in 10000 equal steps and stops at the
            ' first one whose GammaAngle exceeds TiltAngle. If no candidate exceeds it, the loop
            ' ends normally and AlphaTilt is left one step past TiltAngle.
            For AlphaTilt = 0 To receiverObj.TiltAngle Step (receiverObj.TiltAngle / 10000)
                Dim DeltaHeight As Double, GammaAngle As Double
                ' Law of cosines for the side opposite AlphaTilt, with sides SemiMajorAxis and
                ' 6378.1366 km; dividing by 57.2957… converts degrees to radians.
                DeltaHeight = Math.Sqrt(SemiMajorAxis ^ 2 + 40680626.48825956 - 2 * SemiMajorAxis * (6378.1366) * Math.Cos(AlphaTilt / 57.29577951308232))
                ' Inverse law of cosines gives the angle at the satellite in that triangle,
                ' converted back to degrees for comparison with TiltAngle.
                GammaAngle = Math.Acos(((DeltaHeight ^ 2 + (SemiMajorAxis ^ 2) - 40680626.48825956) / (2 * DeltaHeight * SemiMajorAxis))) * 57.29577951308232
                If GammaAngle > receiverObj.TiltAngle Then
                    Exit For
                End If
            Next
        Else
            AlphaTilt = 0
        End If
        ' The tilt is converted to radians before it is added, so the offset anomaly is in the
        ' same units as MeanAnomaly.
        MeanAnomalyPSTX = MeanAnomaly + AlphaTilt / 57.29577951308232
        ' A timeStep of 0 yields positive infinity in Double rather than an exception.
        receiverObj.ScaleFactor = 1 / timeStep
    End Sub

    Public Sub InitEESS(timeStep As Double, ByRef TransmitterObj As TransmitterCls)
        If TransmitterObj.TiltAngle > 0 Then
            ' Same search as InitPassiveSensor, but here the result is only left in AlphaTilt, and
            ' no shifted mean anomaly is derived.
            For AlphaTilt = 0 To TransmitterObj.TiltAngle Step (TransmitterObj.TiltAngle / 10000)
                Dim DeltaHeight As Double, GammaAngle As Double
                DeltaHeight = Math.Sqrt(SemiMajorAxis ^ 2 + 40680626.48825956 - 2 * SemiMajorAxis * (6378.1366) * Math.Cos(AlphaTilt / 57.29577951308232))
                GammaAngle = Math.Acos(((DeltaHeight ^ 2 + (SemiMajorAxis ^ 2) - 40680626.48825956) / (2 * DeltaHeight * SemiMajorAxis))) * 57.29577951308232
                If GammaAngle > TransmitterObj.TiltAngle Then
                    Exit For
                End If
            Next
        Else
            AlphaTilt = 0
        End If
        TransmitterObj.ScaleFactor = 1 / timeStep
    End Sub

    Public Sub InitExternalSpacecraftFromFile(timeStep As Double)
        ReferenceEpoch = getDateTime(EpochDate, EpochTime)
        InitialSimulationJ2000 = getJ2000Offset(ReferenceEpoch)
        ' The file format chooses which parser measures the file's time step.
        isOEM = isOEMfile(ExternalFileName)
        If isOEM Then
            ExtTimeStep = getOEMTimeStep(ExternalFileName)
        Else
            ExtTimeStep = getOLDTimeStep(ExternalFileName)
        End If
        ' Interpolation is turned on only when the file is coarser than the simulation. For
        ' example, 60 s file rows with a 10 s step set it; an equal or finer file leaves it False.
        If ExtTimeStep > timeStep Then
            isToInterpolate = True
        End If
        ' Opened after the step parsers, so the reader starts at the beginning of the file.
        ExtRead = New StreamReader(ExternalFileName)
    End Sub

    Public Sub TransmitterUpdatePosition(iStep As Integer, time As Double, ByRef Transmitter As TransmitterCls)
        Dim Lon0 As Double
        ' The previous position is saved before any branch runs, so for types that do nothing
        ' PositionPrev ends up equal to Position.
        Transmitter.PositionPrev(0) = Transmitter.Position(0)
        Transmitter.PositionPrev(1) = Transmitter.Position(1)
        Transmitter.PositionPrev(2) = Transmitter.Position(2)
        Select Case PlayerType
            Case "SAT"
                PropagateSatellite(time, Me, Transmitter.Position)
                ConvertXYZLonLat(Transmitter.Position, Lon0, Transmitter.Longitude, Transmitter.Latitude)
                CalculateRealSatelliteAltitude(Transmitter.Position, Transmitter.Longitude, Transmitter.Latitude, Transmitter.Altitude)
            Case "EESS"
                PropagateSatellite(time, Me, Transmitter.Position)
                ConvertXYZLonLat(Transmitter.Position, Lon0, Transmitter.Longitude, Transmitter.Latitude)
                CalculateRealSatelliteAltitude(Transmitter.Position, Transmitter.Longitude, Transmitter.Latitude, Transmitter.Altitude)
                SetEESSRX(time, Transmitter)
            Case "EXT"
                Dim VectEXT(2) As Double
                ' On success, the vector read for this time goes through ECItoECEF using the
                ' reference epoch's J2000 offset and the step time, and the longitude, latitude
                ' and altitude are then derived from the result.
                If GetExtFilePosition(Me, ReferenceEpoch, time, ExtRead, VectEXT(0), VectEXT(1), VectEXT(2)) Then
                    Transmitter.Position = ECItoECEF(InitialSimulationJ2000, time, VectEXT)
                    ConvertXYZLonLat(Transmitter.Position, Lon0, Transmitter.Longitude, Transmitter.Latitude)
                    CalculateRealSatelliteAltitude(Transmitter.Position, Transmitter.Longitude, Transmitter.Latitude, Transmitter.Altitude)
                Else
                    ' Nothing in this class resets the flag, so one failed read keeps it True for
                    ' the rest of the run.
                    ExternalReadingError = True
                    ' Uses the fixed vector {999999, 999999, 0}, so longitude, latitude and
                    ' altitude are still computed and the run continues.
                    Transmitter.Position = {999999, 999999, 0}
                    ConvertXYZLonLat(Transmitter.Position, Lon0, Transmitter.Longitude, Transmitter.Latitude)
                    CalculateRealSatelliteAltitude(Transmitter.Position, Transmitter.Longitude, Transmitter.Latitude, Transmitter.Altitude)
                End If
            ' The listed ground and fixed types behave exactly like Case Else: their position is
            ' left unchanged.
            Case "ES"
                'nothing
            Case "FSS"
                'nothing
            Case "MOBILE"
                'nothing
            Case "GSO"
                'nothing
            Case "NONE (Airborne)"
                'nothing
            Case "NONE (Radar)"
                'nothing
            Case "NONE (PS)"
                'nothing
            Case Else
                'nothing
        End Select
    End Sub

    Public Sub ReceiverUpdatePosition(iStep As Integer, time As Double, ByRef Receiver As ReceiverCls)
        Dim Lon0 As Double
        Receiver.PositionPrev(0) = Receiver.Position(0)
        Receiver.PositionPrev(1) = Receiver.Position(1)
        Receiver.PositionPrev(2) = Receiver.Position(2)
        Select Case PlayerType
            Case "SAT"
                PropagateSatellite(time, Me, Receiver.Position)
                ConvertXYZLonLat(Receiver.Position, Lon0, Receiver.Longitude, Receiver.Latitude)
                CalculateRealSatelliteAltitude(Receiver.Position, Receiver.Longitude, Receiver.Latitude, Receiver.Altitude)
            Case "ES"
                'nothing
            Case "NONE (FS)"
                'nothing
            Case "NONE (EESS)"
                'nothing
            Case "GSO"
                'nothing
            Case "EXT"
                Dim VectEXT(2) As Double
                If GetExtFilePosition(Me, ReferenceEpoch, time, ExtRead, VectEXT(0), VectEXT(1), VectEXT(2)) Then
                    Receiver.Position = ECItoECEF(InitialSimulationJ2000, time, VectEXT)
                    ConvertXYZLonLat(Receiver.Position, Lon0, Receiver.Longitude, Receiver.Latitude)
                    CalculateRealSatelliteAltitude(Receiver.Position, Receiver.Longitude, Receiver.Latitude, Receiver.Altitude)
                Else
                    ExternalReadingError = True
                    Receiver.Position = {999999, 999999, 0}
                    ConvertXYZLonLat(Receiver.Position, Lon0, Receiver.Longitude, Receiver.Latitude)
                    CalculateRealSatelliteAltitude(Receiver.Position, Receiver.Longitude, Receiver.Latitude, Receiver.Altitude)
                End If
            ' Propagated like SAT, then SetPSTX runs with the updated receiver.
            Case "PS"
                PropagateSatellite(time, Me, Receiver.Position)
                ConvertXYZLonLat(Receiver.Position, Lon0, Receiver.Longitude, Receiver.Latitude)
                CalculateRealSatelliteAltitude(Receiver.Position, Receiver.Longitude, Receiver.Latitude, Receiver.Altitude)
                SetPSTX(time, Receiver)
            Case "AIRPLANE"
                ' Linear path where step 1 gives the start values. For example, LongitudeStart 10
                ' with a step of 0.5 gives 11 at iStep 3; the End fields are not read here.
                Receiver.Longitude = LongitudeStart + PlaneLongitudeStep * (iStep - 1)
                Receiver.Latitude = LatitudeStart + PlaneLatitudeStep * (iStep - 1)
                Receiver.Altitude = AltitudeStart + PlaneAltitudeStep * (iStep - 1)
                ' The radius passed in is altitude plus 6378.1366 km.
                ConvertLonLatXYZ(Receiver.Altitude + 6378.1366, Receiver.Longitude, Receiver.Latitude, Receiver.Position)
            Case "AIRBORNE"
                Receiver.Longitude = LongitudeStart + PlaneLongitudeStep * (iStep - 1)
                Receiver.Latitude = LatitudeStart + PlaneLatitudeStep * (iStep - 1)
                Receiver.Altitude = AltitudeStart + PlaneAltitudeStep * (iStep - 1)
                ConvertLonLatXYZ(Receiver.Altitude + 6378.1366, Receiver.Longitude, Receiver.Latitude, Receiver.Position)
            Case Else
                'nothing
        End Select
    End Sub

    ''' <summary>
    ''' Closes the external file reader only if it was opened.
    ''' </summary>
    Public Sub Dispose()
        If ExtRead IsNot Nothing Then
            ExtRead.Close()
        End If
        Me.Finalize()
    End Sub

End Class
