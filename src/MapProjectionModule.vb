''' <summary>
''' Spherical-Earth geometry for a satellite link tool, always using a radius of 6378.1366 km. The
''' vector routines intersect rays from a satellite position with the sphere to find three things: a
''' beam's ground point, the outline of a cone's footprint, and the ring of ground points that see
''' the satellite at a fixed elevation. Each of these routines converts its points to longitude and
''' latitude with ConvertXYZLonLat. The remaining routines work only on latitude and longitude. They
''' integrate the area of a box in 0.0001-degree strips, invert that to find the upper latitude for
''' a wanted area, and step a point south or east until a haversine distance is reached.
''' </summary>
Module MapProjectionModule

    ''' <summary>
    ''' Casts a ray from PositionSat along S = BeamPosition − PositionSat and solves |P + λS|² = R²
    ''' for λ. The minus root gives the nearer, first-hit point. With a negative discriminant the
    ''' beam misses the sphere, and lon and lat keep the values the caller passed in.
    ''' </summary>
    Public Sub SensorBeamCentre(PositionSat() As Double, BeamPosition() As Double, ByRef lon As Double, ByRef lat As Double)
        Dim Hsat, tempa, tempb As Double
        Dim Ssat() As Double
        Dim Lambda As Double
        Dim PosIntersect(2) As Double
        Dim rad As Double
        Dim s As Double

        Hsat = 6378.1366 ^ 2

        ' A beam point exactly at the origin is moved 0.01 km along z; arrays share contents, so
        ' the caller's BeamPosition changes too.
        If BeamPosition(0) = 0 And BeamPosition(1) = 0 And BeamPosition(2) = 0 Then
            BeamPosition(2) = 0.01
        End If

        tempa = DotProduct(PositionSat, PositionSat)
        Ssat = VecDiff(BeamPosition, PositionSat)
        tempb = DotProduct(PositionSat, Ssat)

        s = DotProduct(Ssat, Ssat)

        If ((tempb / s) ^ 2 + (Hsat - tempa) / s) >= 0 Then
            ' Example: a satellite at (42164, 0, 0) aiming at the origin gives tempb/s ≈ −1 and a
            ' root ≈ 6378.1/42164 ≈ 0.151, so λ ≈ 0.849 and the hit lies at x ≈ 6378 km.
            Lambda = -tempb / s - Math.Sqrt((tempb / s) ^ 2 + (Hsat - tempa) / s)
            PosIntersect(0) = PositionSat(0) + Lambda * Ssat(0)
            PosIntersect(1) = PositionSat(1) + Lambda * Ssat(1)
            PosIntersect(2) = PositionSat(2) + Lambda * Ssat(2)

            ConvertXYZLonLat(PosIntersect, rad, lon, lat)

        End If

    End Sub

    ''' <summary>
    ''' Fills CoordinateContour, after re-dimensioning it, with 360 ground points, one per degree of
    ''' azimuth, from which the satellite is seen at Elevation degrees. Column 0 holds latitude and
    ''' column 1 holds longitude.
    ''' </summary>
    Public Sub CreateElevationsContour(Altitude As Double, Longitude As Double, Latitude As Double, Elevation As Double, ByRef CoordinateContour(,) As Double)
        Dim Lon, Lat As Double
        Dim Sat(2) As Double
        Dim Earth As Double = 6378.1366
        Dim p1(2) As Double
        Dim zvec(2) As Double
        Dim yvec(2) As Double
        Dim xvec(2) As Double
        Dim gamma, alpha, beta, R1 As Double
        Dim s, t As Double
        Dim rad As Double
        Dim AngleRad As Double

        If Longitude = 0 Then
            Longitude = 0.000001
        End If

        If Latitude = 0 Then
            Latitude = 0.000001
        End If

        ConvertLonLatXYZ(Altitude + Earth, Longitude, Latitude, Sat)

        'calculate the intersection point

        gamma = (Elevation + 90) / RadToDeg
        alpha = Math.Asin(Earth * Math.Sin(gamma) / GetNorm(Sat))
        beta = (90 - Elevation) / RadToDeg - alpha
        ' The ring is a small circle whose centre lies along Sat at Earth·cos(beta) and whose
        ' radius is Earth·sin(beta). zvec is that centre, and yvec and xvec become the two
        ' in-plane axes.
        R1 = Earth * Math.Cos(beta) / GetNorm(Sat)


        zvec(0) = R1 * Sat(0)
        zvec(1) = R1 * Sat(1)
        zvec(2) = R1 * Sat(2)
        'random vector 
        yvec(0) = 0
        ' (0, Sat(2), −Sat(1)) is perpendicular to Sat; it has zero length when Sat(1) and Sat(2)
        ' are both zero, and the scaling below then divides by zero.
        yvec(1) = Sat(2)
        yvec(2) = -Sat(1)

        s = Earth * Math.Sin(beta) / GetNorm(yvec)
        yvec(0) = yvec(0) * s
        yvec(1) = yvec(1) * s
        yvec(2) = yvec(2) * s

        xvec(0) = Sat(1) * yvec(2) - yvec(1) * Sat(2)
        xvec(1) = Sat(2) * yvec(0) - yvec(2) * Sat(0)
        xvec(2) = Sat(0) * yvec(1) - yvec(0) * Sat(1)
        t = Earth * Math.Sin(beta) / GetNorm(xvec)

        xvec(0) = xvec(0) * t
        xvec(1) = xvec(1) * t
        xvec(2) = xvec(2) * t
        ReDim CoordinateContour(359, 1)

        For Angle = 0 To 359

            AngleRad = Angle * (Math.PI / 180)
            p1(0) = zvec(0) + yvec(0) * Math.Cos(AngleRad) + xvec(0) * Math.Sin(AngleRad)
            p1(1) = zvec(1) + yvec(1) * Math.Cos(AngleRad) + xvec(1) * Math.Sin(AngleRad)
            p1(2) = zvec(2) + yvec(2) * Math.Cos(AngleRad) + xvec(2) * Math.Sin(AngleRad)


            ConvertXYZLonLat(p1, rad, Lon, Lat)
            CoordinateContour(Angle, 0) = Lat
            CoordinateContour(Angle, 1) = Lon
        Next

    End Sub

    ''' <summary>
    ''' Traces where a cone of half-angle ConeAngle degrees, with its apex at Svec, meets the
    ''' sphere. It appends the points to the caller's lists, which must exist and are not cleared.
    ''' The axis points toward Avec, or toward the centre when PointingToEC is True.
    ''' </summary>
    Public Sub AntennaFootprintComputation(Svec() As Double, Avec() As Double, ConeAngle As Double, PointingToEC As Boolean, ByRef LonFootprint As List(Of Double), ByRef LatFootprint As List(Of Double))
        Dim Target(2) As Double
        Dim L As Double
        Dim q(2) As Double
        Dim u(2) As Double
        Dim v(2) As Double


        Dim p1(2), p2(2) As Double
        Dim p3, p4 As Double
        Dim n1 As Double = GetNorm(Svec)
        Dim nA As Double = GetNorm(Avec)
        Dim n3 As Double
        Dim RadToDeg As Double = 180.0 / Math.PI
        Dim e As Double
        Dim x(2) As Double
        Dim W1(2), P01(2) As Double
        Dim xsi As Double

        Dim Lon1, Lat1, Lon2, Lat2 As Double
        Dim LonFp, LatFp As Double

        Dim cacb As Double
        Dim n2 As Double
        Dim p5 As Double
        Dim rad As Double
        Dim d0, d1, d2 As Double
        Dim positive As Boolean
        Dim Dcb() As Double
        Dim Da() As Double
        Dim Db() As Double
        Dim DaDcb() As Double
        Dim DbDcb() As Double
        Dim Pandb As Double
        Dim A As Double
        Dim d As Integer

        L = DotProduct(Avec, Avec)
        L = 6378.1366 ^ 2

        e = DotProduct(Svec, Svec)


        'step 1 get the intersection of the beam contour with the ellipsoid

        If p1(0) = 0 And p1(1) = 0 And p1(2) = 0 Then
            p1(2) = 0.01
        End If


        If PointingToEC = False Then
            ' pointing to target

            p3 = Math.Tan(ConeAngle / RadToDeg)

            p1 = VecDiff(Avec, Svec)
            p4 = GetNorm(p1)

            u = CrossProduct(Svec, Avec)

            ' u is perpendicular to Svec and Avec, and therefore to the axis p1. p2 and q are both
            ' scaled to |p1|·tan(ConeAngle), so every x = p1 + p2·sin + q·cos makes exactly
            ' ConeAngle with the axis.
            p2 = ScaleVector(u, (p4 / GetNorm(u) * p3))
            n3 = GetNorm(p2)
            v = CrossProduct(p1, p2)

            p5 = p4 / GetNorm(v) * p3
            q = ScaleVector(v, p5)
            n3 = GetNorm(q)

            'orientation from sensor in LonLAT
            ConvertXYZLonLat(Svec, rad, Lon1, Lat1)
            ConvertXYZLonLat(p1, rad, Lon2, Lat2)

            d0 = 0
            positive = False
            d1 = 0
            d = 0

            'starting in the direction of the beam center "point at target"
            For Phi = 0 To 359
                xsi = Phi * (Math.PI / 180)
                x(0) = p1(0) + p2(0) * Math.Sin(xsi) + q(0) * Math.Cos(xsi)
                x(1) = p1(1) + p2(1) * Math.Sin(xsi) + q(1) * Math.Cos(xsi)
                x(2) = p1(2) + p2(2) * Math.Sin(xsi) + q(2) * Math.Cos(xsi)

                'rotate the vector beam and compute the dot product
                ' and compute the distance

                cacb = DotProduct(Svec, x)
                n2 = DotProduct(x, x)
                d2 = d1
                ' d1 is the ray–sphere discriminant as in SensorBeamCentre; a non-negative value
                ' means this generator reaches the sphere.
                d1 = (cacb / n2) ^ 2 + (L - e) / n2

                ' if the norm symmetrical to 0 is smaller than the orientation 

                If Math.Abs(d1 + d2) < Math.Abs(d1 - d2) Then
                    If d0 < 1 Then
                        'orienatation to the earth centre
                        W1 = VecSum(Svec, ScaleVector(x, -cacb / n2))
                        d0 = 2
                    Else
                        P01 = VecSum(Svec, ScaleVector(x, -cacb / n2))
                    End If
                End If

                If d1 >= 0 Then


                    positive = True
                    p5 = -cacb / n2 - Math.Sqrt((cacb / n2) ^ 2 + (L - e) / n2)
                    ConvertXYZLonLat(VecSum(Svec, ScaleVector(x, p5)), rad, LonFp, LatFp)
                    LatFootprint.Add(LatFp)
                    LonFootprint.Add(LonFp)

                End If

            Next
            'for the results for the different scenarios

            If Not (positive = True And d0 = 0) Then
                If positive = True Then
                    'happens in the overlapping cases
                    DaDcb = ScaleVector(Svec, L / e)
                    Dcb = VecDiff(W1, DaDcb)
                    A = Math.Acos(Math.Sqrt(L / e))


                    Da = ScaleVector(Dcb, 6378.1366 * Math.Sin(A) / GetNorm(Dcb))
                    Db = CrossProduct(Svec, Da)

                    Db = ScaleVector(Db, 6378.1366 * Math.Sin(A) / GetNorm(Db))

                    DbDcb = VecDiff(P01, DaDcb)

                    ' Pandb is the angle from Da to P01's direction. Stepping 1° from 2π − Pandb
                    ' up to 2π appends the limb arc that ends on W1's side.
                    Pandb = Math.Acos(DotProduct(Da, DbDcb) / (6378.1366 * Math.Sin(A) * GetNorm(DbDcb)))
                    Pandb = Math.PI * 2 - Pandb

                    xsi = Pandb

                    While xsi <= Math.PI * 2
                        q(0) = DaDcb(0) + Da(0) * Math.Cos(xsi) + Db(0) * Math.Sin(xsi)
                        q(1) = DaDcb(1) + Da(1) * Math.Cos(xsi) + Db(1) * Math.Sin(xsi)
                        q(2) = DaDcb(2) + Da(2) * Math.Cos(xsi) + Db(2) * Math.Sin(xsi)
                        ConvertXYZLonLat(q, rad, LonFp, LatFp)
                        LatFootprint.Add(LatFp)
                        LonFootprint.Add(LonFp)
                        xsi = xsi + Math.PI / 180
                    End While
                    Exit Sub
                End If
            End If


        Else
            ' pointing to nadir 

            p3 = Math.Tan(ConeAngle / RadToDeg)
            ' Target = (y−z, z−x, x−y) is perpendicular to Svec because their dot product cancels
            ' term by term; it has zero length when all three components are equal.
            p1 = VecReverse(Svec)
            p4 = GetNorm(p1)

            Target(0) = Svec(1) - Svec(2)
            Target(1) = Svec(2) - Svec(0)
            Target(2) = Svec(0) - Svec(1)

            p2 = ScaleVector(Target, (p4 / GetNorm(Target) * p3))
            n3 = GetNorm(p2)
            v = CrossProduct(p1, p2)
            p5 = p4 / GetNorm(v) * p3
            q = ScaleVector(v, p5)
            n3 = GetNorm(q)


            'orientation from sensor in LonLAT
            ConvertXYZLonLat(Svec, rad, Lon1, Lat1)
            ConvertXYZLonLat(p1, rad, Lon2, Lat2)
            Lon2 = 0.01
            Lat2 = 0.01


            d0 = 0
            positive = False
            d1 = 0
            d = 0

            'starting in the direction of the beam center "point at target"
            For Phi = 0 To 359
                xsi = Phi * (Math.PI / 180)
                x(0) = p1(0) + p2(0) * Math.Sin(xsi) + q(0) * Math.Cos(xsi)
                x(1) = p1(1) + p2(1) * Math.Sin(xsi) + q(1) * Math.Cos(xsi)
                x(2) = p1(2) + p2(2) * Math.Sin(xsi) + q(2) * Math.Cos(xsi)

                'rotate the vector beam and compute the dot product
                ' and compute the distance

                cacb = DotProduct(Svec, x)
                n2 = DotProduct(x, x)
                d2 = d1
                d1 = (cacb / n2) ^ 2 + (L - e) / n2

                ' if the norm symmetrical to 0 is smaller than the orientation 

                If Math.Abs(d1 + d2) < Math.Abs(d1 - d2) Then
                    If d0 < 1 Then
                        'orienatation to the earth centre
                        p5 = -cacb / n2
                        W1 = VecSum(Svec, ScaleVector(x, p5))
                        d0 = 2
                    Else
                        p5 = -cacb / n2
                        P01 = VecSum(Svec, ScaleVector(x, p5))
                    End If
                End If

                ' Every generator here has the same angle to −Svec, so all 360 hit or none do. A
                ' hit needs sin(ConeAngle) ≤ R/|Svec|, about 8.70° from a radius of 42164 km.
                If d1 >= 0 Then


                    positive = True
                    p5 = -cacb / n2 - Math.Sqrt((cacb / n2) ^ 2 + (L - e) / n2)
                    ConvertXYZLonLat(VecSum(Svec, ScaleVector(x, p5)), rad, LonFp, LatFp)
                    LatFootprint.Add(LatFp)
                    LonFootprint.Add(LonFp)

                End If

            Next


            If positive = True And d0 = 0 Then
                'In this case the norm symmetric to 0 is not smaller than the orientation 


            Else
                If positive = False Then
                    MsgBox("Beam contour is not on earth surface")
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Trapezium-rule integration in km². Each strip's width is the circumference × (longitude span
    ''' / 360) × cos(latitude), and its height is the radius × the step in radians. Example: a 1° ×
    ''' 1° box at the equator gives 111.32 × 111.32 ≈ 12392 km².
    ''' </summary>
    Public Sub CalculateSurfaceArea(LongitudeLeft As Double, LongitudeRight As Double, LatitudeLow As Double, LatitudeUp As Double, ByRef SArea As Double)
        Dim Width1, Width2, WidthMean As Double
        Dim RadToDeg As Double = 180.0 / Math.PI
        Dim Lat As Double
        Dim deltaLat As Double

        SArea = 0
        deltaLat = 0.0001
        Lat = LatitudeLow

        ' At least one strip is always added, and the last strip may overshoot LatitudeUp by one
        ' step.
        Do
            Width1 = 40075.01417230436 * (LongitudeRight - LongitudeLeft) / 360 * Math.Cos(Lat / RadToDeg)
            Lat += deltaLat
            Width2 = 40075.01417230436 * (LongitudeRight - LongitudeLeft) / 360 * Math.Cos(Lat / RadToDeg)
            WidthMean = (Width1 + Width2) / 2

            SArea += WidthMean * 6378.1366 * deltaLat / RadToDeg
        Loop Until Lat >= LatitudeUp
    End Sub

    ''' <summary>
    ''' Raises LatitudeUp from LatitudeLow strip by strip until the area reaches SArea or passes
    ''' 90°; with equal longitudes only the 90° limit stops it.
    ''' </summary>
    Public Sub CalculateCoordinatesFromArea(SArea As Double, ByRef LongitudeLeft As Double, ByRef LongitudeRight As Double, ByRef LatitudeLow As Double, ByRef LatitudeUp As Double)
        Dim Width1, Width2, WidthMean As Double
        Dim deltaLat, SubArea As Double
        Dim RadToDeg As Double = 180.0 / Math.PI

        ' A zero request becomes 2,000,000 km² locally; SArea is passed by value.
        If SArea = 0 Then SArea = 2000000

        deltaLat = 0.0001
        LatitudeUp = LatitudeLow
        SubArea = 0

        Do
            Width1 = 40075.01417230436 * (LongitudeRight - LongitudeLeft) / 360 * Math.Cos(LatitudeUp / RadToDeg)
            LatitudeUp += deltaLat
            Width2 = 40075.01417230436 * (LongitudeRight - LongitudeLeft) / 360 * Math.Cos(LatitudeUp / RadToDeg)
            WidthMean = (Width1 + Width2) / 2

            SubArea += WidthMean * 6378.1366 * deltaLat / RadToDeg
        Loop Until SubArea >= SArea Or LatitudeUp > 90
    End Sub

    ''' <summary>
    ''' Steps 0.001° south or east and measures the haversine distance from the start, stopping at D
    ''' km or after 360000 steps. Direction is case-sensitive; any other string leaves the point
    ''' unmoved. Example: D = 111.32 km south stops after about 1000 steps.
    ''' </summary>
    Public Sub CalculateCoordinatesMovingAway(Longitude1 As Double, Latitude1 As Double, D As Double, Direction As String, ByRef Longitude2 As Double, ByRef Latitude2 As Double)
        Dim DeltaLat, DeltaLong As Double
        Dim rad As Double
        Dim x As Double
        Dim a, c As Double
        Dim RadToDeg As Double = 180.0 / Math.PI
        Dim d0 As Double = 0.001
        Dim Count As Integer

        x = 0
        Longitude2 = Longitude1
        Latitude2 = Latitude1

        Do
            Count = Count + 1
            If Direction = "SOUTH" Then Latitude2 = Latitude2 - d0
            If Direction = "EAST" Then Longitude2 = Longitude2 + d0

            DeltaLat = Latitude2 - Latitude1
            DeltaLong = Longitude2 - Longitude1
            a = Math.Sin(DeltaLat / 2 / RadToDeg) ^ 2 + Math.Cos(Latitude1 / RadToDeg) * Math.Cos(Latitude2 / RadToDeg) * Math.Sin(DeltaLong / 2 / RadToDeg) ^ 2
            c = 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))
            rad = 6378.1366 * c
            x = rad
        Loop Until x >= D Or Count = 360000
    End Sub

End Module
