' Builds a receiver player from a DataSet row: the victim comes from the single VTVRLink row, and
' an interferer's receiver comes from an indexed ITIRLink row. Each player type takes its own
' route. Ground and GSO types get fixed coordinates converted to Cartesian form. Orbiting types
' get orbital elements handed to DynamicsCls. Airborne types get a straight path split into
' per-step increments, and EXT reads an external file. Only the victim initializer derives loop
' bandwidths in dB and then noise density and noise levels from the noise temperature. An
' initializer must run before UpdatePosition, which only forwards each step to the dynamics object
' it created.
Option Strict Off
Option Explicit On

''' <summary>
''' Adds receiver noise, loop bandwidth, sensor scan and FSS pointing fields to PlayerCls.
''' </summary>
Public Class ReceiverCls
    Inherits PlayerCls
    Public NoiseTemp As Double = 0.0 'K
    Public FeederLoss As Double = 0.0 'dB
    Public GoverT As Double = 0.0 'dB/K
    ''' <summary>
    ''' The default of 0.000001 MHz is -60 dB in 10·log10 terms, the same value the IFIC branch
    ''' assigns.
    ''' </summary>
    Public BWCarrierLoop As Double = 0.000001 'MHz
    ''' <summary>
    ''' The -999 default survives for victim types whose branch never sets the carrier loop (PS,
    ''' RADAR, FSS, AIRBORNE), which puts CarrierNoiseLevel near -999 dB plus the noise density.
    ''' </summary>
    Public BWCarrierLoopdB As Double = -999.0 'dB
    Public TechDegCarrierLoop As Double = 0.0 'dB
    Public BWDataLoop As Double = 0.000001 'MHz
    Public BWDataLoopdB As Double = -999.0 'dB
    Public TechDegDataLoop As Double = 0.0 'dB
    Public RFIFtotalBWdB As Double 'dB
    Public NoiseDensity As Double = 0.0 'dB(W/Hz)
    Public CarrierNoiseLevel As Double = 0.0 'dBW
    Public DataNoiseLevel As Double = 0.0 'dBW
    Public SensorMode As String = "N/A"
    Public TiltAngle As Double = 0.0 'deg
    Public RotationSpeed As Double = 0.0 'rpm
    Public ScanAngle As Double = 0.0 'deg
    Public ScanStartAngle As Double = 0.0 'deg
    Public ScanStopAngle As Double = 0.0 'deg
    Public OpeningAngle As Double = 0.0 'deg    
    ''' <summary>
    ''' Declared with upper bound 2, so it holds three elements, indices 0 to 2.
    ''' </summary>
    Public FakeTXPosition(2) As Double
    Public BeamCentreLon As Double
    Public BeamCentreLat As Double
    Public CenterFrequency As Double = 0.0
    ''' <summary>
    ''' Set only for PS victims whose row enables RS2017; the four bounds below are read only in
    ''' that case and otherwise keep the Double default of 0.
    ''' </summary>
    Public RS2017Mode As Boolean = False
    Public LongitudeLeft As Double 'deg
    Public LongitudeRight As Double 'deg
    Public LatitudeLower As Double 'deg
    Public LatitudeUpper As Double 'deg
    Public omega As Double = 0.0 'deg
    Public OmegaOffset As Double = 0.0 'deg
    Public ScaleFactor As Double = 0.0
    Public Elevation As Double = 0.0 'deg
    Public Azimuth As Double = 0.0 'deg
    Public FDPAzimuthStart As Double
    Public FDPAzimuthEnd As Double
    Public FDPStep As Double
    ''' <summary>
    ''' FSSFDP and FDPStepNumber are set together in the FSS branch when FDPmode is on; otherwise
    ''' FDPStepNumber stays 0.
    ''' </summary>
    Public FSSFDP As Boolean = False
    Public FDPStepNumber As Integer = 0
    Public MatchedFilter As Boolean = False
    Public MatchedFilterType As String 'ITU;Carrier Only;Third Order

    ''' <summary>
    ''' True for a GSO victim, or for an ES victim whose transmitter type is GSO; the interferer
    ''' initializer never sets it.
    ''' </summary>
    Public isGSOlink As Boolean = False

    ''' <summary>
    ''' Fills this object as the victim receiver from row 0 of VTVRLink. Each type branch builds
    ''' dynamics and antenna from RX-prefixed columns. After the Select, the matched-filter flag and
    ''' the three noise values are derived for every type from whatever NoiseTemp and loop
    ''' bandwidths that branch left.
    ''' </summary>
    Public Sub initVictimReceiverObject(ByVal ds As DataSet, ByVal InitialSimulationTime As Date, ByVal TimeStep As Double)
        isVictim = True
        isReceiver = True
        ' Only the first row is used, so one victim is built however many rows exist; an empty
        ' table makes Rows(0) throw.
        Dim dr As DataRow = ds.Tables("VTVRLink").Rows(0)
        PlayerType = STRParameterToString(dr, "RXPlayerType")
        Select Case PlayerType
            Case "SAT", "ES", "GSO", "EXT"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                ' Both objects are created for all four types, but of these only SAT and EXT go on
                ' to configure DynamicsObj in this method.
                DynamicsObj = New DynamicsCls(PlayerType)
                AntennaObj = New AntennaCls(dr, "RX")

                If PlayerType = "SAT" Then
                    With DynamicsObj
                        .SemiMajorAxis = DBLParameterToDBL(dr, "RXSemiMajorAxis")
                        .Eccentricity = DBLParameterToDBL(dr, "RXEccentricity")
                        ' Apogee, perigee and period are derived right after semi-major axis and
                        ' eccentricity, so those two must be read first.
                        .Apogee = ComputeApogee(.SemiMajorAxis, .Eccentricity)
                        .Perigee = ComputePerigee(.SemiMajorAxis, .Eccentricity)
                        .RevolutionTimeSeconds = ComputeRevolutionTime(.SemiMajorAxis)
                        .Inclination = DBLParameterToDBL(dr, "RXInclination")
                        ' Non-SSO orbits read epoch date, right ascension and epoch time; SSO
                        ' orbits read only MLTAN and call setSSO with the simulation start time
                        ' instead.
                        If STRParameterToBOOLEAN(dr, "RXSSO") = False Then
                            .EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                            .RightAscension = DBLParameterToDBL(dr, "RXRightAscension")
                            .EpochTime = STRParameterToEpochTime(dr, "RXEpochTime")
                        Else
                            .MLTAN = STRParameterToEpochTime(dr, "RXMLTAN")
                            .setSSO(InitialSimulationTime)
                        End If
                        .PerigeeArgument = DBLParameterToDBL(dr, "RXPerigeeArgument")
                        .MeanAnomaly = DBLParameterToDBL(dr, "RXMeanAnomaly")
                        ' Uses the eccentricity and mean anomaly already assigned above.
                        .TrueAnomaly = ComputeTrueAnomaly(.Eccentricity, .MeanAnomaly)
                        ' Runs last and receives Me, after every orbital element has been set.
                        .InitSCDynamics(TimeStep, InitialSimulationTime, Me)
                    End With

                ElseIf PlayerType = "ES" Then
                    Longitude = DBLParameterToDBL(dr, "RXLongitude")
                    Latitude = DBLParameterToDBL(dr, "RXLatitude")
                    Altitude = DBLParameterToDBL(dr, "RXAltitude")
                    ' The ground position is converted once here; ES gets no further dynamics
                    ' setup in this method.
                    Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
                    MinimumElevation = DBLParameterToDBL(dr, "RXMinElevation")

                ElseIf PlayerType = "EXT" Then
                    With DynamicsObj
                        .ExternalFileName = STRParameterToString(dr, "RXExternalFileName")
                        .EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                        .EpochTime = STRParameterToEpochTime(dr, "RXEpochTime")
                        ' Runs only after the file name and epoch have been assigned.
                        .InitExternalSpacecraftFromFile(TimeStep)
                    End With


                ElseIf PlayerType = "GSO" Then
                    Longitude = DBLParameterToDBL(dr, "RXLongitude")
                    ' GSO sits on the equator at a fixed altitude of 35786; only longitude comes
                    ' from the row.
                    Latitude = 0
                    Altitude = 35786
                    Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)

                End If

                NoiseTemp = DBLParameterToDBL(dr, "NoiseTemp")
                FeederLoss = DBLParameterToDBL(dr, "RXFeederLoss")

                ' With RXIFIC off, carrier and data loops come from the row. With RXIFIC on, the
                ' data loop is half the row value with no 10 MHz floor, and the carrier loop is
                ' pinned to 0.000001 MHz (-60 dB).
                If STRParameterToBOOLEAN(dr, "RXIFIC") = False Then
                    IFICflag = False
                    BWCarrierLoop = DBLParameterToDBL(dr, "BWCarrierLoop") 'MHz
                    BWCarrierLoopdB = 10 * Math.Log10(BWCarrierLoop)
                    BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop")
                    ' Floors the data loop at 10 MHz, so a row value of 2 becomes 10 and gives 10
                    ' dB.
                    If BWDataLoop < 10.0 Then BWDataLoop = 10.0
                    ' This override comes after the floor, so a Carrier Only scheme ends at 0.001
                    ' MHz (-30 dB) instead of being raised back to 10.
                    If STRParameterToString(dr, "ModulationScheme") = "Carrier Only" Then BWDataLoop = 0.001
                    BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                    TechDegCarrierLoop = DBLParameterToDBL(dr, "TechDegCarrierLoop") '(dB)
                    TechDegDataLoop = DBLParameterToDBL(dr, "TechDegDataLoop") '(dB)
                Else
                    IFICflag = True
                    ' A row value of 8 gives 4 and 10·log10(4) ≈ 6.02 dB; a row value of 0 would
                    ' make the Log10 result negative infinity.
                    BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop") / 2.0
                    BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                    BWCarrierLoop = 0.000001
                    BWCarrierLoopdB = 10 * Math.Log10(BWCarrierLoop)
                End If

                ' And evaluates both operands, so the TXPlayerType column is read even when the
                ' receiver is not ES.
                If (PlayerType = "ES") And (STRParameterToString(dr, "TXPlayerType") = "GSO") Then isGSOlink = True

                If (PlayerType = "GSO") Then isGSOlink = True

            ' PS builds the same orbit as SAT, then fills scanning-sensor fields and calls
            ' InitPassiveSensor; its noise temperature is not taken from any column.
            Case "PS"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                AntennaObj = New AntennaCls(dr, "RX")
                With DynamicsObj
                    .SemiMajorAxis = DBLParameterToDBL(dr, "RXSemiMajorAxis")
                    .Eccentricity = DBLParameterToDBL(dr, "RXEccentricity")
                    .Apogee = ComputeApogee(.SemiMajorAxis, .Eccentricity)
                    .Perigee = ComputePerigee(.SemiMajorAxis, .Eccentricity)
                    .RevolutionTimeSeconds = ComputeRevolutionTime(.SemiMajorAxis)
                    .Inclination = DBLParameterToDBL(dr, "RXInclination")
                    If STRParameterToBOOLEAN(dr, "RXSSO") = False Then
                        .EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                        .RightAscension = DBLParameterToDBL(dr, "RXRightAscension")
                        .EpochTime = STRParameterToEpochTime(dr, "RXEpochTime")
                    Else
                        .MLTAN = STRParameterToEpochTime(dr, "RXMLTAN")
                        .setSSO(InitialSimulationTime)
                    End If
                    .PerigeeArgument = DBLParameterToDBL(dr, "RXPerigeeArgument")
                    .MeanAnomaly = DBLParameterToDBL(dr, "RXMeanAnomaly")
                    .TrueAnomaly = ComputeTrueAnomaly(.Eccentricity, .MeanAnomaly)
                    .InitSCDynamics(TimeStep, InitialSimulationTime, Me)
                End With

                'Rosetta Side lode mode
                If STRParameterToBOOLEAN(dr, "RS2017") = True Then
                    RS2017Mode = True
                    LongitudeLeft = DBLParameterToDBL(dr, "LongitudeLeft")
                    LongitudeRight = DBLParameterToDBL(dr, "LongitudeRight")
                    LatitudeLower = DBLParameterToDBL(dr, "LatitudeLower")
                    LatitudeUpper = DBLParameterToDBL(dr, "LatitudeUpper")

                End If

                SensorMode = STRParameterToString(dr, "SensorMode")
                RotationSpeed = DBLParameterToDBL(dr, "RotationSpeed")
                TiltAngle = DBLParameterToDBL(dr, "TiltAngle")
                ScanStartAngle = DBLParameterToDBL(dr, "ScanStartAngle")
                ScanStopAngle = DBLParameterToDBL(dr, "ScanStopAngle")
                OpeningAngle = DBLParameterToDBL(dr, "OpeningAngle")
                ' Halved, then floored at 10 MHz: a row value of 30 gives 15 (11.76 dB), while 12
                ' gives 6, which is raised to 10 (10 dB).
                BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop") / 2.0
                If BWDataLoop < 10.0 Then BWDataLoop = 10.0
                BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                TechDegDataLoop = DBLParameterToDBL(dr, "TechDegDataLoop") '(dB)
                CenterFrequency = DBLParameterToDBL(dr, "Frequency")

                ' Gives the scan sector width, so start -45 and stop 45 give 90. No wrap at 360 is
                ' applied, so a stop below the start yields a negative width.
                ScanAngle = ScanStopAngle - ScanStartAngle
                ' Fixed at 100, so the noise density at the end is -228.6 + 20 = -208.6 dB(W/Hz).
                NoiseTemp = 100
                ' Called after every sensor field above is assigned and with Me, so any of those
                ' values it reads are already in place.
                DynamicsObj.InitPassiveSensor(TimeStep, Me)

            ' Ground radar at fixed coordinates; the carrier loop fields keep their defaults.
            Case "RADAR"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                AntennaObj = New AntennaCls(dr, "RX")
                Longitude = DBLParameterToDBL(dr, "RXLongitude")
                Latitude = DBLParameterToDBL(dr, "RXLatitude")
                Altitude = DBLParameterToDBL(dr, "RXAltitude")
                Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)

                Elevation = DBLParameterToDBL(dr, "RadarElevation")
                RotationSpeed = DBLParameterToDBL(dr, "RadarRotationSpeed")

                NoiseTemp = DBLParameterToDBL(dr, "NoiseTemp")
                FeederLoss = DBLParameterToDBL(dr, "RXFeederLoss")

                ' IFICflag is cleared explicitly here, while the PS, FSS, AIRPLANE and AIRBORNE
                ' branches leave it untouched.
                IFICflag = False
                BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop") / 2.0
                If BWDataLoop < 10.0 Then BWDataLoop = 10.0
                BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                TechDegDataLoop = DBLParameterToDBL(dr, "TechDegDataLoop") '(dB)

                CenterFrequency = DBLParameterToDBL(dr, "Frequency")

            Case "FSS"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                AntennaObj = New AntennaCls(dr, "RX")
                Longitude = DBLParameterToDBL(dr, "RXLongitude")
                Latitude = DBLParameterToDBL(dr, "RXLatitude")
                Altitude = DBLParameterToDBL(dr, "RXAltitude")
                Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)

                Elevation = DBLParameterToDBL(dr, "FSSElevation")
                Azimuth = DBLParameterToDBL(dr, "FSSAzimuth")

                If STRParameterToBOOLEAN(dr, "FDPmode") = True Then
                    FSSFDP = True
                    FDPAzimuthStart = DBLParameterToDBL(dr, "FDPAzimuthStart")
                    FDPAzimuthEnd = DBLParameterToDBL(dr, "FDPAzimuthEnd")
                    FDPStep = DBLParameterToDBL(dr, "FDPStep")
                    ' Counts azimuth points including both ends: start 0, end 90 and step 10 give
                    ' 9 + 1 = 10. CInt rounds to the nearest integer, so a span not divisible by
                    ' the step gives a rounded count.
                    FDPStepNumber = CInt((FDPAzimuthEnd - FDPAzimuthStart) / FDPStep) + 1

                End If
                ' Called after Elevation, Azimuth and the FDP fields are set, passing Me.
                InitFSSPointing(Me)

                NoiseTemp = DBLParameterToDBL(dr, "NoiseTemp")
                FeederLoss = DBLParameterToDBL(dr, "RXFeederLoss")

                BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop") / 2.0
                If BWDataLoop < 10.0 Then BWDataLoop = 10.0
                BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                TechDegDataLoop = DBLParameterToDBL(dr, "TechDegDataLoop") '(dB)

                CenterFrequency = DBLParameterToDBL(dr, "Frequency")

            ' Models a straight flight between start and end coordinates. Unlike AIRBORNE, it
            ' reads a carrier loop, does not halve the data loop, and leaves CenterFrequency
            ' unset.
            Case "AIRPLANE"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                AntennaObj = New AntennaCls(dr, "RX")
                With DynamicsObj

                    .LongitudeStart = DBLParameterToDBL(dr, "LongitudeStart")
                    .LongitudeEnd = DBLParameterToDBL(dr, "LongitudeEnd")
                    .LatitudeStart = DBLParameterToDBL(dr, "LatitudeStart")
                    .LatitudeEnd = DBLParameterToDBL(dr, "LatitudeEnd")
                    .AltitudeStart = DBLParameterToDBL(dr, "AltitudeStart")
                    .AltitudeEnd = DBLParameterToDBL(dr, "AltitudeEnd")

                    ' Multiplies the duration in days by 86400 and divides by the step in seconds;
                    ' Option Strict Off lets the Double result go into an Integer with rounding.
                    ' For example, 1 day at 60 s gives 1440 steps.
                    Dim SimulationSteps As Integer = DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationDuration") * 86400 / DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationStep")

                    ' Gives the per-step increment, so longitude 10 to 24.4 over 1440 steps moves
                    ' 0.01 per step.
                    .PlaneLongitudeStep = (.LongitudeEnd - .LongitudeStart) / SimulationSteps
                    .PlaneLatitudeStep = (.LatitudeEnd - .LatitudeStart) / SimulationSteps
                    .PlaneAltitudeStep = (.AltitudeEnd - .AltitudeStart) / SimulationSteps

                End With

                NoiseTemp = DBLParameterToDBL(dr, "NoiseTemp")
                FeederLoss = DBLParameterToDBL(dr, "RXFeederLoss")

                BWCarrierLoop = DBLParameterToDBL(dr, "BWCarrierLoop") 'MHz
                BWCarrierLoopdB = 10 * Math.Log10(BWCarrierLoop)
                BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop")
                If BWDataLoop < 10.0 Then BWDataLoop = 10.0
                BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                TechDegCarrierLoop = DBLParameterToDBL(dr, "TechDegCarrierLoop") '(dB)
                TechDegDataLoop = DBLParameterToDBL(dr, "TechDegDataLoop") '(dB)

            ' Uses the same linear path as AIRPLANE, but the data loop is halved and floored, the
            ' carrier loop keeps its defaults, and frequency, tilt and rotation speed are read.
            Case "AIRBORNE"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                AntennaObj = New AntennaCls(dr, "RX")
                With DynamicsObj

                    .LongitudeStart = DBLParameterToDBL(dr, "LongitudeStart")
                    .LongitudeEnd = DBLParameterToDBL(dr, "LongitudeEnd")
                    .LatitudeStart = DBLParameterToDBL(dr, "LatitudeStart")
                    .LatitudeEnd = DBLParameterToDBL(dr, "LatitudeEnd")
                    .AltitudeStart = DBLParameterToDBL(dr, "AltitudeStart")
                    .AltitudeEnd = DBLParameterToDBL(dr, "AltitudeEnd")

                    Dim SimulationSteps As Integer = DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationDuration") * 86400 / DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationStep")

                    .PlaneLongitudeStep = (.LongitudeEnd - .LongitudeStart) / SimulationSteps
                    .PlaneLatitudeStep = (.LatitudeEnd - .LatitudeStart) / SimulationSteps
                    .PlaneAltitudeStep = (.AltitudeEnd - .AltitudeStart) / SimulationSteps

                End With

                NoiseTemp = DBLParameterToDBL(dr, "NoiseTemp")
                FeederLoss = DBLParameterToDBL(dr, "RXFeederLoss")

                BWDataLoop = DBLParameterToDBL(dr, "BWDataLoop") / 2.0
                If BWDataLoop < 10.0 Then BWDataLoop = 10.0
                BWDataLoopdB = 10 * Math.Log10(BWDataLoop)
                TechDegDataLoop = DBLParameterToDBL(dr, "TechDegDataLoop") '(dB)

                CenterFrequency = DBLParameterToDBL(dr, "Frequency")
                TiltAngle = DBLParameterToDBL(dr, "RadarTiltAngle")
                RotationSpeed = DBLParameterToDBL(dr, "RadarRotationSpeed")

        End Select

        ' Applies to every victim type; when the flag is off, MatchedFilterType stays Nothing.
        If STRParameterToBOOLEAN(dr, "RXMatchedFilter") = True Then
            MatchedFilter = True
            MatchedFilterType = STRParameterToString(dr, "MatchedFilterType")
        End If

        ' Adds 10·log10 of the noise temperature to the constant term, so 290 K gives -228.6 +
        ' 24.62 = -203.98 dB(W/Hz). If NoiseTemp is still 0, as for a type matching no case, Log10
        ' yields negative infinity.
        NoiseDensity = -228.6 + 10 * Math.Log10(NoiseTemp) ' dB(W/Hz)
        ' With the -999 default carrier loop, this level lands near -1203 dBW for a 290 K
        ' receiver.
        CarrierNoiseLevel = NoiseDensity + BWCarrierLoopdB   '10*Log10(BWCarrierLoop) dB(W)
        ' The +3 equals 10·log10(2) ≈ 3.01, the amount removed where BWDataLoop was halved. For
        ' example, 290 K and a 10 MHz loop give -203.98 + 10 + 3 = -190.98.
        DataNoiseLevel = NoiseDensity + BWDataLoopdB + 3 'dB(W)
    End Sub

    ''' <summary>
    ''' Fills this object as an interferer's receiver from row Index of ITIRLink. Only identity and
    ''' position state is set: no antenna is created and no noise or bandwidth value is derived, so
    ''' those fields keep their declaration defaults.
    ''' </summary>
    Public Sub initInterfererReceiver(ByRef ds As DataSet, ByVal Index As Integer, ByVal InitialSimulationTime As Date, ByVal TimeStep As Double)
        Dim SimulationSteps As Integer

        isVictim = False
        isReceiver = True
        ' Index is a zero-based row number, and an out-of-range value throws.
        Dim dr As DataRow = ds.Tables("ITIRLink").Rows(Index)
        PlayerType = STRParameterToString(dr, "RXPlayerType")

        SimulationSteps = DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationDuration") * 86400 / TimeStep

        Select Case PlayerType

            Case "SAT"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                With DynamicsObj
                    .SemiMajorAxis = DBLParameterToDBL(dr, "RXSemiMajorAxis")
                    .Eccentricity = DBLParameterToDBL(dr, "RXEccentricity")
                    .Apogee = ComputeApogee(.SemiMajorAxis, .Eccentricity)
                    .Perigee = ComputePerigee(.SemiMajorAxis, .Eccentricity)
                    .RevolutionTimeSeconds = ComputeRevolutionTime(.SemiMajorAxis)
                    .Inclination = DBLParameterToDBL(dr, "RXInclination")
                    If STRParameterToBOOLEAN(dr, "RXSSO") = False Then
                        .EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                        .RightAscension = DBLParameterToDBL(dr, "RXRightAscension")
                        .EpochTime = STRParameterToEpochTime(dr, "RXEpochTime")
                    Else
                        .MLTAN = STRParameterToEpochTime(dr, "RXMLTAN")
                        .setSSO(InitialSimulationTime)
                    End If
                    .PerigeeArgument = DBLParameterToDBL(dr, "RXPerigeeArgument")
                    .MeanAnomaly = DBLParameterToDBL(dr, "RXMeanAnomaly")
                    .TrueAnomaly = ComputeTrueAnomaly(.Eccentricity, .MeanAnomaly)
                    .InitSCDynamics(TimeStep, InitialSimulationTime, Me)
                End With

            Case "GSO"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                Longitude = DBLParameterToDBL(dr, "RXLongitude")
                Latitude = 0
                Altitude = 35786
                Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)

            Case "ES"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                Longitude = DBLParameterToDBL(dr, "RXLongitude")
                Latitude = DBLParameterToDBL(dr, "RXLatitude")
                Altitude = DBLParameterToDBL(dr, "RXAltitude")
                Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
                MinimumElevation = DBLParameterToDBL(dr, "RXMinElevation")
            Case "EXT"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                DynamicsObj.ExternalFileName = STRParameterToString(dr, "RXExternalFileName")
                DynamicsObj.EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                DynamicsObj.EpochTime = STRParameterToEpochTime(dr, "RXEpochTime")
                DynamicsObj.InitExternalSpacecraftFromFile(TimeStep)

            ' HAPS AIRSHIP gets a fixed position but no DynamicsObj, so UpdatePosition leaves it
            ' where it is.
            Case "HAPS AIRSHIP"
                PlayerID = STRParameterToString(dr, "RXPlayerID")
                Longitude = DBLParameterToDBL(dr, "RXLongitude")
                Latitude = DBLParameterToDBL(dr, "RXLatitude")
                Altitude = DBLParameterToDBL(dr, "RXAltitude")
                Call ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)

            ' These types set only PlayerID and create no DynamicsObj, so UpdatePosition skips
            ' them; any type string matching no case likewise sets nothing.
            Case "NONE (FS)", "NONE", "NONE (Mobile)", "NONE (EESS)"
                PlayerID = "NONE"

        End Select

    End Sub

    ''' <summary>
    ''' Called once per step after initialization; it forwards the step index and time to the
    ''' dynamics object, passing the link's Receiver as the player to update.
    ''' </summary>
    Public Sub UpdatePosition(ByRef LinkObj As LinkCls, ByVal istep As Integer, ByVal time As Double)
        ' Players left without dynamics by their initializer, such as HAPS AIRSHIP or the NONE
        ' variants, are skipped.
        If DynamicsObj IsNot Nothing Then
            DynamicsObj.ReceiverUpdatePosition(istep, time, LinkObj.Receiver)
        End If
    End Sub


    ''' <summary>
    ''' Releases the antenna, dynamics and modulation objects and sets each reference to Nothing, so
    ''' a second call skips them.
    ''' </summary>
    Public Sub Dispose()
        If AntennaObj IsNot Nothing Then
            AntennaObj.Dispose()
            AntennaObj = Nothing
        End If
        If DynamicsObj IsNot Nothing Then
            DynamicsObj.Dispose()
            DynamicsObj = Nothing
        End If
        If ModulationObj IsNot Nothing Then
            ModulationObj.Dispose()
            ModulationObj = Nothing
        End If
        Call MyBase.Finalize()
    End Sub
End Class
