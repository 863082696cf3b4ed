''' <summary>
''' Propagates an orbiting satellite and converts between orbital elements, Earth-rotation angles
''' and coordinate frames. PropagateSatellite advances secularly perturbed Keplerian elements from a
''' DynamicsCls object, solves Kepler's equation, rotates the orbit into inertial coordinates and
''' then into Earth-fixed coordinates through ECItoECEF and getGreenwichEarthAngle. The conversion
''' helpers take longitude and latitude in degrees, convert them to radians with 57.2957795…, and
''' write into arrays the caller must size for indices 0 to 2. The remaining functions turn orbital
''' elements, times and angles from one form into another and keep no state of their own.
''' </summary>
Module DynamicPropagationModule

    ''' <summary>
    ''' Angles here are already in radians, and Time must use the same unit as RevolutionTime. The
    ''' result is Earth-fixed because the longitude is shifted by the rotation angle, not because
    ''' the vector is rotated.
    ''' </summary>
    Public Sub OrbitLocation_old(ByVal Time As Double, _
          ByVal EarthRotationAngle As Double, _
          ByVal OblatenessFactor As Double, _
          ByVal RevolutionTime As Double, _
          ByVal SemiMajorAxis As Double, _
          ByVal Eccentricity As Double, _
          ByVal Inclination As Double, _
          ByVal LongAscNode As Double, _
          ByVal PerigeeArg As Double, _
          ByVal MeanAnom0 As Double, ByRef VSat() As Double ' Satellite coordinates: logitude, latitude, altitude
          )

        Dim Omg As Double  ' longitude at the node
        Dim omega As Double ' argument of perigree at the given time
        Dim M As Double ' mean anomaly in RADIANS
        Dim E0 As Double ' eccentric anomaly (first approach)
        Dim E1 As Double ' eccentric anomaly 
        Dim v As Double ' true anomaly at t given

        Dim Rp As Double ' orbital radious
        Dim PosVec(3) As Double ' position vector

        ' The node drifts by -OblatenessFactor·cos(i) per unit time and the perigee by
        ' OblatenessFactor·(2.5cos²i - 0.5). At i = 90° the node stays fixed.
        Omg = LongAscNode - OblatenessFactor * Math.Cos(Inclination) * Time
        omega = PerigeeArg + OblatenessFactor * (2.5 * (Math.Cos(Inclination)) ^ 2 - 0.5) * Time
        M = MeanAnom0 + 2 * Math.PI * Time / RevolutionTime
        ' Int rounds toward minus infinity, so a negative M also lands in [0, 2π).
        M = M - Int(M / (2 * Math.PI)) * (2 * Math.PI)

        ' calculation of eccentric anomaly ( take care with units)
        E1 = M
        Do
            E0 = E1
            ' Newton step for E - e·sinE = M, starting from E = M.
            E1 = E0 + (M + Eccentricity * Math.Sin(E0) - E0) / (1.0 - Eccentricity * Math.Cos(E0))
        Loop Until (Math.Abs(E1 - E0)) < 0.00001

        ' generalized computation of eccentric anomaly
        If M <= Math.PI Then
            ' Acos only returns [0, π], so the half of the orbit is chosen from M. For M ≤ π the
            ' satellite is on the outbound half.
            v = Math.Acos((Math.Cos(E1) - Eccentricity) / (1 - Eccentricity * Math.Cos(E1)))
        End If
        If M > Math.PI Then
            v = 2 * Math.PI - Math.Acos((Math.Cos(E1) - Eccentricity) / (1 - Eccentricity * Math.Cos(E1)))
        End If
        Rp = SemiMajorAxis * (1 - Eccentricity * Math.Cos(E1))
        ' Rotates the in-plane position (argument of latitude v+omega) by the inclination and the
        ' node longitude.
        PosVec(0) = Rp * (Math.Cos(v + omega) * Math.Cos(Omg) - Math.Sin(v + omega) * Math.Sin(Omg) * Math.Cos(Inclination))
        PosVec(1) = Rp * (Math.Cos(v + omega) * Math.Sin(Omg) + Math.Sin(v + omega) * Math.Cos(Omg) * Math.Cos(Inclination))
        PosVec(2) = Rp * Math.Sin(v + omega) * Math.Sin(Inclination)


        Dim SatRadius As Double, SatLongitude As Double, SatLatitude As Double
        ConvertXYZLonLat(PosVec, SatRadius, SatLongitude, SatLatitude)
        ' 0.004178074 equals 360.985647366286/86400, the daily rotation coefficient expressed per
        ' second, so Time is taken as seconds at this point.
        SatLongitude = SatLongitude - EarthRotationAngle - 0.004178074 * Time

        'check angles
        If SatLongitude < -72000.0 Then SatLongitude = SatLongitude + 72000.0
        If SatLongitude < -72000.0 Then SatLongitude = SatLongitude + 72000.0
        If SatLongitude < -72000.0 Then SatLongitude = SatLongitude + 72000.0
        ' convert coordinates
        ConvertLonLatXYZ(SatRadius, SatLongitude, SatLatitude, VSat)

    End Sub

    ''' <summary>
    ''' The DynamicsObj angles are in degrees, and the time used is Time + OrbitTimeOffset. SAT_ECEF
    ''' is replaced by the new three-element array that ECItoECEF returns.
    ''' </summary>
    Public Sub PropagateSatellite(ByVal Time As Double, _
                                  ByVal DynamicsObj As DynamicsCls, _
                                  ByRef SAT_ECEF() As Double)

        Dim Omg As Double  ' longitude at the node
        Dim omega As Double ' argument of perigree at the given time
        Dim Mi As Double ' mean anomaly in RADIANS
        Dim E0 As Double ' eccentric anomaly (first approach)
        Dim E1 As Double ' eccentric anomaly 
        Dim v As Double ' true anomaly at t given

        Dim Rp As Double ' orbital radious
        Dim Rad_POS_Vec(2) As Double ' position vector
        ' compute pointing at time t

        Omg = DynamicsObj.RightAscension / 57.29577951308232 - DynamicsObj.OblatenessFactor * Math.Cos(DynamicsObj.Inclination / 57.29577951308232) * (Time + DynamicsObj.OrbitTimeOffset)
        omega = DynamicsObj.PerigeeArgument / 57.29577951308232 + DynamicsObj.OblatenessFactor * (2.5 * (Math.Cos(DynamicsObj.Inclination / 57.29577951308232)) ^ 2! - 0.5) * (Time + DynamicsObj.OrbitTimeOffset)
        Mi = DynamicsObj.MeanAnomaly / 57.29577951308232 + 2 * Math.PI * (Time + DynamicsObj.OrbitTimeOffset) / DynamicsObj.RevolutionTimeSeconds

        ' Adds the secular drift of the mean anomaly, scaled by √(1-e²)·(3cos²i - 1)/2.
        Mi = Mi + 0.5 * DynamicsObj.OblatenessFactor * Math.Sqrt(1 - (DynamicsObj.Eccentricity) ^ 2!) * (3.0 * (Math.Cos(DynamicsObj.Inclination / 57.29577951308232)) ^ 2 - 1.0) * (Time + DynamicsObj.OrbitTimeOffset)


        ' Wraps Mi into [0, 2π) so that the Mi > π test below picks the correct half orbit.
        Mi = Mi - Int(Mi / (2 * Math.PI)) * (2 * Math.PI)

        ' calculation of eccentric anomaly ( take care with units)
        E1 = Mi
        Do
            E0 = E1
            ' Iterates until successive estimates differ by less than 1e-5 rad.
            E1 = E0 + (Mi + DynamicsObj.Eccentricity * Math.Sin(E0) - E0) / (1.0 - DynamicsObj.Eccentricity * Math.Cos(E0))
        Loop Until (Math.Abs(E1 - E0)) < 0.00001

        ' generalized computation of eccentric anomaly
        If Mi <= Math.PI Then
            v = Math.Acos((Math.Cos(E1) - DynamicsObj.Eccentricity) / (1 - DynamicsObj.Eccentricity * Math.Cos(E1)))
        End If
        If Mi > Math.PI Then
            v = 2 * Math.PI - Math.Acos((Math.Cos(E1) - DynamicsObj.Eccentricity) / (1 - DynamicsObj.Eccentricity * Math.Cos(E1)))
        End If

        Rp = DynamicsObj.SemiMajorAxis * (1 - DynamicsObj.Eccentricity * Math.Cos(E1))
        Rad_POS_Vec(0) = Rp * (Math.Cos(v + omega) * Math.Cos(Omg) - Math.Sin(v + omega) * Math.Sin(Omg) * Math.Cos(DynamicsObj.Inclination / 57.29577951308232))
        Rad_POS_Vec(1) = Rp * (Math.Cos(v + omega) * Math.Sin(Omg) + Math.Sin(v + omega) * Math.Cos(Omg) * Math.Cos(DynamicsObj.Inclination / 57.29577951308232))
        Rad_POS_Vec(2) = Rp * Math.Sin(v + omega) * Math.Sin(DynamicsObj.Inclination / 57.29577951308232)

        ' Only Time, not OrbitTimeOffset, advances the Earth rotation angle.
        SAT_ECEF = ECItoECEF(DynamicsObj.InitialSimulationJ2000, Time, Rad_POS_Vec)

    End Sub

    ''' <summary>
    ''' Whole days come from the date set to 12:00, and the time of day counts relative to 12:00.
    ''' For example, 2000-01-02 18:00:00 gives 1 day plus 21600/86400, so 1.25. A time of 06:00 on
    ''' the same date gives 0.75.
    ''' </summary>
    Public Function getJ2000Offset(ByVal EpochDateTime As Date) As Double
        Dim J2000Epoch As Date = Date.ParseExact("01/01/2000 12:00:00", "MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
        Dim J2000EpochToday As New Date(J2000Epoch.Year, J2000Epoch.Month, J2000Epoch.Day, EpochDateTime.Hour, EpochDateTime.Minute, EpochDateTime.Second)
        Dim InputDateToday As New Date(EpochDateTime.Year, EpochDateTime.Month, EpochDateTime.Day, J2000Epoch.Hour, J2000Epoch.Minute, J2000Epoch.Second)
        Dim DaysToAdd As Double
        Dim TimeToAdd As Double
        DaysToAdd = DateDiff("d", J2000Epoch, InputDateToday)
        TimeToAdd = DateDiff("s", J2000Epoch, J2000EpochToday)
        getJ2000Offset = DaysToAdd + TimeToAdd / 86400
    End Function
    Public Function getGreenwichEarthAngle(ByVal J2000offset As Double) As Double
        ' Returns degrees without wrapping. The linear rate is 360·366.2421871/365.2421871 ≈
        ' 360.9856 degrees per day, and an offset of 0 gives 280.460618375.
        getGreenwichEarthAngle = 280.460618375 + ((360.0 * 366.2421871) / 365.2421871) * J2000offset + 2.9078812805324E-13 * J2000offset ^ 2 - 5.30163438080301E-22 * J2000offset ^ 3
    End Function
    Public Function getOLDGreenwichEarthAngle(ByVal J2000offset As Double, ByVal time As Double) As Double
        Dim tmpValue As Double
        ' Whole days advance at 0.9856 degrees per day and the day fraction at 360.9856 degrees
        ' per day.
        tmpValue = 99.96779469 + 0.985647366286 * Math.Floor(J2000offset) + (360.985647366286) * (J2000offset - Math.Floor(J2000offset)) + 0.29079 * J2000offset ^ 2 * 1.0E-12
        ' The value is wrapped to [0, 360) before the per-second term is added, so the result can
        ' exceed 360.
        getOLDGreenwichEarthAngle = tmpValue - Math.Floor((tmpValue / 360)) * 360 + 0.004178074 * time
    End Function
    Public Function ECItoECEF(ByVal InitialJ2000offset As Double, ByVal Time As Double, ByVal SAT_ECI() As Double) As Double()
        Dim rotationAngle As Double
        Dim SAT_ECEF(2) As Double
        ' Time is in seconds and is converted to days before it is added to the epoch offset. The
        ' sine and cosine below make wrapping the angle unnecessary.
        rotationAngle = getGreenwichEarthAngle(InitialJ2000offset + Time / 86400) / 57.29577951308232
        ' Rotates about z by minus the Earth angle, so an inertial point on +x at angle 90° maps
        ' to -y.
        SAT_ECEF(0) = Math.Cos(rotationAngle) * SAT_ECI(0) + Math.Sin(rotationAngle) * SAT_ECI(1)
        SAT_ECEF(1) = -Math.Sin(rotationAngle) * SAT_ECI(0) + Math.Cos(rotationAngle) * SAT_ECI(1)
        SAT_ECEF(2) = SAT_ECI(2)
        ECItoECEF = SAT_ECEF
    End Function
    Public Sub ConvertEarthlonlatXYZ(ByVal Altitude As Double,
                          ByVal Lon As Double,
                          ByVal Lat As Double,
                          ByRef V() As Double)
        Dim RE2 As Double
        ' RE2 is the prime-vertical radius of an ellipsoid, which grows with |Lat|.
        RE2 = 6378.1366 / Math.Sqrt(1.0 - 0.00669438499958795 * Math.Sin(Lat / 57.29577951308232) * Math.Sin(Lat / 57.29577951308232))
        V(0) = (RE2 + Altitude) * Math.Cos(Lon / 57.29577951308232) * Math.Cos(Lat / 57.29577951308232)
        V(1) = (RE2 + Altitude) * Math.Sin(Lon / 57.29577951308232) * Math.Cos(Lat / 57.29577951308232)
        ' 0.993305615000412 is 1 - 0.00669438499958795, so z lies on the same ellipsoid as RE2.
        V(2) = (0.993305615000412 * RE2 + Altitude) * Math.Sin(Lat / 57.29577951308232)

    End Sub
    Public Sub ConvertLonLatXYZ(ByVal R As Double,
                          ByVal Lon As Double,
                          ByVal Lat As Double,
                          ByRef V() As Double)

        ' Spherical conversion. R is the distance from the centre, not an altitude.
        V(0) = R * Math.Cos(Lon / 57.29577951308232) * Math.Cos(Lat / 57.29577951308232)
        V(1) = R * Math.Sin(Lon / 57.29577951308232) * Math.Cos(Lat / 57.29577951308232)
        V(2) = R * Math.Sin(Lat / 57.29577951308232)
    End Sub
    Public Sub ConvertXYZLonLat(ByVal V() As Double, ByRef R As Double, ByRef Lon As Double, ByRef Lat As Double)
        Dim a As Double
        Dim b As Double

        R = GetNorm(V)
        ' Near the z axis longitude is undefined. Only R and Lat are set there, to ±90, and Lon
        ' keeps the caller's value.
        If (V(0) ^ 2.0 + V(1) ^ 2.0) < 0.0000001 Then
            If V(2) > 0.0 Then
                Lat = 90
            Else
                Lat = -90.0
            End If
            Exit Sub
        End If

        a = V(1) / Math.Sqrt(V(0) ^ 2.0 + V(1) ^ 2.0)
        ' Asin gives a value in [-90, 90]. The two lines below move it into the half-plane x < 0.
        ' For example, (-1, 1, 0) gives 45 → 135, and (-1, -1, 0) gives -45 → -135.
        Lon = 57.29577951308232 * Math.Asin(a)
        If V(0) < 0.0 And V(1) < 0.0 Then Lon = -180.0 - Lon
        If V(0) < 0.0 And V(1) > 0.0 Then Lon = 180.0 - Lon
        b = V(2) / R
        ' 90 - acos(z/R) equals asin(z/R), the latitude measured from the equator.
        Lat = 90.0 - 57.29577951308232 * Math.Acos(b)
    End Sub
    Public Function GetStartEarthRotationAngle(ByVal EpochDateTime As Date) As Double
        ' Unlike getJ2000Offset, this epoch is at midnight, so TimeToAdd is just the seconds since
        ' midnight of the input.
        Dim J2000Epoch As Date = Date.ParseExact("01/01/2000 00:00:00", "MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
        Dim J2000EpochToday As New Date(J2000Epoch.Year, J2000Epoch.Month, J2000Epoch.Day, EpochDateTime.Hour, EpochDateTime.Minute, EpochDateTime.Second)
        Dim InputDateToday As New Date(EpochDateTime.Year, EpochDateTime.Month, EpochDateTime.Day, J2000Epoch.Hour, J2000Epoch.Minute, J2000Epoch.Second)
        Dim DaysToAdd As Double
        Dim TimeToAdd As Double
        Dim timeinDays As Double
        Dim RotationAngle As Double
        DaysToAdd = DateDiff("d", J2000Epoch, InputDateToday)
        TimeToAdd = DateDiff("s", J2000Epoch, J2000EpochToday)
        timeinDays = DaysToAdd + TimeToAdd / 86400
        ' Whole days add 0.9856 degrees each, the seconds of the day add at 360.9856 degrees per
        ' day, and a small quadratic term is included.
        RotationAngle = 99.96779469 + 0.985647366286 * DaysToAdd + 360.985647366286 * TimeToAdd / 86400 + 0.29079 * timeinDays * timeinDays * 1.0E-12
        ' Subtracts 360 until the angle is below 360.
        Do Until RotationAngle < 360
            RotationAngle = RotationAngle - 360
        Loop
        GetStartEarthRotationAngle = RotationAngle
    End Function
    Public Sub CalculateRealSatelliteAltitude(ByVal V() As Double, _
                                              ByVal Lon As Double, _
                                              ByVal Lat As Double, _
                                              ByRef Alt As Double)

        Dim RE2 As Double
        Dim SatVector(3) As Double
        Dim ToSat As Double
        ' Builds the ellipsoid surface point below Lon and Lat, as ConvertEarthlonlatXYZ does with
        ' zero altitude.
        RE2 = 6378.1366 / Math.Sqrt(1.0 - 0.00669438499958795 * Math.Sin(Lat / 57.29577951308232) * Math.Sin(Lat / 57.29577951308232))
        SatVector(0) = RE2 * Math.Cos(Lon / 57.29577951308232) * Math.Cos(Lat / 57.29577951308232)
        SatVector(1) = RE2 * Math.Sin(Lon / 57.29577951308232) * Math.Cos(Lat / 57.29577951308232)
        SatVector(2) = 0.993305615000412 * RE2 * Math.Sin(Lat / 57.29577951308232)

        ' Alt is the straight-line distance from V to that surface point, not a height along the
        ' radius.
        ToSat = GetNorm(VecDiff(V, SatVector))
        Alt = ToSat

    End Sub
    Public Function getDateTime(ByVal EpochDate As Date, ByVal EpochTime As Date) As Date
        ' Combines the calendar date of EpochDate with the hour, minute and second of EpochTime.
        ' Fractions of a second are dropped.
        getDateTime = New Date(EpochDate.Year, EpochDate.Date.Month, EpochDate.Day, EpochTime.Hour, EpochTime.Minute, EpochTime.Second)
    End Function
    Public Function ComputeApogee(ByVal SemiMajorAxis As Double, ByVal Eccentricity As Double) As Double
        ' Apogee altitude above the equatorial radius. For example, a = 7000 and e = 0.01 give
        ' 7070 - 6378.1366 = 691.8634.
        ComputeApogee = SemiMajorAxis * (1 + Eccentricity) - 6378.1366
    End Function
    Public Function ComputePerigee(ByVal SemiMajorAxis As Double, ByVal Eccentricity As Double) As Double
        ComputePerigee = SemiMajorAxis * (1 - Eccentricity) - 6378.1366
    End Function
    Public Function ComputeRevolutionTime(ByVal SemiMajorAxis As Double) As Double
        ' The period grows as a^1.5. For example, a = 7000 gives √(3.43e11/398600.4418)·2π ≈
        ' 5828.5 s.
        ComputeRevolutionTime = Math.Sqrt(SemiMajorAxis ^ 3 / 398600.4418) * 2 * Math.PI
    End Function
    Public Function ComputeSemiMajorAxis(ByVal Apogee As Double, ByVal Perigee As Double) As Double
        ' Inverse of the apogee and perigee functions. Altitudes of 691.8634 and 551.8634 give
        ' back a = 7000.
        ComputeSemiMajorAxis = 6378.1366 + (Apogee + Perigee) / 2
    End Function
    Public Function ComputeEccentricity(ByVal Apogee As Double, ByVal SemiMajorAxis As Double) As Double
        ' (691.8634 + 6378.1366)/7000 - 1 = 0.01, which matches the ComputeApogee example.
        ComputeEccentricity = (Apogee + 6378.1366) / SemiMajorAxis - 1
    End Function
    Public Function ComputeMeanAnomaly(ByVal TrueAnomalyRad As Double, ByVal Eccentricity As Double) As Double
        Dim tmp As Double
        ' Converts the true anomaly to the eccentric anomaly with the half-angle formula. Atan
        ' limits the result to (-π, π), so a true anomaly above π gives a negative mean anomaly.
        tmp = 2 * Math.Atan(Math.Sqrt((1 - Eccentricity) / (1 + Eccentricity)) * Math.Tan(TrueAnomalyRad / 2))
        ' Kepler's equation M = E - e·sinE. With e = 0, M equals the true anomaly.
        ComputeMeanAnomaly = tmp - Eccentricity * Math.Sin(tmp)
    End Function
    Public Function ComputeTrueAnomaly(ByVal Eccentricity As Double, ByVal MeanAnomRad As Double) As Double
        Dim M As Double
        Dim E0 As Double ' eccentric anomaly (first approach)
        Dim E1 As Double ' eccentric anomaly 
        Dim TrueAnomaly As Double
        M = MeanAnomRad
        ' With e = 1, the denominator 1 - e·cosE would reach zero at cosE = 1, so e is held just
        ' below 1.
        If Eccentricity = 1.0 Then Eccentricity = 0.999999
        ' calculation of eccentric anomaly ( take care with units)
        E1 = M
        Dim intermedstep As Boolean = True
        Dim ww As Integer = 0
        Do

            E0 = E1
            E1 = E0 + (M + Eccentricity * Math.Sin(E0) - E0) / (1.0 - Eccentricity * Math.Cos(E0))
            If Math.Abs(E1 - E0) < 0.0001 Then intermedstep = False
            ww = ww + 1
            ' After 10000 steps the loop stops with a message, and the last E1 is still used
            ' below.
            If ww = 10000 Then
                intermedstep = False
                MsgBox("True Anomaly computation failed. Please check orbit parameters.")
            End If
        Loop While intermedstep = True

        ' generalized computation of eccentric anomaly
        If M > -2 * Math.PI And M < -Math.PI Then
            TrueAnomaly = (-2 * Math.PI) + Math.Acos((Math.Cos(E1) - Eccentricity) / (1 - Eccentricity * Math.Cos(E1)))
        ElseIf M < 0 Then
            TrueAnomaly = -Math.Acos((Math.Cos(E1) - Eccentricity) / (1 - Eccentricity * Math.Cos(E1)))
        ElseIf M < Math.PI Then
            TrueAnomaly = Math.Acos((Math.Cos(E1) - Eccentricity) / (1 - Eccentricity * Math.Cos(E1)))
        Else
            TrueAnomaly = 2 * Math.PI - Math.Acos((Math.Cos(E1) - Eccentricity) / (1 - Eccentricity * Math.Cos(E1)))
        End If

        ComputeTrueAnomaly = TrueAnomaly
    End Function
    Public Function GetSSORAAN(ByVal ReferenceEpoch As Date, ByVal MLTANtime As Date) As Double
        ' -999 is what the caller gets if anything in the block throws.
        GetSSORAAN = -999
        Try
            ' Local time of the ascending node in decimal hours, so 10:30:00 gives 10.5.
            Dim tmpmlt As Double = MLTANtime.Second / 3600 + MLTANtime.Minute / 60 + MLTANtime.Hour
            Dim iDay As Integer = ReferenceEpoch.Day
            Dim iMonth As Integer = ReferenceEpoch.Month
            Dim iYear As Integer = ReferenceEpoch.Year
            Dim iHour As Integer = ReferenceEpoch.Hour
            Dim iMinute As Integer = ReferenceEpoch.Minute
            Dim iSecond As Integer = ReferenceEpoch.Second
            ' Fraction of the day elapsed, so 18:00:00 gives 0.75.
            Dim tmpsecinday As Double = (60 * 60 * iHour + 60 * iMinute + iSecond) / (60 * 60 * 24)
            Dim tmpJ As Double
            Dim tmpJ2000 As Double
            Dim sdate As Double
            Dim tmp_GMST As Double
            ' Floor((iMonth+9)/12) is 1 for March to December and 0 for January and February,
            ' which corrects the day count for the months before the leap day.
            tmpJ = (367 * iYear - Math.Floor(7 * (iYear + Math.Floor((iMonth + 9) / 12)) / 4) + Math.Floor(275 * iMonth / 9) + iDay) + 1721013.5 + tmpsecinday - 2415020
            ' Divides the day count by 36525, giving Julian centuries.
            tmpJ2000 = tmpJ / 36525
            sdate = (67125.836 + 8640184.542 * tmpJ2000 + 0.0929 * tmpJ2000 ^ 2) / 3600
            ' Wraps the sidereal time, in hours, into [0, 24).
            tmp_GMST = sdate - Math.Floor(sdate / 24) * 24
            ' Right ascension of the node: hours are turned into degrees at 15 per hour and the
            ' offset of the node time from noon is added. For example, GMST 6 h and MLTAN 10.5
            ' give 90 - 22.5 = 67.5.
            GetSSORAAN = (tmp_GMST * 15) + (15 * (tmpmlt - 12))
            ' Wraps into [0, 360), so -30 becomes 330.
            GetSSORAAN = GetSSORAAN - (Math.Floor(GetSSORAAN / 360) * 360)
        Catch ex As Exception

        End Try
    End Function

End Module
