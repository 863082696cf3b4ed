' Builds one transmitter for the interference simulation from a link DataSet row, either row 0 of
' VTVRLink for the victim or a chosen row of ITIRLink for an interferer, and holds its power,
' frequency, bandwidth and PFD/EPFD settings. Each init method sets the player type and creates
' the dynamics object. Where the path needs them, it also creates the modulation and antenna
' objects. It then reads the orbit or site data for that type and finishes by deriving bandwidth
' and PFD values, so Frequency, SymbolRate and the modulation scheme must be known before
' SetDataBandwidth and SetPFDLimit run. For FS, MOBILE and HAPS interferers, GenerateStations or
' ImportStations turns the one row into a list of child transmitters that share its radio
' settings, and this object moves to their mean site. The stored LinkRow is reused by those
' station builders, and SetSSBandwidth relies on the station list already existing.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.IO

''' <summary>
''' Uses PlayerType, Position, IFICflag and the dynamics, modulation and antenna object references
''' as shared state alongside the radio fields below.
''' </summary>
Public Class TransmitterCls
    Inherits PlayerCls
    Public TXPower As Double = 0 '[dBW] at antenna flange connector
    Public IFICPowerDensity As Double = 0 '[dBW/100kHz]
    Public Frequency As Double = 0 '[GHz]
    Public SymbolRate As Double = 0 '[Msps]
    Public FeederLoss As Double = 0 '[dB]
    Public PolarisationLoss As Double = 0 '[dB]
    Public EnvAttenuation As Double = 0 '[dB]
    Public IFICBandwidth As Double = 0 '[Hz]
    ''' <summary>
    ''' Starts at a tiny non-zero value so 10*log10 stays finite (-70 for 1e-7) if it is read before
    ''' SetDataBandwidth assigns it.
    ''' </summary>
    Public DataBandwidth As Double = 0.0000001 '[GHz]
    ''' <summary>
    ''' Assigned only by SetDataBandwidth as 10*log10(DataBandwidth).
    ''' </summary>
    Public DataBandwidthdB As Double '[dBGHz]
    ''' <summary>
    ''' Equals DataBandwidth after SetDataBandwidth and grows by VictimSSChipRate in SetSSBandwidth;
    ''' the default of 1e-6 gives -60 in dB.
    ''' </summary>
    Public ITBandwidth As Double = 0.000001 '[GHz]
    Public ITBandwidthdB As Double '[dBGHz]
    Public MinimumRange As Double = 0 '[km]
    Public PFDSpreadFactor As Double
    ''' <summary>
    ''' Chosen from Frequency in four bands: below 2.5 gives -154, below 8.025 gives -152, below
    ''' 10.7 gives -150, anything higher gives -115.
    ''' </summary>
    Public PFDLimit As Double
    ''' <summary>
    ''' Set by setEPFD, which computes it for a 40000 or a 4000 reference bandwidth.
    ''' </summary>
    Public EPFDSpreadFactor As Double
    ''' <summary>
    ''' Switched to the 4 kHz form by setEPFD whenever the 4000 reference is chosen.
    ''' </summary>
    Public EPFDunitMeasure As String = "[dBW/m2/40kHz]"
    Public isVictimSpreadSpectrum As Boolean = False 'only for Interferer transmitter
    Public VictimSSChipRate As Double = 0 '[GHz] only for Interferer transmitter
    Public TransmContinuos As Boolean = False
    Public ExclusionAngle As Double = 0
    ''' <summary>
    ''' Kept at 100 unless the interferer row gives a value strictly between 0 and 100.
    ''' </summary>
    Public DutyCycle As Double = 100 '[%]
    Public ButterWorth As Boolean
    Public ButterWorthOrder As Double
    Public ButterWorthFrequency As Double
    Public VcmAcmMode As Boolean = False
    ''' <summary>
    ''' Ten slots, indices 0 to 9, filled by SetVcmAcm; a zero angle marks an empty slot that
    ''' UpdateVcmAcmGain skips.
    ''' </summary>
    Public VcmAcmAngle(9) As Double '[deg] angle thresholds for ACM FSS
    Public VcmAcmGain(9) As Double '[dB] antenna gain for ACM FSS
    ''' <summary>
    ''' Result of UpdateVcmAcmGain: the gain of the first matching angle slot, or 0 when VCM/ACM is
    ''' off.
    ''' </summary>
    Public VcmAcmActualGain As Double = 0 '[dB]
    Public FSFDP As Boolean = False '[dBW/m2]
    ''' <summary>
    ''' Child transmitters built by GenerateStations or ImportStations; it stays Nothing until one
    ''' of them runs.
    ''' </summary>
    Public MultipleStations As List(Of TransmitterCls)
    ''' <summary>
    ''' FS and MOBILE are forced to AREA before GenerateStations, while HAPS reads the value from
    ''' its row.
    ''' </summary>
    Public DeploymentStrategy As String = "" ''AREA'' or ''DISTANCE'' for FS, MOBILE, and HAPS
    'EARTH EXPLORATION SATELLITE SERVICE (EESS) PARAMETERS (Passive sensor)
    Public Elevation As Double
    Public Azimuth As Double '[deg]
    'FS, MOBILE, HAPS PARAMETERS
    Public NumberOfStations As Integer
    Public LongitudeLeft As Double '[deg]
    Public LongitudeRight As Double '[deg]
    Public LatitudeLower As Double '[deg]
    Public LatitudeUpper As Double '[deg]
    Public ElevationLower As Double '[deg]
    Public ElevationUpper As Double '[deg]
    Public AzimuthStart As Double '[deg]
    Public AzimuthEnd As Double '[deg]
    Public TerrestrialStations As Boolean
    Public MaritimeStations As Boolean
    Public DistanceStations As Double '[km]
    Public AltitudeStations As Double
    Public ElevationDistribution As String
    Public Kmanual As Double
    'SENSOR PARAMETERS
    Public SensorMode As String = "N/A" ''SCANNING'' or ''STEP AND STARE'' EESS Models with scanning sensor
    Public TiltAngle As Double = 0 ''[deg] EESS Models with scanning sensor
    Public RotationSpeed As Double = 0 ''[deg/sec] EESS Models with scanning sensor
    Public ScanAngle As Double = 0 ''[deg] EESS Models with scanning sensor
    Public ScanStartAngle As Double = 0 ''[deg] EESS Models with scanning sensor
    Public ScanStopAngle As Double = 0 ''[deg] EESS Models with scanning sensor
    Public OpeningAngle As Double = 0 ''[deg] EESS Models with scanning sensor
    Public ScaleFactor As Double = 0 ''[unitless] EESS Models with scanning sensor
    ''' <summary>
    ''' Holds the mean of the generated or imported receiver points, written at the end of
    ''' GenerateStations and ImportStations.
    ''' </summary>
    Public FakeRXPosition(2) As Double ''[km] EESS Models with scanning sensor
    'CRFS interferers
    Public BeamCentreLon As Double ''[deg] e/s CRFS interferer
    Public BeamCentreLat As Double ''[deg] e/s CRFS interferer
    Public CenterFrequency As Double = 0 ''[GHz] e/E CRFS interferer
    ''' <summary>
    ''' Row this object was initialised from; GenerateStations and ImportStations read the receiver
    ''' coordinates and antenna settings from it, so an init method must run first.
    ''' </summary>
    Private LinkRow As DataRow
    ''' <summary>
    ''' Configures this object as the victim transmitter from the single VTVRLink row; with RXIFIC
    ''' true no modulation or antenna object is created, so the bandwidth and PFD block at the end
    ''' is skipped.
    ''' </summary>
    Public Sub initVictimTransmitterObject(ds As DataSet, InitialSimulationTime As Date, TimeStep As Double)
        isVictim = True
        isReceiver = False
        'get Victim parameters from database or GUI
        LinkRow = ds.Tables("VTVRLink").Rows(0)
        PlayerType = STRParameterToString(LinkRow, "TXPlayerType")
        ' Space and earth-station types get full parameters, while the NONE variants only mark the
        ' player ID.
        Select Case PlayerType
            Case "SAT", "ES", "GSO", "EXT"
                PlayerID = STRParameterToString(LinkRow, "TXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                ' For an IFIC victim receiver the transmitter has no modulation or antenna object,
                ' and only Frequency is read further down.
                If Not STRParameterToBOOLEAN(LinkRow, "RXIFIC") Then 'victim passive receiver
                    ModulationObj = New ModulationCls(LinkRow, "VT") 'victim transmitter
                End If
                If Not STRParameterToBOOLEAN(LinkRow, "RXIFIC") Then 'victim passive receiver
                    AntennaObj = New AntennaCls(LinkRow, "TX") 'victim transmitter
                End If
                ' Orbit elements are set in dependency order: semi-major axis and eccentricity
                ' feed apogee, perigee and period, and eccentricity with mean anomaly feeds true
                ' anomaly. InitSCDynamics runs last, once every element is in place.
                If PlayerType = "SAT" Then
                    'SEMI-MAJOR AXIS
                    DynamicsObj.SemiMajorAxis = DBLParameterToDBL(LinkRow, "TXSemiMajorAxis")
                    'ECCENTRICITY
                    DynamicsObj.Eccentricity = DBLParameterToDBL(LinkRow, "TXEccentricity")
                    'APOGEE
                    DynamicsObj.Apogee = ComputeApogee(DynamicsObj.SemiMajorAxis, DynamicsObj.Eccentricity)
                    'PERIGEE
                    DynamicsObj.Perigee = ComputePerigee(DynamicsObj.SemiMajorAxis, DynamicsObj.Eccentricity)
                    'REVOLUTION PERIOD
                    DynamicsObj.RevolutionTimeSeconds = ComputeRevolutionTime(DynamicsObj.SemiMajorAxis)
                    'INCLINATION
                    DynamicsObj.Inclination = DBLParameterToDBL(LinkRow, "TXInclination")
                    ' Sun-synchronous orbits take the node from the mean local time instead of an
                    ' explicit right ascension and epoch, and setSSO needs the simulation start
                    ' time for that.
                    If Not STRParameterToBOOLEAN(LinkRow, "TXSSO") Then
                        'RIGHT ASCENSION OF ASCENDING NODE (OMEGA)
                        DynamicsObj.RightAscension = DBLParameterToDBL(LinkRow, "TXRightAscension")
                        'EPOCH DATE AND TIME
                        DynamicsObj.EpochDate = STRParameterToEpochDate(LinkRow, "TXEpochDate")
                        DynamicsObj.EpochTime = STRParameterToEpochTime(LinkRow, "TXEpochTime")
                    Else
                        'MEAN LOCAL TIME OF ASCENDING NODE [hr]
                        DynamicsObj.MLTAN = STRParameterToEpochTime(LinkRow, "TXMLTAN")
                        DynamicsObj.setSSO(InitialSimulationTime)
                    End If
                    'ARGUMENT OF PERIGEE
                    DynamicsObj.PerigeeArgument = DBLParameterToDBL(LinkRow, "TXPerigeeArgument")
                    'MEAN ANOMALY
                    DynamicsObj.MeanAnomaly = DBLParameterToDBL(LinkRow, "TXMeanAnomaly")
                    'TRUE ANOMALY
                    DynamicsObj.TrueAnomaly = ComputeTrueAnomaly(DynamicsObj.Eccentricity, DynamicsObj.MeanAnomaly)
                    MinimumRange = DBLParameterToDBL(LinkRow, "TXMinimumRange")
                    ' Receives this transmitter and the time grid, and must follow every orbit
                    ' element set above.
                    DynamicsObj.InitSCDynamics(TimeStep, InitialSimulationTime, Me)
                End If
                If PlayerType = "EXT" Then
                    DynamicsObj.ExternalFileName = STRParameterToString(LinkRow, "TXExternalFileName")
                    DynamicsObj.EpochDate = STRParameterToEpochDate(LinkRow, "TXEpochDate")
                    DynamicsObj.EpochTime = STRParameterToEpochTime(LinkRow, "TXEpochTime")
                    ' File name and epoch are assigned before the file is loaded.
                    DynamicsObj.InitExternalSpacecraftFromFile(TimeStep)
                    MinimumRange = DBLParameterToDBL(LinkRow, "TXMinimumRange")
                End If
                If PlayerType = "ES" Then
                    Longitude = DBLParameterToDBL(LinkRow, "TXLongitude")
                    Latitude = DBLParameterToDBL(LinkRow, "TXLatitude")
                    Altitude = DBLParameterToDBL(LinkRow, "TXAltitude")
                    ' Position is computed once from the site longitude, latitude and altitude.
                    ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
                    MinimumElevation = DBLParameterToDBL(LinkRow, "TXMinElevation")
                End If
                If PlayerType = "GSO" Then
                    Longitude = DBLParameterToDBL(LinkRow, "TXLongitude")
                    ' A GSO satellite sits on the equator at 35786 km altitude, so only its
                    ' longitude comes from the row.
                    Latitude = 0
                    Altitude = 35786
                    ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
                End If
                'stationary tx is IFIC
                If STRParameterToString(LinkRow, "RXIFIC") = "False" Then
                    TXPower = DBLParameterToDBL(LinkRow, "TXPower")
                    Frequency = DBLParameterToDBL(LinkRow, "Frequency")
                    ' Carrier Only leaves SymbolRate at 0 here, and SetDataBandwidth then sets it
                    ' to 0.001.
                    If ModulationObj.ModulationScheme <> "Carrier Only" Then
                        SymbolRate = DBLParameterToDBL(LinkRow, "SymbolRate")
                    End If
                    EnvAttenuation = DBLParameterToDBL(LinkRow, "TXEnvAttenuation")
                    FeederLoss = DBLParameterToDBL(LinkRow, "TXFeederLoss")
                Else 'stationary tx is IFIC WITH PDF PFDlimit
                    'declare it an IFIC transmitter
                    IFICflag = True
                    Frequency = DBLParameterToDBL(LinkRow, "Frequency")
                End If
                ' The antenna frequency is set only when an antenna object exists, which is the
                ' non-IFIC case.
                If AntennaObj Is Nothing Then
                Else
                    AntennaObj.SetFrequency(Frequency)
                End If
            Case "NONE (PS)", "NONE (Radar)", "NONE (Airborne)", "NONE (FSS)"
                'non-stationary passive sensor - get data from other modules
                PlayerID = "NONE"
        End Select
        ' Applies the same band table as SetPFDLimit; for example, Frequency 8.0 is not below
        ' 8.025, so it gets -152.
        If ModulationObj IsNot Nothing Then
            SetDataBandwidth()
            PFDSpreadFactor = ModulationObj.SetPFDSpreadFactor(SymbolRate, Frequency)
            If Frequency < 2.5 Then
                PFDLimit = -154 '[dBW/m2/40kHz]
            ElseIf Frequency < 8.025 Then
                PFDLimit = -152 '[dBW/m2/40kHz]
            ElseIf Frequency < 10.7 Then
                PFDLimit = -150 '[dBW/m2/40kHz]
            Else
                PFDLimit = -115 '[dBW/m2/40kHz]
            End If
        End If
    End Sub
    ''' <summary>
    ''' Configures this object from the ITIRLink row at index. Every branch ends with
    ''' SetDataBandwidth and SetPFDLimit, and setEPFD runs after the Select for every type.
    ''' </summary>
    Public Sub initInterfererTransmitterObject(ds As DataSet, index As Integer, InitialSimulationTime As Date, TimeStep As Double)
        isVictim = False
        isReceiver = False
        LinkRow = ds.Tables("ITIRLink").Rows(index)
        PlayerType = STRParameterToString(LinkRow, "TXPlayerType")
        Select Case PlayerType
            Case "SAT", "ES", "EXT", "GSO"
                PlayerID = STRParameterToString(LinkRow, "TXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                ' Same element order as the victim path: axis and eccentricity first, true anomaly
                ' after mean anomaly, and InitSCDynamics last.
                If PlayerType = "SAT" Then
                    'SEMI-MAJOR AXIS
                    DynamicsObj.SemiMajorAxis = DBLParameterToDBL(LinkRow, "TXSemiMajorAxis")
                    'ECCENTRICITY
                    DynamicsObj.Eccentricity = DBLParameterToDBL(LinkRow, "TXEccentricity")
                    'APOGEE
                    DynamicsObj.Apogee = ComputeApogee(DynamicsObj.SemiMajorAxis, DynamicsObj.Eccentricity)
                    'PERIGEE
                    DynamicsObj.Perigee = ComputePerigee(DynamicsObj.SemiMajorAxis, DynamicsObj.Eccentricity)
                    'REVOLUTION PERIOD
                    DynamicsObj.RevolutionTimeSeconds = ComputeRevolutionTime(DynamicsObj.SemiMajorAxis)
                    'INCLINATION
                    DynamicsObj.Inclination = DBLParameterToDBL(LinkRow, "TXInclination")
                    ' Sun-synchronous orbits use MLTAN together with the start time in place of a
                    ' right ascension and epoch.
                    If Not STRParameterToBOOLEAN(LinkRow, "TXSSO") Then
                        'EPOCH DATE AND TIME
                        DynamicsObj.EpochDate = STRParameterToEpochDate(LinkRow, "TXEpochDate")
                        DynamicsObj.EpochTime = STRParameterToEpochTime(LinkRow, "TXEpochTime")
                        'RIGHT ASCENSION OF ASCENDING NODE (OMEGA)
                        DynamicsObj.RightAscension = DBLParameterToDBL(LinkRow, "TXRightAscension")
                    Else
                        'MEAN LOCAL TIME OF ASCENDING NODE [hr]
                        DynamicsObj.MLTAN = STRParameterToEpochTime(LinkRow, "TXMLTAN")
                        DynamicsObj.setSSO(InitialSimulationTime)
                    End If
                    'ARGUMENT OF PERIGEE
                    DynamicsObj.PerigeeArgument = DBLParameterToDBL(LinkRow, "TXPerigeeArgument")
                    'MEAN ANOMALY
                    DynamicsObj.MeanAnomaly = DBLParameterToDBL(LinkRow, "TXMeanAnomaly")
                    'TRUE ANOMALY
                    DynamicsObj.TrueAnomaly = ComputeTrueAnomaly(DynamicsObj.Eccentricity, DynamicsObj.MeanAnomaly)
                    MinimumRange = DBLParameterToDBL(LinkRow, "TXMinimumRange")
                    'INITIALIZE VARIABLES USED TO UPDATE ORBITAL POSITION
                    DynamicsObj.InitSCDynamics(TimeStep, InitialSimulationTime, Me)
                End If
                If PlayerType = "EXT" Then
                    DynamicsObj.ExternalFileName = STRParameterToString(LinkRow, "TXExternalFileName")
                    DynamicsObj.EpochDate = STRParameterToEpochDate(LinkRow, "TXEpochDate")
                    DynamicsObj.EpochTime = STRParameterToEpochTime(LinkRow, "TXEpochTime")
                    MinimumRange = DBLParameterToDBL(LinkRow, "TXMinimumRange")
                    ' Epoch and minimum range are read before the external file is loaded.
                    DynamicsObj.InitExternalSpacecraftFromFile(TimeStep)
                End If
                If PlayerType = "ES" Then
                    Longitude = DBLParameterToDBL(LinkRow, "TXLongitude")
                    Latitude = DBLParameterToDBL(LinkRow, "TXLatitude")
                    Altitude = DBLParameterToDBL(LinkRow, "TXAltitude")
                    ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
                    MinimumElevation = DBLParameterToDBL(LinkRow, "TXMinElevation")
                End If
                If PlayerType = "GSO" Then
                    Longitude = DBLParameterToDBL(LinkRow, "TXLongitude")
                    Latitude = 0
                    Altitude = 35786
                    ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
                End If
                'non-stationary interferer
                ModulationObj = New ModulationCls(LinkRow, "IT")
                If STRParameterToBOOLEAN(LinkRow, "ButterWorth") Then
                    ButterWorth = True
                    ButterWorthOrder = DBLParameterToDBL(LinkRow, "ButterWorthOrder")
                    ButterWorthFrequency = DBLParameterToDBL(LinkRow, "ButterWorthFrequency")
                End If
                TXPower = DBLParameterToDBL(LinkRow, "TXPower")
                Frequency = DBLParameterToDBL(LinkRow, "Frequency")
                ' SymbolRate stays 0 for IFIC, Carrier Only and Hybrid Ranging Signal rows.
                ' SetDataBandwidth then uses IFICBandwidth for IFIC and a fixed 0.001 for the
                ' other two.
                If Not STRParameterToBOOLEAN(LinkRow, "TXIFIC") And ModulationObj.ModulationScheme <> "Carrier Only" And ModulationObj.ModulationScheme <> "Hybrid Ranging Signal" Then
                    SymbolRate = DBLParameterToDBL(LinkRow, "SymbolRate")
                End If
                EnvAttenuation = DBLParameterToDBL(LinkRow, "TXEnvAttenuation")
                PolarisationLoss = DBLParameterToDBL(LinkRow, "TXPolarisationLoss")
                ' Fills the ten angle and gain slots only when the row enables VCM/ACM.
                SetVcmAcm(LinkRow)
                If STRParameterToBOOLEAN(LinkRow, "TransmContinuos") Then
                    TransmContinuos = True
                End If
                'stationary interferer
                If STRParameterToBOOLEAN(LinkRow, "TXIFIC") Then
                    'declare it an IFIC transmitter
                    IFICflag = True
                    ' An IFIC row is modelled as a flat noise density: the Butterworth filter is
                    ' dropped and the scheme renamed, so SetDataBandwidth takes IFICBandwidth as
                    ' the bandwidth.
                    ButterWorth = False
                    ModulationObj.ModulationScheme = "Noise-Density"
                    IFICPowerDensity = DBLParameterToDBL(LinkRow, "IFICPowerDensity")
                    IFICBandwidth = DBLParameterToDBL(LinkRow, "TXIFICBandwidth")
                End If
                ' The exclusion angle is read only for a space transmitter towards an ES or FSS
                ' receiver, or an ES towards a SAT, EXT or GSO receiver.
                If PlayerType = "SAT" Or PlayerType = "EXT" Or PlayerType = "GSO" Then
                    If STRParameterToString(LinkRow, "RXPlayerType") = "ES" Or STRParameterToString(LinkRow, "RXPlayerType") = "FSS" Then
                        ExclusionAngle = DBLParameterToDBL(LinkRow, "ExclusionAngle")
                    End If
                End If
                If PlayerType = "ES" Then
                    If STRParameterToString(LinkRow, "RXPlayerType") = "SAT" Or STRParameterToString(LinkRow, "RXPlayerType") = "EXT" Or STRParameterToString(LinkRow, "RXPlayerType") = "GSO" Then
                        ExclusionAngle = DBLParameterToDBL(LinkRow, "ExclusionAngle")
                    End If
                End If
                ' For example, 30 is kept, while 0, 100 or any value outside that range leaves the
                ' default of 100.
                If DBLParameterToDBL(LinkRow, "DutyCycle") > 0 And DBLParameterToDBL(LinkRow, "DutyCycle") < 100 Then
                    DutyCycle = DBLParameterToDBL(LinkRow, "DutyCycle")
                End If
                ' The antenna is created after Frequency is read, so SetFrequency can apply it at
                ' once.
                AntennaObj = New AntennaCls(LinkRow, "TX")
                AntennaObj.SetFrequency(Frequency)
                ' Must follow the IFIC block, because that block changes the scheme that
                ' SetDataBandwidth switches on.
                SetDataBandwidth()
                SetPFDLimit()
            ' FS and MOBILE interferers describe an area and a station count instead of one site,
            ' and the values read here become the template for every generated station.
            Case "FS", "MOBILE"
                PlayerID = STRParameterToString(LinkRow, "TXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                If STRParameterToBOOLEAN(LinkRow, "TerrestrialStations") Then
                    TerrestrialStations = True
                End If
                If STRParameterToBOOLEAN(LinkRow, "MaritimeStations") Then
                    MaritimeStations = True
                End If
                ' CInt rounds the stored count to the nearest integer.
                NumberOfStations = CInt(DBLParameterToDBL(LinkRow, "NumberOfStations"))
                LongitudeLeft = DBLParameterToDBL(LinkRow, "LongitudeLeft")
                LongitudeRight = DBLParameterToDBL(LinkRow, "LongitudeRight")
                LatitudeLower = DBLParameterToDBL(LinkRow, "LatitudeLower")
                LatitudeUpper = DBLParameterToDBL(LinkRow, "LatitudeUpper")
                AltitudeStations = DBLParameterToDBL(LinkRow, "AltitudeStations")
                ' Only FS reads an elevation distribution; MOBILE keeps NONE, and GenerateStations
                ' points its stations straight up.
                ElevationDistribution = "NONE"
                If PlayerType = "FS" Then
                    ElevationDistribution = STRParameterToString(LinkRow, "ElevationDistribution")
                    If ElevationDistribution = "Manual" Then
                        Kmanual = DBLParameterToDBL(LinkRow, "Kmanual")
                    End If
                    ElevationLower = DBLParameterToDBL(LinkRow, "ElevationLower")
                    ElevationUpper = DBLParameterToDBL(LinkRow, "ElevationUpper")
                    AzimuthStart = DBLParameterToDBL(LinkRow, "AzimuthStart")
                    AzimuthEnd = DBLParameterToDBL(LinkRow, "AzimuthEnd")
                End If
                ModulationObj = New ModulationCls(LinkRow, "IT")
                If STRParameterToBOOLEAN(LinkRow, "ButterWorth") Then
                    ButterWorth = True
                    ButterWorthOrder = DBLParameterToDBL(LinkRow, "ButterWorthOrder")
                    ButterWorthFrequency = DBLParameterToDBL(LinkRow, "ButterWorthFrequency")
                End If
                TXPower = DBLParameterToDBL(LinkRow, "TXPower")
                Frequency = DBLParameterToDBL(LinkRow, "Frequency")
                SymbolRate = DBLParameterToDBL(LinkRow, "SymbolRate")
                EnvAttenuation = DBLParameterToDBL(LinkRow, "TXEnvAttenuation")
                PolarisationLoss = DBLParameterToDBL(LinkRow, "TXPolarisationLoss")
                ' These types run without VCM/ACM, transmit continuously and are never IFIC.
                VcmAcmMode = False
                TransmContinuos = True
                IFICflag = False
                AntennaObj = New AntennaCls(LinkRow, "TX")
                AntennaObj.SetFrequency(Frequency)
                SetDataBandwidth()
                SetPFDLimit()
                ' Set before GenerateStations, which chooses site positions by this value.
                DeploymentStrategy = "AREA"
                ' Must come last, because each child copies the power, frequency, modulation and
                ' filter fields set above.
                GenerateStations()
            Case "HAPS"
                PlayerID = STRParameterToString(LinkRow, "TXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                NumberOfStations = CInt(DBLParameterToDBL(LinkRow, "NumberOfStations"))
                AltitudeStations = DBLParameterToDBL(LinkRow, "AltitudeStations")
                ' AREA reads a longitude and latitude box with land and sea flags, while DISTANCE
                ' reads only a spread distance around the receiver point in the row.
                DeploymentStrategy = STRParameterToString(LinkRow, "DeploymentStrategy")
                If DeploymentStrategy = "AREA" Then
                    If STRParameterToBOOLEAN(LinkRow, "TerrestrialStations") Then
                        TerrestrialStations = True
                    End If
                    If STRParameterToBOOLEAN(LinkRow, "MaritimeStations") Then
                        MaritimeStations = True
                    End If
                    LongitudeLeft = DBLParameterToDBL(LinkRow, "LongitudeLeft")
                    LongitudeRight = DBLParameterToDBL(LinkRow, "LongitudeRight")
                    LatitudeLower = DBLParameterToDBL(LinkRow, "LatitudeLower")
                    LatitudeUpper = DBLParameterToDBL(LinkRow, "LatitudeUpper")
                ElseIf DeploymentStrategy = "DISTANCE" Then
                    DistanceStations = DBLParameterToDBL(LinkRow, "DistanceStations")
                End If
                ModulationObj = New ModulationCls(LinkRow, "IT")
                If STRParameterToBOOLEAN(LinkRow, "ButterWorth") Then
                    ButterWorth = True
                    ButterWorthOrder = DBLParameterToDBL(LinkRow, "ButterWorthOrder")
                    ButterWorthFrequency = DBLParameterToDBL(LinkRow, "ButterWorthFrequency")
                End If
                TXPower = DBLParameterToDBL(LinkRow, "TXPower")
                Frequency = DBLParameterToDBL(LinkRow, "Frequency")
                SymbolRate = DBLParameterToDBL(LinkRow, "SymbolRate")
                EnvAttenuation = DBLParameterToDBL(LinkRow, "TXEnvAttenuation")
                PolarisationLoss = DBLParameterToDBL(LinkRow, "TXPolarisationLoss")
                VcmAcmMode = False
                TransmContinuos = True
                IFICflag = False
                AntennaObj = New AntennaCls(LinkRow, "TX")
                AntennaObj.SetFrequency(Frequency)
                SetDataBandwidth()
                SetPFDLimit()
                GenerateStations()
            ' An EESS interferer follows an orbit like SAT, then adds the scanning-sensor fields
            ' that InitEESS uses.
            Case "EESS"
                PlayerID = STRParameterToString(LinkRow, "TXPlayerID")
                DynamicsObj = New DynamicsCls(PlayerType)
                'SEMI-MAJOR AXIS
                DynamicsObj.SemiMajorAxis = DBLParameterToDBL(LinkRow, "TXSemiMajorAxis")
                'ECCENTRICITY
                DynamicsObj.Eccentricity = DBLParameterToDBL(LinkRow, "TXEccentricity")
                'APOGEE
                DynamicsObj.Apogee = ComputeApogee(DynamicsObj.SemiMajorAxis, DynamicsObj.Eccentricity)
                'PERIGEE
                DynamicsObj.Perigee = ComputePerigee(DynamicsObj.SemiMajorAxis, DynamicsObj.Eccentricity)
                'REVOLUTION PERIOD
                DynamicsObj.RevolutionTimeSeconds = ComputeRevolutionTime(DynamicsObj.SemiMajorAxis)
                'INCLINATION
                DynamicsObj.Inclination = DBLParameterToDBL(LinkRow, "TXInclination")
                If Not STRParameterToBOOLEAN(LinkRow, "TXSSO") Then
                    'RIGHT ASCENSION OF ASCENDING NODE (OMEGA)
                    DynamicsObj.RightAscension = DBLParameterToDBL(LinkRow, "TXRightAscension")
                    'EPOCH DATE AND TIME
                    DynamicsObj.EpochDate = STRParameterToEpochDate(LinkRow, "TXEpochDate")
                    DynamicsObj.EpochTime = STRParameterToEpochTime(LinkRow, "TXEpochTime")
                Else
                    'MEAN LOCAL TIME OF ASCENDING NODE [hr]
                    DynamicsObj.MLTAN = STRParameterToEpochTime(LinkRow, "TXMLTAN")
                    DynamicsObj.setSSO(InitialSimulationTime)
                End If
                'ARGUMENT OF PERIGEE
                DynamicsObj.PerigeeArgument = DBLParameterToDBL(LinkRow, "TXPerigeeArgument")
                'MEAN ANOMALY
                DynamicsObj.MeanAnomaly = DBLParameterToDBL(LinkRow, "TXMeanAnomaly")
                'TRUE ANOMALY
                DynamicsObj.TrueAnomaly = ComputeTrueAnomaly(DynamicsObj.Eccentricity, DynamicsObj.MeanAnomaly)
                DynamicsObj.InitSCDynamics(TimeStep, InitialSimulationTime, Me)
                'SENSOR PARAMETERS
                SensorMode = STRParameterToString(LinkRow, "SensorMode")
                RotationSpeed = DBLParameterToDBL(LinkRow, "RotationSpeed")
                TiltAngle = DBLParameterToDBL(LinkRow, "TiltAngle")
                ScanStartAngle = DBLParameterToDBL(LinkRow, "ScanStartAngle")
                ScanStopAngle = DBLParameterToDBL(LinkRow, "ScanStopAngle")
                ' For example, a start of -30 and a stop of 30 give a 60-degree scan.
                ScanAngle = ScanStopAngle - ScanStartAngle
                OpeningAngle = DBLParameterToDBL(LinkRow, "OpeningAngle")
                ' Runs after InitSCDynamics and after every sensor field above is set.
                DynamicsObj.InitEESS(TimeStep, Me)
                ModulationObj = New ModulationCls(LinkRow, "IT")
                If STRParameterToBOOLEAN(LinkRow, "ButterWorth") Then
                    ButterWorth = True
                    ButterWorthOrder = DBLParameterToDBL(LinkRow, "ButterWorthOrder")
                    ButterWorthFrequency = DBLParameterToDBL(LinkRow, "ButterWorthFrequency")
                End If
                TXPower = DBLParameterToDBL(LinkRow, "TXPower")
                Frequency = DBLParameterToDBL(LinkRow, "Frequency")
                SymbolRate = DBLParameterToDBL(LinkRow, "SymbolRate")
                EnvAttenuation = DBLParameterToDBL(LinkRow, "TXEnvAttenuation")
                PolarisationLoss = DBLParameterToDBL(LinkRow, "TXPolarisationLoss")
                SetVcmAcm(LinkRow)
                If STRParameterToBOOLEAN(LinkRow, "TXIFIC") Then
                    'declare it an IFIC transmitter
                    IFICflag = True
                    ButterWorth = False
                    ModulationObj.ModulationScheme = "Noise-Density"
                    IFICPowerDensity = DBLParameterToDBL(LinkRow, "IFICPowerDensity")
                    ' For an EESS IFIC row, the noise bandwidth is taken from SymbolRate.
                    IFICBandwidth = SymbolRate
                End If
                AntennaObj = New AntennaCls(LinkRow, "TX")
                AntennaObj.SetFrequency(Frequency)
                SetDataBandwidth()
                SetPFDLimit()
                TransmContinuos = True
                ' Replaces the row TXPower with the density plus 10*log10(bandwidth); for example,
                ' -60 and 0.01 give -60 + (-20) = -80. SetPFDLimit above does not read TXPower, so
                ' running it first does not matter.
                If IFICflag Then
                    TXPower = IFICPowerDensity + 10 * Math.Log10(IFICBandwidth)
                End If
        End Select
        ' Runs for every interferer type, including FS, MOBILE and HAPS, whose children already
        ' hold their own bandwidth values.
        setEPFD(ds)
    End Sub
    ''' <summary>
    ''' Maps the modulation scheme to a data bandwidth in SymbolRate units and derives the dB forms;
    ''' for example, QPSK at 0.01 gives 0.005, which is about -23.0 in dB. A scheme not listed keeps
    ''' the previous DataBandwidth. ITBandwidth is reset to DataBandwidth, so spread-spectrum
    ''' widening from SetSSBandwidth has to come after this.
    ''' </summary>
    Private Sub SetDataBandwidth()
        Select Case ModulationObj.ModulationScheme
            ' Carrier Only also overwrites SymbolRate with 0.001, so later spread-factor calls see
            ' a non-zero rate.
            Case "Carrier Only"
                DataBandwidth = 0.001
                SymbolRate = 0.001
            Case "Sinewave Subcarrier", "Squarewave Subcarrier", "Ranging Signal"
                DataBandwidth = SymbolRate
            Case "BI-PHASE"
                DataBandwidth = SymbolRate * 2
            Case "BPSK"
                DataBandwidth = SymbolRate
            Case "QPSK"
                DataBandwidth = SymbolRate / 2
            Case "8PSK"
                DataBandwidth = SymbolRate / 3
            Case "16PSK"
                DataBandwidth = SymbolRate / 4
            Case "Noise-Density"
                DataBandwidth = IFICBandwidth
            ' Hybrid ranging takes the subcarrier frequency as its bandwidth and a fixed symbol
            ' rate of 0.001.
            Case "Hybrid Ranging Signal"
                SymbolRate = 0.001
                DataBandwidth = ModulationObj.SubcarrierFrequency
        End Select
        ' A zero bandwidth gives -Infinity here and a negative one gives NaN, which happens, for
        ' example, with BPSK and an unread SymbolRate of 0.
        DataBandwidthdB = 10 * Math.Log10(DataBandwidth)
        ITBandwidth = DataBandwidth
        ITBandwidthdB = 10 * Math.Log10(ITBandwidth)
    End Sub
    ''' <summary>
    ''' Shared by the interferer init and both station builders. For example, 10.7 is not below 10.7
    ''' and gets -115, while 10.69 gets -150.
    ''' </summary>
    Private Sub SetPFDLimit()
        If ModulationObj IsNot Nothing Then
            PFDSpreadFactor = ModulationObj.SetPFDSpreadFactor(SymbolRate, Frequency)
        End If
        If Frequency < 2.5 Then
            PFDLimit = -154 '[dBW/m2/40kHz]
        ElseIf Frequency < 8.025 Then
            PFDLimit = -152 '[dBW/m2/40kHz]
        ElseIf Frequency < 10.7 Then
            PFDLimit = -150 '[dBW/m2/40kHz]
        Else
            PFDLimit = -115 '[dBW/m2/40kHz]
        End If
    End Sub
    ''' <summary>
    ''' EPFD settings apply only when the victim link row has a GSO transmitter or receiver;
    ''' otherwise EPFDSpreadFactor keeps its earlier value and the unit stays 40 kHz. The 4000
    ''' reference replaces 40000 when the victim TX is GSO at or below 4.2 or the victim RX is GSO
    ''' at or below 6.725, tested against this transmitter's Frequency.
    ''' </summary>
    Private Sub setEPFD(ds As DataSet)
        If STRParameterToString(ds.Tables("VTVRLink").Rows(0), "RXPlayerType") = "GSO" Or STRParameterToString(ds.Tables("VTVRLink").Rows(0), "TXPlayerType") = "GSO" Then
            If Not ModulationObj Is Nothing Then
                EPFDSpreadFactor = ModulationObj.SetEPFDSpreadFactor(SymbolRate, 40000)
            End If
            If STRParameterToString(ds.Tables("VTVRLink").Rows(0), "TXPlayerType") = "GSO" And Frequency <= 4.2 Then
                If Not ModulationObj Is Nothing Then
                    EPFDSpreadFactor = ModulationObj.SetEPFDSpreadFactor(SymbolRate, 4000)
                End If
                ' The unit string changes even when no modulation object exists.
                EPFDunitMeasure = "[dBW/m2/4kHz]"
            End If
            ' For example, with a victim RX on GSO, Frequency 6.0 switches to 4 kHz, while 7.0
            ' stays at 40 kHz.
            If STRParameterToString(ds.Tables("VTVRLink").Rows(0), "RXPlayerType") = "GSO" And Frequency <= 6.725 Then
                If Not ModulationObj Is Nothing Then
                    EPFDSpreadFactor = ModulationObj.SetEPFDSpreadFactor(SymbolRate, 4000)
                End If
                EPFDunitMeasure = "[dBW/m2/4kHz]"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Delegates to the dynamics object, passing the link's transmitter; a player without a
    ''' dynamics object keeps its current position.
    ''' </summary>
    Public Sub UpdatePosition(ByRef LinkObj As LinkCls, istep As Integer, time As Double)
        If Not DynamicsObj Is Nothing Then
            DynamicsObj.TransmitterUpdatePosition(istep, time, LinkObj.Transmitter)
        End If
    End Sub
    ''' <summary>
    ''' Widens the interference bandwidth by the victim chip rate; for example, DataBandwidth 0.005
    ''' plus a chip rate of 0.01 gives 0.015, about -18.2 in dB. For FS, MOBILE and HAPS the
    ''' widening is pushed to each child, so MultipleStations must already be built.
    ''' </summary>
    Public Sub SetSSBandwidth()
        ITBandwidth = DataBandwidth + VictimSSChipRate
        ITBandwidthdB = 10 * Math.Log10(ITBandwidth)
        If PlayerType = "FS" Or PlayerType = "MOBILE" Or PlayerType = "HAPS" Then
            For i = 0 To MultipleStations.Count - 1
                MultipleStations(i).isVictimSpreadSpectrum = True
                MultipleStations(i).VictimSSChipRate = VictimSSChipRate
                MultipleStations(i).ITBandwidthdB = 10 * Math.Log10(MultipleStations(i).ITBandwidth)
                MultipleStations(i).ITBandwidth = MultipleStations(i).DataBandwidth + MultipleStations(i).VictimSSChipRate
                MultipleStations(i).ITBandwidthdB = 10 * Math.Log10(MultipleStations(i).ITBandwidth)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Draws NumberOfStations random sites and builds a child transmitter for each from this
    ''' object's radio settings. It writes the results to two text files named after PlayerID, then
    ''' moves this object to the mean site. Calling it again replaces the list and overwrites both
    ''' files.
    ''' </summary>
    Public Sub GenerateStations()
        Dim StationMap As StationsMap
        Dim MeanLongitudeTX As Double = 0
        Dim MeanLatitudeTX As Double = 0
        Dim MeanAltitudeTX As Double = 0
        Dim MeanLongitudeRX As Double = 0
        Dim MeanLatitudeRX As Double = 0
        Dim MeanAltitudeRX As Double = 0
        ' Supplies the land-or-sea test used to accept AREA sites, and is disposed at the end.
        StationMap = New StationsMap()
        StationMap.initDisplay()
        MultipleStations = New List(Of TransmitterCls)
        ' Written in the working directory; ImportStations later reads the _Stations file back in
        ' the same column layout.
        Dim StationFile As New StreamWriter(PlayerID & "_Stations.txt")
        Dim ElevAzimFile As New StreamWriter(PlayerID & "_ElevAzim.txt")
        For i = 0 To NumberOfStations - 1
            Dim Check As Double = Rnd()
            Dim bisterrestrial As Boolean
            Dim TXTemp As New TransmitterCls
            Dim RXTemp As New PlayerCls
            ' Rejection loop: bisterrestrial set to True means the site is drawn again.
            Do
                If DeploymentStrategy = "AREA" Then
                    ' Uniform within the box; for example, Left 10, Right 20 and Rnd 0.25 give
                    ' 12.5.
                    TXTemp.Longitude = Rnd() * (LongitudeRight - LongitudeLeft) + LongitudeLeft
                    TXTemp.Latitude = Rnd() * (LatitudeUpper - LatitudeLower) + LatitudeLower
                    ' A site is accepted when maritime stations are allowed and it is not on land,
                    ' or terrestrial stations are allowed and it is on land. An accepted site also
                    ' gets a uniform azimuth between AzimuthStart and AzimuthEnd.
                    If MaritimeStations And StationMap.CheckTerrestrial(TXTemp.Longitude, TXTemp.Latitude) = False Then
                        bisterrestrial = False
                        TXTemp.Azimuth = Rnd() * (AzimuthEnd - AzimuthStart) + AzimuthStart
                    ElseIf TerrestrialStations And StationMap.CheckTerrestrial(TXTemp.Longitude, TXTemp.Latitude) = True Then
                        bisterrestrial = False
                        TXTemp.Azimuth = Rnd() * (AzimuthEnd - AzimuthStart) + AzimuthStart
                    Else
                        bisterrestrial = True
                    End If
                End If
                ' Each axis gets an offset of (Rnd-0.5)*D*sqrt(D)*0.008983 around the row's
                ' receiver point; for example, D=100 gives up to about ±4.49 on each coordinate.
                If DeploymentStrategy = "DISTANCE" Then
                    RXTemp.Longitude = DBLParameterToDBL(LinkRow, "RXLongitude")
                    RXTemp.Latitude = DBLParameterToDBL(LinkRow, "RXLatitude")
                    RXTemp.Altitude = DBLParameterToDBL(LinkRow, "RXAltitude")
                    TXTemp.Longitude = RXTemp.Longitude + (Rnd() - 0.5) * DistanceStations * Math.Sqrt(DistanceStations) * 0.008983
                    TXTemp.Latitude = RXTemp.Latitude + (Rnd() - 0.5) * DistanceStations * Math.Sqrt(DistanceStations) * 0.008983
                End If
                ' A site whose longitude and latitude exactly equal those of an earlier station
                ' forces another draw.
                If i > 0 Then
                    For j = 0 To i - 1
                        If MultipleStations(j).Longitude = TXTemp.Longitude And MultipleStations(j).Latitude = TXTemp.Latitude Then
                            bisterrestrial = True
                        End If
                    Next
                End If
            Loop While bisterrestrial
            ' Every station shares the single altitude from the row.
            TXTemp.Altitude = AltitudeStations
            Select Case PlayerType
                Case "FS"
                    Dim Emean As Double
                    Dim Evar As Double
                    Dim Efpdfun As Double
                    Dim temp As Double
                    Dim Eunif As Double
                    Dim ki As Double
                    ' Emean is uniform between ElevationLower and ElevationUpper. Evar is half
                    ' that range, floored at 0.01 so the slope divisions below stay finite.
                    Emean = (ElevationLower + ElevationUpper) / 2 + (Rnd() - 0.5) * (ElevationUpper - ElevationLower)
                    Evar = (ElevationUpper - ElevationLower) / 2
                    If Evar < 0.01 Then Evar = 0.01
                    Select Case ElevationDistribution
                        ' Scales Emean by exp(-r^2), with r uniform in [0,1), which gives a factor
                        ' between about 0.37 and 1.
                        Case "Gaussian"
                            Kmanual = 1
                            Efpdfun = 2.718282 ^ (-((Rnd() ^ 2) / 1))
                            TXTemp.Elevation = Emean * Efpdfun
                        ' A slope of 0 and an intercept of 1 leave the elevation equal to Emean.
                        Case "Uniform"
                            Kmanual = 0.5
                            ki = 0 / Evar 'slope
                            temp = 1 - ki * Evar 'intercept
                            TXTemp.Elevation = Emean * (temp + ki * Math.Abs(Emean))
                        ' For a range of 0 to 10: Evar is 5, slope 0.12 and intercept 0.4, so an
                        ' Emean of 5 stays 5 and an Emean of 10 becomes 10*(0.4+1.2) = 16.
                        Case "Linear"
                            Kmanual = 0.35
                            ki = 0.6000000000000001 / Evar 'slope
                            temp = 1 - ki * Evar 'intercept
                            TXTemp.Elevation = Emean * (temp + ki * Math.Abs(Emean))
                        ' Intercept 0 reduces this to Emean*|Emean|/Evar; with Evar 5, an Emean of
                        ' 5 stays 5 and an Emean of 2 becomes 0.8.
                        Case "Squared"
                            Kmanual = 0.25
                            ki = 1 / Evar 'slope
                            temp = 1 - ki * Evar 'intercept
                            TXTemp.Elevation = Emean * (temp + ki * Math.Abs(Emean))
                        ' Rnd^(1/Kmanual) leans towards 1 for Kmanual below 1 and towards 0 above
                        ' 1, and the 0.92/0.08 mix keeps the factor between 0.08 and 1 of Emean.
                        Case "Manual"
                            Eunif = Rnd() ^ (1 / Kmanual)
                            TXTemp.Elevation = Emean * (Eunif * 0.92 + 0.08)
                    End Select
                    ' The receiver point lies along the drawn azimuth, offset horizontally by
                    ' cos(elevation)/10 and in altitude by 11.1317*sin(elevation), so the pointing
                    ' vector below follows the drawn angles. For example, elevation 90 gives no
                    ' horizontal offset and +11.1317 altitude.
                    RXTemp.Longitude = TXTemp.Longitude + Math.Sin(TXTemp.Azimuth / (180 / Math.PI)) * Math.Cos(TXTemp.Elevation / (180 / Math.PI)) / 10
                    RXTemp.Latitude = TXTemp.Latitude + Math.Cos(TXTemp.Azimuth / (180 / Math.PI)) * Math.Cos(TXTemp.Elevation / (180 / Math.PI)) / 10
                    RXTemp.Altitude = TXTemp.Altitude + 11.1317 * Math.Sin(TXTemp.Elevation / (180 / Math.PI))
                Case "MOBILE"
                    ' Mobile stations all point straight up, with azimuth 0 and elevation 90.
                    TXTemp.Azimuth = 0
                    TXTemp.Elevation = 90
                    RXTemp.Longitude = TXTemp.Longitude + Math.Sin(TXTemp.Azimuth / (180 / Math.PI)) * Math.Cos(TXTemp.Elevation / (180 / Math.PI)) / 10
                    RXTemp.Latitude = TXTemp.Latitude + Math.Cos(TXTemp.Azimuth / (180 / Math.PI)) * Math.Cos(TXTemp.Elevation / (180 / Math.PI)) / 10
                    RXTemp.Altitude = TXTemp.Altitude + 11.1317 * Math.Sin(TXTemp.Elevation / (180 / Math.PI))
                ' HAPS stations all point at the receiver coordinates given in the row.
                Case "HAPS"
                    RXTemp.Longitude = DBLParameterToDBL(LinkRow, "RXLongitude")
                    RXTemp.Latitude = DBLParameterToDBL(LinkRow, "RXLatitude")
                    RXTemp.Altitude = DBLParameterToDBL(LinkRow, "RXAltitude")
                    TXTemp.Azimuth = 0
                    TXTemp.Elevation = 0
            End Select
            ' This converter takes a radius rather than an altitude, so the 6378.1366 km Earth
            ' radius is added here; ImportStations subtracts it again.
            ConvertLonLatXYZ(TXTemp.Altitude + 6378.1366, TXTemp.Longitude, TXTemp.Latitude, TXTemp.Position)
            ConvertLonLatXYZ(RXTemp.Altitude + 6378.1366, RXTemp.Longitude, RXTemp.Latitude, RXTemp.Position)
            ' Running sums used for the mean site and mean receiver point after the loop.
            MeanLongitudeTX = MeanLongitudeTX + TXTemp.Longitude
            MeanLatitudeTX = MeanLatitudeTX + TXTemp.Latitude
            MeanAltitudeTX = MeanAltitudeTX + TXTemp.Altitude
            MeanLongitudeRX = MeanLongitudeRX + RXTemp.Longitude
            MeanLatitudeRX = MeanLatitudeRX + RXTemp.Latitude
            MeanAltitudeRX = MeanAltitudeRX + RXTemp.Altitude
            ' Each station gets its own antenna from the row, pointed along the unit vector from
            ' its site to its receiver point.
            TXTemp.AntennaObj = New AntennaCls(LinkRow, "TX")
            TXTemp.AntennaObj.Pointing = Normalize(VecDiff(RXTemp.Position, TXTemp.Position))
            ' The modulation object is shared by reference with this parent and the scalar
            ' settings are copied. IFIC is forced off, and each child then derives its own
            ' bandwidth and PFD values.
            TXTemp.ModulationObj = ModulationObj
            TXTemp.TXPower = TXPower
            TXTemp.Frequency = Frequency
            TXTemp.SymbolRate = SymbolRate
            TXTemp.PolarisationLoss = PolarisationLoss
            TXTemp.EnvAttenuation = EnvAttenuation
            TXTemp.VcmAcmMode = VcmAcmMode
            TXTemp.TransmContinuos = TransmContinuos
            TXTemp.ButterWorth = ButterWorth
            TXTemp.ButterWorthOrder = ButterWorthOrder
            TXTemp.ButterWorthFrequency = ButterWorthFrequency
            TXTemp.IFICflag = False
            TXTemp.SetDataBandwidth()
            TXTemp.SetPFDLimit()
            TXTemp.AntennaObj.SetFrequency(TXTemp.Frequency)
            MultipleStations.Add(TXTemp)
            ' Writes one line per station: the index, then TX x, y, z and RX x, y, z, in en-US
            ' number format so decimals use a point and never clash with the comma separator.
            StationFile.WriteLine((i + 1).ToString + " , " + TXTemp.Position(0).ToString(culture_enUS) + " , " + TXTemp.Position(1).ToString(culture_enUS) + " , " + TXTemp.Position(2).ToString(culture_enUS) + " , " + RXTemp.Position(0).ToString(culture_enUS) + " , " + RXTemp.Position(1).ToString(culture_enUS) + " , " + RXTemp.Position(2).ToString(culture_enUS))
            ElevAzimFile.WriteLine((i + 1).ToString + " , " + TXTemp.Azimuth.ToString(culture_enUS) + " , " + TXTemp.Elevation.ToString(culture_enUS))
        Next
        StationFile.Close()
        ElevAzimFile.Close()
        ' This object takes the average station site as its own position; with NumberOfStations 0,
        ' these divisions give NaN.
        Longitude = MeanLongitudeTX / NumberOfStations
        Latitude = MeanLatitudeTX / NumberOfStations
        Altitude = MeanAltitudeTX / NumberOfStations
        ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
        Dim MeanLongitudeRXtemp As Double = MeanLongitudeRX / NumberOfStations
        Dim MeanLatitudeRXtemp As Double = MeanLatitudeRX / NumberOfStations
        ' FakeRXPosition becomes the average receiver point.
        ConvertEarthlonlatXYZ(MeanAltitudeRX / NumberOfStations, MeanLongitudeRXtemp, MeanLatitudeRXtemp, FakeRXPosition)
        StationMap.Dispose()
    End Sub
    ''' <summary>
    ''' Rebuilds MultipleStations from a _Stations file in the GenerateStations layout instead of
    ''' drawing random sites. Azimuth and elevation are not stored in that file, so the children
    ''' keep their defaults.
    ''' </summary>
    Public Sub ImportStations()
        Dim StationMap As StationsMap
        Dim MeanLongitudeTX As Double = 0
        Dim MeanLatitudeTX As Double = 0
        Dim MeanAltitudeTX As Double = 0
        Dim MeanLongitudeRX As Double = 0
        Dim MeanLatitudeRX As Double = 0
        Dim MeanAltitudeRX As Double = 0
        StationMap = New StationsMap()
        StationMap.initDisplay()
        MultipleStations = New List(Of TransmitterCls)
        ' On each line the first field, the index, is ignored, and fields 1 to 6 hold the TX and
        ' RX coordinates.
        Dim StationFile As New StreamReader(PlayerID & "_Stations.txt")
        Dim StationsTemp() As String
        Do While StationFile.Peek <> -1
            Dim textline As String = StationFile.ReadLine()
            Dim TXTemp As New TransmitterCls
            Dim RXTemp As New PlayerCls
            TXTemp.Altitude = AltitudeStations
            StationsTemp = Split(textline, ",")
            TXTemp.Position(0) = Double.Parse(StationsTemp(1), culture_enUS)
            TXTemp.Position(1) = Double.Parse(StationsTemp(2), culture_enUS)
            TXTemp.Position(2) = Double.Parse(StationsTemp(3), culture_enUS)
            RXTemp.Position(0) = Double.Parse(StationsTemp(4), culture_enUS)
            RXTemp.Position(1) = Double.Parse(StationsTemp(5), culture_enUS)
            RXTemp.Position(2) = Double.Parse(StationsTemp(6), culture_enUS)
            Dim radius As Double
            ' Longitude and latitude come back from the stored vector, and altitude is the
            ' returned radius minus the Earth radius.
            ConvertXYZLonLat(RXTemp.Position, radius, RXTemp.Longitude, RXTemp.Latitude)
            RXTemp.Altitude = radius - 6378.1366
            ConvertXYZLonLat(TXTemp.Position, radius, TXTemp.Longitude, TXTemp.Latitude)
            TXTemp.Altitude = radius - 6378.1366
            MeanLongitudeTX = MeanLongitudeTX + TXTemp.Longitude
            MeanLatitudeTX = MeanLatitudeTX + TXTemp.Latitude
            MeanAltitudeTX = MeanAltitudeTX + TXTemp.Altitude
            MeanLongitudeRX = MeanLongitudeRX + RXTemp.Longitude
            MeanLatitudeRX = MeanLatitudeRX + RXTemp.Latitude
            MeanAltitudeRX = MeanAltitudeRX + RXTemp.Altitude
            ' Each child is set up exactly as in GenerateStations, with its antenna pointed from
            ' its site to its receiver point.
            TXTemp.AntennaObj = New AntennaCls(LinkRow, "TX")
            TXTemp.AntennaObj.Pointing = Normalize(VecDiff(RXTemp.Position, TXTemp.Position))
            TXTemp.ModulationObj = ModulationObj
            TXTemp.TXPower = TXPower
            TXTemp.Frequency = Frequency
            TXTemp.SymbolRate = SymbolRate
            TXTemp.PolarisationLoss = PolarisationLoss
            TXTemp.EnvAttenuation = EnvAttenuation
            TXTemp.VcmAcmMode = VcmAcmMode
            TXTemp.TransmContinuos = TransmContinuos
            TXTemp.ButterWorth = ButterWorth
            TXTemp.ButterWorthOrder = ButterWorthOrder
            TXTemp.ButterWorthFrequency = ButterWorthFrequency
            TXTemp.IFICflag = False
            TXTemp.SetDataBandwidth()
            TXTemp.SetPFDLimit()
            TXTemp.AntennaObj.SetFrequency(TXTemp.Frequency)
            MultipleStations.Add(TXTemp)
        Loop
        StationFile.Close()
        ' These averages divide by NumberOfStations from the row, not by the number of lines read,
        ' so the two must match for them to be means.
        Longitude = MeanLongitudeTX / NumberOfStations
        Latitude = MeanLatitudeTX / NumberOfStations
        Altitude = MeanAltitudeTX / NumberOfStations
        ConvertEarthlonlatXYZ(Altitude, Longitude, Latitude, Position)
        Dim MeanLongitudeRXtemp As Double = MeanLongitudeRX / NumberOfStations
        Dim MeanLatitudeRXtemp As Double = MeanLatitudeRX / NumberOfStations
        ConvertEarthlonlatXYZ(MeanAltitudeRX / NumberOfStations, MeanLongitudeRXtemp, MeanLatitudeRXtemp, FakeRXPosition)
        StationMap.Dispose()
    End Sub
    ''' <summary>
    ''' Walks all ten slots and takes the gain of the first non-zero threshold that angle does not
    ''' exceed. An angle at or below 0, or above every threshold, leaves the previous gain in place.
    ''' For example, with thresholds 2 and 5 and gains 40 and 35, angle 3 gives 35 and angle 1 gives
    ''' 40.
    ''' </summary>
    Public Sub UpdateVcmAcmGain(angle As Double)
        If VcmAcmMode = True Then
            Dim GainFound As Boolean = False
            Dim i As Integer = 0
            Do
                ' A zero slot is skipped rather than ending the search, and GainFound stops later
                ' slots from overriding the first match.
                If VcmAcmAngle(i) <> 0 And Not GainFound Then
                    If angle > 0 And angle <= VcmAcmAngle(i) Then
                        VcmAcmActualGain = VcmAcmGain(i)
                        GainFound = True
                    End If
                End If
                i = i + 1
            Loop Until i = 10
        Else
            VcmAcmActualGain = 0
        End If
    End Sub
    ''' <summary>
    ''' Parses semicolon-separated angle and gain lists into the ten slots: entries past the tenth
    ''' are dropped and missing ones become 0. The gain list is indexed by the angle count, so it
    ''' needs at least as many entries. When the row disables VCM/ACM, the arrays keep their earlier
    ''' contents.
    ''' </summary>
    Private Sub SetVcmAcm(ByVal linkRow As DataRow)
        Dim VcmAcmAngleStr As String
        Dim VcmAcmGainStr As String
        Dim VcmAcmAngleList As List(Of Double)
        Dim VcmAcmGainList As List(Of Double)
        If STRParameterToBOOLEAN(linkRow, "VcmAcmMode") Then
            VcmAcmMode = True
            VcmAcmAngleStr = STRParameterToString(linkRow, "VcmAcmAngle")
            VcmAcmGainStr = STRParameterToString(linkRow, "VcmAcmGain")
            VcmAcmAngleList = getDoubleList(VcmAcmAngleStr, ";"c)
            VcmAcmGainList = getDoubleList(VcmAcmGainStr, ";"c)
            For i = 0 To 9
                If i < VcmAcmAngleList.Count Then
                    VcmAcmAngle(i) = VcmAcmAngleList(i)
                    VcmAcmGain(i) = VcmAcmGainList(i)
                Else
                    VcmAcmAngle(i) = 0
                    VcmAcmGain(i) = 0
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Disposes each child station first, then this object's antenna, dynamics and modulation
    ''' objects. Each reference is cleared, so a second call skips them.
    ''' </summary>
    Public Sub Dispose()
        If MultipleStations IsNot Nothing Then
            For i = 0 To MultipleStations.Count - 1
                MultipleStations(i).Dispose()
                MultipleStations(i) = Nothing
            Next
            MultipleStations = Nothing
        End If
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
        Finalize()
    End Sub
End Class
