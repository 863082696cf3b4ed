''' <summary>
''' Models antenna radiation patterns: the constructor reads a pattern name and its parameters from
''' a data row, SetFrequency derives wavelength, diameter-to-wavelength ratio and beamwidth, and
''' getGain turns an off-axis angle into a gain in dBi by dispatching on the pattern name to one
''' piecewise formula. The constructor must run first, and SetFrequency must run before getGain for
''' every pattern that reads Lambda, DoverL or HalfPowerBW, because those stay zero until then. The
''' pattern functions share the instance fields; several of them also write back to them
''' (SurfaceAccuracy, LF, GainMaxdB, DoverL), so a call can change what later calls see.
''' </summary>
Public Class AntennaCls
    ''' <summary>
    ''' Peak gain in dBi; most pattern formulas subtract from it, and the User-Design case sets it
    ''' to the largest listed gain.
    ''' </summary>
    Public GainMaxdB As Double
    Public Diameter As Double = 0.0
    Public Efficiency As Double
    Public AntennaType As String
    ''' <summary>
    ''' Near sidelobe level in dB relative to the peak; the S.672 and S.1528 formulas only set their
    ''' shape constants for specific LN values, so -20 is the working default.
    ''' </summary>
    Public LN As Double = -20.0
    ''' <summary>
    ''' Far-out gain floor in dBi; ParabolicS672 and ParabolicS1528 reset it to 0 on every call, and
    ''' ParabolicS672Modified uses it as its floor.
    ''' </summary>
    Public LF As Double = 0.0
    ''' <summary>
    ''' Ratio parameter passed to Math.Log10 in the S.672 and S.1528 formulas, so it must be
    ''' positive when those patterns are used.
    ''' </summary>
    Public Z As Double = 0.0
    Public SurfaceAccuracy As Double
    Public Frequency As Double
    ''' <summary>
    ''' Sidelobe constant for the "Parabolic-A-25log(phi)" pattern; only that pattern reads it from
    ''' the row.
    ''' </summary>
    Public coefA As Double = 32.0 '[dB] coefficient A, default=32dB
    ''' <summary>
    ''' Points of the User-Design pattern as {angle in degrees, gain in dBi} pairs, in the order
    ''' read from the row.
    ''' </summary>
    Public UDAlist As New List(Of Double())
    ''' <summary>
    ''' Set only once, by the first SetFrequency call that sees it still zero and a nonzero
    ''' Diameter; later frequency changes do not update it.
    ''' </summary>
    Public HalfPowerBW As Double = 0.0 '[deg] 
    ''' <summary>
    ''' Diameter over wavelength, recomputed by SetFrequency and overwritten by the two EN302217
    ''' patterns.
    ''' </summary>
    Private DoverL As Double
    ''' <summary>
    ''' Wavelength in metres, from the speed of light and the frequency in GHz.
    ''' </summary>
    Private Lambda As Double
    ''' <summary>
    ''' Set for pattern types whose angle is measured against the direction to the Earth centre
    ''' instead of the boresight.
    ''' </summary>
    Public PointingToEC As Boolean = False
    Public Pointing() As Double = {1.0, 1.0, 1.0} 'X,Y,Z
    Public PointingFDP(1, 1) As Double 'contains the angle between Tx,Rx and path,azimuth and elevation 
    ''' <summary>
    ''' Constants of the "Parabolic-special" pattern: K1I and K2I give the sidelobe law K1I -
    ''' K2I·log10(angle), between the angles Phi2I and Phi3I.
    ''' </summary>
    Private K1I As Double
    Private K2I As Double
    Private Phi2I As Double
    Private Phi3I As Double

    ''' <summary>
    ''' Column names are the prefix "TX" or "RX" plus a parameter name, so one row can describe both
    ''' ends of a link. Each case reads only the columns its pattern needs, and other fields keep
    ''' their defaults. Any exception raised while reading ends the constructor silently, leaving
    ''' whatever fields were already assigned.
    ''' </summary>
    Public Sub New(row As DataRow, TXorRX As String)
        Try
            ' With any prefix other than "TX" or "RX", AntennaType stays Nothing, no case below
            ' matches and getGain returns 0.
            If TXorRX = "TX" Then AntennaType = STRParameterToString(row, "TXAntennaPattern")
            If TXorRX = "RX" Then AntennaType = STRParameterToString(row, "RXAntennaPattern")
            Select Case AntennaType
                Case "MOD APP 7 / Annex 3",
                     "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699", "Parabolic-F.699-3dB", "Parabolic-APP 7 / Annex 3", "Parabolic-F.1245", "MOD APP 7 / Annex 3", "Parabolic-S.465",
                     "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428", "Parabolic-EN302217-38dBi", "Parabolic-EN302217-50dBi",
                     "Parabolic-RS.1813a", "Parabolic-RS.1813p", "Parabolic-Hibleo-2", "Phased Array HAPS", "Phased-Array-Hibleo-2-TG1-9"
                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                Case "Parabolic-A-25log(phi)"
                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    coefA = DBLParameterToDBL(row, TXorRX & "CoefA")

                Case "RotatingAntenna", "F.1336 Toroidal", "F.1336 low gain directional", "Toroid", "Shaped", "Cardioid", "Automotive-Radar", "Omnidirectional", "Isoflux"
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")

                Case "Parabolic-SA.1811p", "Parabolic-SA.1811a"
                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    SurfaceAccuracy = DBLParameterToDBL(row, TXorRX & "SurfaceAccuracy")
                    
                Case "Parabolic-S.672 Modified"
                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    LN = DBLParameterToDBL(row, TXorRX & "LN")
                    LF = DBLParameterToDBL(row, TXorRX & "LF")
                    ' Either spelling of Earth centre turns on Earth-centre pointing; any other
                    ' value leaves the default boresight pointing.
                    If STRParameterToString(row, TXorRX & "Pointing") = "Earth Centre" Or STRParameterToString(row, TXorRX & "Pointing") = "Earth Center" Then
                        PointingToEC = True
                    End If
                Case "Parabolic-S.672 Annex 1.1"
                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    LN = DBLParameterToDBL(row, TXorRX & "LN")
                    If STRParameterToString(row, TXorRX & "Pointing") = "Earth Centre" Or STRParameterToString(row, TXorRX & "Pointing") = "Earth Center" Then
                        PointingToEC = True
                    End If
                Case "Parabolic-S.672"
                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    LN = DBLParameterToDBL(row, TXorRX & "LN")
                    Z = DBLParameterToDBL(row, TXorRX & "Z")
                    If STRParameterToString(row, TXorRX & "Pointing") = "Earth Centre" Or STRParameterToString(row, TXorRX & "Pointing") = "Earth Center" Then
                        PointingToEC = True
                    End If
                Case "Parabolic-S.1528"

                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    LN = DBLParameterToDBL(row, TXorRX & "LN")
                    Z = DBLParameterToDBL(row, TXorRX & "Z")
                    If STRParameterToString(row, TXorRX & "Pointing") = "Earth Centre" Or STRParameterToString(row, TXorRX & "Pointing") = "Earth Center" Then
                        PointingToEC = True
                    End If
                Case "User-Design"

                    ' The angle and gain lists are read from text columns and split on semicolons;
                    ' each angle needs a gain at the same index.
                    Dim anglelist As String = STRParameterToString(row, TXorRX & "UserAngle")
                    Dim GainList As String = STRParameterToString(row, TXorRX & "UserGain")
                    If STRParameterToString(row, TXorRX & "UDAPointing") = "Earth Centre" Or
                        STRParameterToString(row, TXorRX & "UDAPointing") = "Earth Center" Then
                        PointingToEC = True
                    End If

                    Dim usrangle As List(Of Double) = getDoubleList(anglelist, ";"c)
                    Dim usrgain As List(Of Double) = getDoubleList(GainList, ";"c)

                    ' The -100 start lets the loop below raise GainMaxdB to the largest listed
                    ' gain, even if all gains are negative.
                    GainMaxdB = -100
                    'create the user design antenna list
                    For i = 0 To usrangle.Count - 1
                        ' Only the first point may sit at angle 0; any later zero angle is dropped
                        ' together with its gain. For example, angles 0;10;0;30 with gains
                        ' 40;20;5;-10 give the points (0,40),(10,20),(30,-10) and GainMaxdB 40.
                        If i = 0 Then UDAlist.Add({usrangle(i), usrgain(i)})
                        If i > 0 And usrangle(i) <> 0.0 Then UDAlist.Add({usrangle(i), usrgain(i)})

                    Next
                    For i = 0 To UDAlist.Count - 1
                        If UDAlist(i)(1) >= GainMaxdB Then GainMaxdB = UDAlist(i)(1)
                    Next

                Case "Parabolic-special"    'used for ITU-R BO.1898

                    Diameter = DBLParameterToDBL(row, TXorRX & "Diameter")
                    Efficiency = DBLParameterToDBL(row, TXorRX & "Efficiency")
                    GainMaxdB = DBLParameterToDBL(row, TXorRX & "GainMaxdB")
                    Phi2I = DBLParameterToDBL(row, TXorRX & "RollOffStart")
                    Phi3I = DBLParameterToDBL(row, TXorRX & "RollOffEnd")
                    K2I = DBLParameterToDBL(row, TXorRX & "GainConstant")
                    K1I = DBLParameterToDBL(row, TXorRX & "LogConstant")


            End Select
            ' These pattern types always use Earth-centre pointing, whatever the row says.
            If AntennaType = "Cardioid" Then PointingToEC = True
            If AntennaType = "Automotive-Radar" Then PointingToEC = True
            If AntennaType = "Toroid" Then PointingToEC = True
            If AntennaType = "Shaped" Then PointingToEC = True
            If AntennaType = "Isoflux" Then PointingToEC = True

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The frequency is in GHz, which is why it is multiplied by 1e9 before dividing into the speed
    ''' of light. Example: 12 GHz gives Lambda ≈ 0.02498 m; with a 1.2 m dish, DoverL ≈ 48.03 and
    ''' HalfPowerBW ≈ 37.245·0.02498/1.2 ≈ 0.775°.
    ''' </summary>
    Sub SetFrequency(ByVal _frequency As Double)
        Frequency = _frequency
        Lambda = (299792458 / (Frequency * 1000000000))
        DoverL = Diameter / Lambda
        If HalfPowerBW = 0.0 And Diameter <> 0.0 Then HalfPowerBW = 37.245 * Lambda / Diameter
    End Sub

    ''' <summary>
    ''' Takes the angle in radians and returns the gain in dBi for the configured pattern; an
    ''' unrecognised pattern name returns 0.
    ''' </summary>
    Function getGain(Angle As Double) As Double

        ' Converts radians to degrees; every pattern function below expects degrees despite the
        ' variable name.
        Dim angle_rd As Double = Angle * (180 / Math.PI)
        Dim G As Double
        Select Case AntennaType
            Case "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699"
                G = ParabolicApp7(angle_rd)
            Case "Parabolic-APP 7 / Annex 3"
                G = ParabolicApp7ES(angle_rd)
            Case "Parabolic-F.699-3dB"
                G = ParabolicF699min3DB(angle_rd)
            Case "Parabolic-F.1245", "MOD APP 7 / Annex 3"
                G = ParabolicF1245(angle_rd)
            Case "Parabolic-S.465"
                G = ParabolicS465(angle_rd)
            Case "Parabolic-32-25log(phi)"
                G = APENST806V01(32.0, angle_rd)
            Case "Parabolic-A-25log(phi)"
                G = APENST806V01(coefA, angle_rd)
            Case "Parabolic-S.580"
                G = ParabolicS580(angle_rd)
            Case "Parabolic-S.1428"
                G = ParabolicS1428(angle_rd)
            Case "Parabolic-SA.1811p"
                G = ParabolicSA1811p(angle_rd)
            Case "Parabolic-SA.1811a"
                G = ParabolicSA1811a(angle_rd)
            Case "Parabolic-EN302217-38dBi"
                G = ParabolicEN302217min38dBi(angle_rd)
            Case "Parabolic-EN302217-50dBi"
                G = ParabolicEN302217min50dBi(angle_rd)
            Case "Parabolic-RS.1813a"
                G = ParabolicRS1813a(angle_rd)
            Case "Parabolic-RS.1813p"
                G = ParabolicRS1813p(angle_rd)
            Case "Phased Array HAPS"
                G = PhasedArrayHAPS(angle_rd)
            Case "Parabolic-Hibleo-2"
                G = ParabolicHibleo2(angle_rd)
            Case "Phased-Array-Hibleo-2-TG1-9"
                G = PhasedArrayHibleo2TG19(angle_rd)
            Case "Parabolic-S.672"
                G = ParabolicS672(angle_rd)
            Case "Parabolic-S.672 Modified"
                G = ParabolicS672Modified(angle_rd)
            Case "Parabolic-S.672 Annex 1.1"
                G = ParabolicS672Annex(angle_rd)
            Case "Parabolic-S.1528"
                G = ParabolicS1528(angle_rd)
            Case "Isoflux"
                G = IsoFlux(angle_rd)
            Case "RotatingAntenna"
                G = RotatingAntenna(angle_rd)
            Case "F.1336 Toroidal"
                G = F1336Toroidal(angle_rd)
            Case "F.1336 low gain directional"
                G = F1336directional(angle_rd)
            Case "Toroid"
                G = ToroidAntenna(angle_rd)
            Case "Shaped"
                G = ShapedAntenna(angle_rd)
            Case "Cardioid"
                G = CardioidAntenna(angle_rd)
            Case "Automotive-Radar"
                G = AutomotiveRadarAntenna(angle_rd)
            Case "Omnidirectional"
                G = OmnidirectionalAntenna(angle_rd)
            Case "Parabolic-special"
                G = ParabolicSpecial(angle_rd)
            Case "User-Design"
                G = UserDesignAntenna(angle_rd)
        End Select

        Return G
    End Function

    Sub Dispose()
        Finalize()
    End Sub
    ''' <summary>
    ''' Piecewise main lobe, flat near sidelobe, -25·log10 sidelobe slope and a constant back lobe,
    ''' with separate constants for DoverL below and above 100. phi1, where the main-lobe parabola
    ''' meets 2+15·log10(DoverL), needs GainMaxdB above that level for Math.Sqrt to give a real
    ''' angle. Example: DoverL 48.03 and GainMaxdB 35 give a near-sidelobe level of 27.22 dBi, phi1
    ''' ≈ 1.16°, a limit of 100/48.03 ≈ 2.08°, and 29.23 dBi at 1°.
    ''' </summary>
    Function ParabolicApp7(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim limit As Double
        Dim s As Double

        phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - 2 - 15 * Math.Log10(DoverL)))
        If DoverL < 100 Then
            limit = 100 / DoverL
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < limit Then G = 2 + 15 * Math.Log10(DoverL)
            If angle >= limit And angle < 48 Then G = 52 - 10 * Math.Log10(DoverL) - 25 * Math.Log10(angle)
            If angle >= 48 Then G = 10 - 10 * Math.Log10(DoverL)
        Else
            limit = 15.85 * (DoverL) ^ (-0.6)
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < limit Then G = 2 + 15 * Math.Log10(DoverL)
            If angle >= limit And angle < 48 Then G = 32 - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -10
        End If
        Return G
    End Function
    ''' <summary>
    ''' Defined only for DoverL of at least 35; smaller ratios return the sentinel -99. Its first
    ''' sidelobe level G2 is 25·log10 based below DoverL 100 and 15·log10 based above it. Beyond 36°
    ''' it returns a constant -10.
    ''' </summary>
    Function ParabolicApp7ES(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double
        Dim limit As Double
        Dim s As Double
        G = -99
        If DoverL < 100 And DoverL >= 35 Then
            G2 = -21 + 25 * Math.Log10(DoverL)
            phi2 = 100 / DoverL
            phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))
        ElseIf DoverL >= 100 Then
            G2 = -1.0 + 15 * Math.Log10(DoverL)
            phi2 = 15.85 * (DoverL) ^ (-0.6)
            phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))
        End If

        If DoverL >= 35 Then
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 36 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 36 Then G = -10
        End If
        Return G
    End Function
    ''' <summary>
    ''' Same breakpoints as ParabolicApp7, with the sidelobe and back-lobe levels lowered by 3 dB in
    ''' both DoverL ranges.
    ''' </summary>
    Function ParabolicF699min3DB(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim limit As Double
        Dim s As Double
        phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - 2 - 15 * Math.Log10(DoverL)))
        If DoverL < 100 Then
            limit = 100 / DoverL
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < limit Then G = 2 + 15 * Math.Log10(DoverL)
            If angle >= limit And angle < 48 Then G = 49 - 10 * Math.Log10(DoverL) - 25 * Math.Log10(angle)
            If angle >= 48 Then G = 7 - 10 * Math.Log10(DoverL)
        Else
            limit = 15.85 * (DoverL) ^ (-0.6)
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < limit Then G = 2 + 15 * Math.Log10(DoverL)
            If angle >= limit And angle < 48 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -13
        End If
        Return G
    End Function
    ''' <summary>
    ''' Below DoverL 100 the main lobe runs directly into a sidelobe slope that also falls with
    ''' DoverL. Above 100, phi2 is raised to phi1 when needed, so the flat G2 segment is never a
    ''' negative-width range.
    ''' </summary>
    Function ParabolicF1245(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double
        Dim listG As List(Of Double)
        Dim listAngle As List(Of Double)
        Dim s As Double
        G2 = 2 + 15 * Math.Log10(DoverL)
        phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))
        If DoverL < 100 Then
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < 48 Then G = 39 - 5 * Math.Log10(DoverL) - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -3 - 5 * Math.Log10(DoverL)
        Else
            phi2 = 12.02 * (DoverL) ^ (-0.6)
            If phi1 > phi2 Then phi2 = phi1
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 48 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -13
        End If
        Return G
    End Function
    ''' <summary>
    ''' phi2 depends on DoverL. Below 33.3 it is fixed at 2.5°. From 33.3 up to 50 it is
    ''' 114·DoverL^-1.09, but not below 2° (DoverL 40 gives ≈ 2.05°). From 50 up it is 100/DoverL,
    ''' but not below 1°. Both ranges share the 32-25·log10 sidelobe and a -10 dBi back lobe.
    ''' </summary>
    Function ParabolicS465(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double
        Dim listG As List(Of Double)
        Dim listAngle As List(Of Double)
        Dim s As Double
        G2 = 2 + 15 * Math.Log10(DoverL)
        phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))
        If DoverL < 50 Then
            If DoverL < 33.3 Then
                phi2 = 2.5
            ElseIf 114 * (DoverL) ^ (-1.09) > 2.0 Then
                phi2 = 114 * (DoverL) ^ (-1.09)
            Else
                phi2 = 2.0
            End If
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 48 Then G = 32 - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -10

        Else
            If 100 / DoverL > 1.0 Then
                phi2 = 100 / DoverL
            Else
                phi2 = 1.0
            End If
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 48 Then G = 32 - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -10

        End If
        Return G
    End Function
    ''' <summary>
    ''' CoeffA sets the sidelobe law CoeffA-25·log10(angle), floored at -10 dBi. Only angles up to
    ''' 180° set G, so larger values return 0. Example: CoeffA 32 and DoverL 48.03 give G2 =
    ''' 32-50+25·1.6815 ≈ 24.04 dBi and phi2 ≈ 2.08°.
    ''' </summary>
    Function APENST806V01(CoeffA As Double, angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double
        Dim s As Double
        If DoverL > 100.0 Then
            G2 = CoeffA
            phi2 = 1.0
        Else
            G2 = CoeffA - 50 + 25 * Math.Log10(DoverL)
            phi2 = 100 / DoverL
        End If
        phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))
        s = 10 ^ ((CoeffA + 10) / 25)

        If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
        If angle >= phi1 And angle < phi2 Then G = G2
        If angle >= phi2 And angle <= 180 Then G = Math.Max(CoeffA - 25 * Math.Log10(angle), -10)
        Return G
    End Function
    ''' <summary>
    ''' Defined only for DoverL above 50; smaller ratios return the sentinel -99. Beyond 20° the
    ''' gain is a flat -10 dBi.
    ''' </summary>
    Function ParabolicS580(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double
        Dim s As Double
        G = -99
        If DoverL > 50 Then
            G2 = 2 + 15 * Math.Log10(DoverL)
            phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))
            If 100 / DoverL > 1.0 Then
                phi2 = 100 / DoverL
            Else
                phi2 = 1.0
            End If
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 20 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 20 Then G = -10
        End If
        Return G
    End Function
    ''' <summary>
    ''' The peak G0 is derived from DoverL alone, so the GainMaxdB field is ignored here. There are
    ''' three DoverL bands: 20–25, 25–100 and above 100. A ratio below 20 returns -99. Example:
    ''' DoverL 48.03 gives G0 ≈ 41.33 dBi and G2 = 29-25·log10(95/48.03) ≈ 21.6 dBi.
    ''' </summary>
    Function ParabolicS1428(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double
        Dim G0 As Double
        Dim s As Double
        G = -99

        If DoverL >= 20 And DoverL <= 25 Then
            G0 = 20 * Math.Log10(DoverL) + 7.7
            G2 = 29 - 25 * Math.Log10(95 / DoverL)
            phi1 = 20.0 / DoverL * Math.Sqrt((G0 - G2))
            If angle < phi1 Then G = G0 - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < 95 / DoverL Then G = G2
            If angle >= 95 / DoverL And angle < 33.1 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 33.1 And angle < 80 Then G = -9
            If angle >= 80 Then G = -5

        ElseIf DoverL > 25 And DoverL <= 100 Then
            G0 = 20 * Math.Log10(DoverL) + 7.7
            G2 = 29 - 25 * Math.Log10(95 / DoverL)
            phi1 = 20.0 / DoverL * Math.Sqrt((G0 - G2))
            If angle < phi1 Then G = G0 - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < 95 / DoverL Then G = G2
            If angle >= 95 / DoverL And angle < 33.1 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 33.1 And angle < 80 Then G = -9
            If angle >= 80 And angle < 120 Then G = -4
            If angle >= 120 Then G = -9

        ElseIf DoverL > 100 Then
            G0 = 20 * Math.Log10(DoverL) + 8.4

            G2 = -1.0 + 15 * Math.Log10(DoverL)
            phi1 = 20.0 / DoverL * Math.Sqrt((G0 - G2))
            phi2 = 15.85 * (DoverL) ^ (-0.6)
            If angle < phi1 Then G = G0 - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 10 Then G = 29 - 25 * Math.Log10(angle)
            If angle >= 10 And angle < 34.1 Then G = 34 - 30 * Math.Log10(angle)
            If angle >= 34.1 And angle < 80 Then G = -12
            If angle >= 80 And angle < 120 Then G = -7
            If angle >= 120 Then G = -12

        End If


        Return G
    End Function
    Function ParabolicSA1811p(angle As Double) As Double

        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim phi3 As Double
        Dim G0 As Double
        Dim Gmin As Double
        Dim thr As Double
        Dim G2 As Double
        Dim G3 As Double
        'Check lambda / surfaceAccuracy Ratio
        If SurfaceAccuracy / Lambda / 1000 < 1 / 60 Then SurfaceAccuracy = Lambda * 1000 / 60
        If SurfaceAccuracy / Lambda / 1000 > 1 / 15 Then SurfaceAccuracy = Lambda * 1000 / 15

        ' Surface-error loss 4.343·(4πσ/λ)²: about 0.19 dB at σ = λ/60 and about 3.05 dB at σ =
        ' λ/15.
        G0 = GainMaxdB - 4.343 * (4 * Math.PI * SurfaceAccuracy / Lambda / 1000) ^ 2

        G2 = 17.0
        ' Sidelobe slope coefficient. Efficiency is divided by 100, so it is taken in percent;
        ' with 100 % efficiency and σ = λ/60 the slope is exactly 27.
        thr = 27 + 10 * (Math.Log10(Efficiency / 100) - Math.Log10(60 * SurfaceAccuracy / Lambda / 1000))
        Gmin = -10.0
        phi1 = 34.5 / DoverL
        phi2 = phi1 * Math.Sqrt(G2 / 3)
        phi3 = phi1 * 10 ^ (G2 / thr) * Math.Sqrt(thr / 36)
        ' Despite its name, G3 is an angle: the point where the sloping sidelobe reaches Gmin.
        G3 = phi3 * 10 ^ ((G0 - G2 - Gmin) / thr)

        If angle < phi2 Then G = G0 - 3 * (angle / phi1) ^ 2
        If angle >= phi2 And angle < phi3 Then G = G0 - G2
        If angle >= phi3 And angle < G3 Then G = G0 - G2 - thr * Math.Log10(angle / phi3)
        If angle >= G3 And angle < 80 Then G = Gmin
        If angle >= 80 And angle < 120 Then G = Gmin + 5
        If angle >= 120 Then G = Gmin
        Return G
    End Function
    ''' <summary>
    ''' Same structure as ParabolicSA1811p, with a 20 dB first-sidelobe drop and a -13 dBi floor.
    ''' phi3 uses the exponent (G2-3)/thr instead of G2/thr. The surface-accuracy clamp likewise
    ''' persists in the field.
    ''' </summary>
    Function ParabolicSA1811a(angle As Double) As Double
        'Ga(φ) = GMAX − 4.343 ×(12.566 371 × surfaceAccuracy /λ / 1000)2 decibels
        'Check lambda / surfaceAccuracy Ratio
        If SurfaceAccuracy / Lambda / 1000 < 1 / 60 Then SurfaceAccuracy = Lambda * 1000 / 60
        If SurfaceAccuracy / Lambda / 1000 > 1 / 15 Then SurfaceAccuracy = Lambda * 1000 / 15
        Dim G0, Gmin, thr As Double

        G0 = GainMaxdB - 4.343 * (4 * Math.PI * SurfaceAccuracy / Lambda / 1000) ^ 2
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim phi3 As Double
        Dim G3 As Double

        Dim G2 As Double = 20.0
        thr = 27 + 10 * (Math.Log10(Efficiency / 100) - Math.Log10(60 * SurfaceAccuracy / Lambda / 1000))

        Gmin = -13.0
        phi1 = 34.5 / DoverL
        phi2 = phi1 * Math.Sqrt(G2 / 3)
        phi3 = phi1 * 10 ^ ((G2 - 3) / thr) * Math.Sqrt(thr / 36)
        G3 = phi3 * 10 ^ ((G0 - G2 - Gmin) / thr)

        If angle < phi2 Then G = G0 - 3 * (angle / phi1) ^ 2
        If angle >= phi2 And angle < phi3 Then G = G0 - G2
        If angle >= phi3 And angle < G3 Then G = G0 - G2 - thr * Math.Log10(angle / phi3)
        If angle >= G3 And angle < 80 Then G = Gmin
        If angle >= 80 And angle < 120 Then G = Gmin + 5
        If angle >= 120 Then G = Gmin

        Return G
    End Function
    ''' <summary>
    ''' Overwrites the GainMaxdB and DoverL fields with fixed values, so any member called
    ''' afterwards sees 38 dBi and 38.53. Below 5° the main-lobe parabola is floored at 28 dBi; for
    ''' example, 2° gives 38-14.85 = 23.15, which becomes 28. Beyond 5° the mask steps down. Angles
    ''' outside 0–180° return 0.
    ''' </summary>
    Function ParabolicEN302217min38dBi(angle As Double) As Double


        GainMaxdB = 38.0
        DoverL = 38.53
        Dim G As Double
        Dim phi1 As Double
        Dim limit As Double
        Dim s As Double
        Dim G2, phip, AA, BB As Double

        G2 = 2 + 15 * Math.Log10(DoverL)
        phi1 = 20.0 / DoverL
        phip = Math.Sqrt((GainMaxdB - G2))
        If angle >= 0 And angle < 5 Then
            AA = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000.0
            BB = 28
            If AA > BB Then G = AA Else G = BB
        End If
        If angle >= 5 And angle < 10 Then G = 15
        If angle >= 10 And angle < 15 Then G = 10
        If angle >= 15 And angle < 20 Then G = 5
        If angle >= 20 And angle < 100 Then G = 0
        If angle >= 100 And angle <= 180 Then G = -6


        Return G
    End Function

    ''' <summary>
    ''' Same mask shape as the 38 dBi version. It writes 50 dBi and DoverL 148.2 into the fields and
    ''' uses lower sidelobe steps.
    ''' </summary>
    Function ParabolicEN302217min50dBi(angle As Double) As Double

        GainMaxdB = 50.0
        DoverL = 148.2
        Dim G As Double
        Dim phi1 As Double
        Dim limit As Double
        Dim s As Double
        Dim G2, phip, AA, BB As Double

        G2 = 2 + 15 * Math.Log10(DoverL)
        phi1 = 20.0 / DoverL
        phip = Math.Sqrt((GainMaxdB - G2))
        If angle >= 0 And angle < 5 Then
            AA = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000.0
            BB = 28
            If AA > BB Then G = AA Else G = BB
        End If
        If angle >= 5 And angle < 10 Then G = 3
        If angle >= 10 And angle < 15 Then G = -2
        If angle >= 15 And angle < 20 Then G = -7
        If angle >= 20 And angle < 100 Then G = -12
        If angle >= 100 And angle <= 180 Then G = -17


        Return G

    End Function

    ''' <summary>
    ''' Between phi1 and 69° it takes the larger of the main-lobe parabola and the sidelobe law.
    ''' Beyond 69° the gain is constant, and every result is floored at -23 dBi. DoverL below 2
    ''' returns -99 without applying the floor.
    ''' </summary>
    Function ParabolicRS1813a(angle As Double) As Double

        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim GFS1 As Double
        Dim GFS2 As Double
        G = -99
        If DoverL >= 2 Then
            phi1 = 22.0 / DoverL * Math.Sqrt(5.5 + 5 * Math.Log10(DoverL * Efficiency ^ 2))
            If angle <= phi1 Then G = GainMaxdB - 1.8 * (DoverL * angle) ^ 2 / 1000.0
            If angle > phi1 And angle <= 69 Then
                GFS1 = GainMaxdB - 1.8 * (DoverL * angle) ^ 2 / 1000.0
                GFS2 = 33 - 5 * Math.Log10(DoverL) - 25 * Math.Log10(angle)
                If GFS1 > GFS2 Then
                    G = GFS1
                Else
                    G = GFS2
                End If
            End If
            If angle > 69 Then
                G = -13 - 5 * Math.Log10(DoverL)
            End If
            If G < -23 Then G = -23
        End If
        Return G
    End Function

    ''' <summary>
    ''' Same as ParabolicRS1813a with 7 dB higher sidelobe and back-lobe levels. Because of the
    ''' &gt;= test, an angle exactly at phi1 is decided by the max of the two laws.
    ''' </summary>
    Function ParabolicRS1813p(angle As Double) As Double

        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim GFS1 As Double
        Dim GFS2 As Double
        G = -99
        If DoverL >= 2 Then
            phi1 = 22.0 / DoverL * Math.Sqrt(5.5 + 5 * Math.Log10(DoverL * Efficiency ^ 2))
            If angle <= phi1 Then G = GainMaxdB - 1.8 * (DoverL * angle) ^ 2 / 1000.0
            If angle >= phi1 And angle <= 69 Then
                GFS1 = GainMaxdB - 1.8 * (DoverL * angle) ^ 2 / 1000.0
                GFS2 = 40 - 5 * Math.Log10(DoverL) - 25 * Math.Log10(angle)
                If GFS1 > GFS2 Then
                    G = GFS1
                Else
                    G = GFS2
                End If
            End If
            If angle > 69 Then
                G = -6 - 5 * Math.Log10(DoverL)
            End If
            If G < -23 Then G = -23
        End If
        Return G
    End Function
    ''' <summary>
    ''' Example with GainMaxdB 30: phi0 = √7.442 ≈ 2.73°, phi1 ≈ 7.88°, phi2 ≈ 10.22°, G2 ≈ 65.57
    ''' and Gs = -43. phim ≈ 64.5° is the angle where the -60·log10 slope meets the Gs floor.
    ''' </summary>
    Function PhasedArrayHAPS(angle As Double) As Double

        '        Ga(φ) = GMAX − 3 × (φ / φ0) 2 for 0°< φ < φ1
        'Ga(φ) = GMAX + G1 for φ1 ≤ φ < φ2
        'Ga(φ) = GMAX + G1 + G2 −60 × log(φ / φ2) for φ2 ≤ φ < φm
        'Ga(φ) = Gs for φ ≥ φm
        Dim G As Double
        Dim phi0, phi1, phi2, phi3, G1, G2 As Double
        Dim Gs, phim As Double
        G1 = -25.0
        Gs = GainMaxdB - 73.0


        phi0 = Math.Sqrt(7442 / 10 ^ (GainMaxdB / 10))
        phi1 = phi0 * Math.Sqrt(-G1 / 3.0)
        phi2 = 3.745 * phi0
        G2 = GainMaxdB + G1 + 60 * Math.Log10(phi2)
        phim = 10 ^ ((G2 - Gs) / 60.0)

        If angle < phi1 Then G = GainMaxdB - 3 * (angle / phi0) ^ 2
        If angle >= phi1 And angle < phi2 Then G = GainMaxdB + G1
        If angle >= phi2 And angle < phim Then G = G2 - 60 * Math.Log10(angle)
        If angle >= phim Then G = Gs
        PhasedArrayHAPS = G
    End Function
    ''' <summary>
    ''' The Ifs run in order with rising thresholds, so the last one whose threshold is reached sets
    ''' the gain. dlambda adds a sin² ripple between -30 dB and 0 dB to every lobe past 3.1°. The
    ''' pattern is fixed and does not read GainMaxdB or DoverL.
    ''' </summary>
    Function ParabolicHibleo2(angle As Double) As Double
        Dim thet As Double = (3 * Math.PI * angle / 2) / 2.58 / 1.2
        Dim dlambda As Double = 10 * Math.Log10(0.999 * Math.Sin(thet) ^ 2 + 0.001)
        Dim G As Double
        If angle < 3.1 Then G = 36.7 - 3 * (angle / 1.2) ^ 2
        If angle >= 3.1 Then G = 17 + dlambda
        If angle >= 6.1 Then G = 36.6 - 25 * Math.Log10(angle) + dlambda
        If angle >= 38.4 Then G = -3 + dlambda
        Return G
    End Function
    ''' <summary>
    ''' As in ParabolicHibleo2, later thresholds override earlier ones. The two linear segments join
    ''' -3 dBi at 39° to -4 dBi at 68°, then to -10 dBi at 89°.
    ''' </summary>
    Function PhasedArrayHibleo2TG19(angle As Double) As Double
        Dim G As Double
        If angle < 2.9 Then G = 36.7 - 3 * (angle / 1.18) ^ 2
        If angle >= 2.9 Then G = 17.25
        If angle >= 3.85 Then G = 24 - 17 * Math.Log10(angle)

        If angle >= 39 Then G = -3 - 0.034482758620689655 * (angle - 39)
        If angle >= 68 Then G = -4 - 0.2857142857142857 * (angle - 68)
        If angle >= 89 Then G = -10
        Return G
    End Function

    ''' <summary>
    ''' Uses HalfPowerBW, so SetFrequency must already have set it. Only LN -20 and -25 set A, B and
    ''' alpha, and Z must be positive. Each call resets the LF field to 0, which the sidelobe cutoff
    ''' fi1 then uses. Beyond 90° the back-lobe level LFS is floored at 0 dBi. Example: LN -20, Z 1
    ''' and HalfPowerBW 0.775° keep the parabolic main lobe out to 2.58·0.775 ≈ 2.0°.
    ''' </summary>
    Function ParabolicS672(angle As Double) As Double
        Dim Ah As Double = HalfPowerBW

        Dim G As Double
        Dim A As Double
        Dim B As Double
        Dim alpha As Double
        Dim nbeta As Double
        Dim LFS As Double
        Dim fi1 As Double
        Dim Gmin As Double
        Select Case LN
            Case -20
                B = 2.58 * Math.Sqrt((1.0 - Math.Log10(Z)))
                A = 6.32
                alpha = 2.0
            Case -25
                B = 2.58 * Math.Sqrt((1.0 - 0.8 * Math.Log10(Z)))
                A = 6.32
                alpha = 2.0
        End Select
        LF = 0.0
        LFS = 15.0 + LN + 0.25 * GainMaxdB + 5 * Math.Log10(Z)
        If LFS < 0.0 Then LFS = 0.0
        Gmin = -2.5

        fi1 = A * Ah * 10 ^ (0.04 * (GainMaxdB + LN - LF))

        If angle >= 0 And angle <= B * Ah Then G = GainMaxdB - 3 * (angle / Ah) ^ (alpha)
        If angle > B * Ah And angle <= 0.5 * A * Ah Then G = GainMaxdB + LN + 20 * Math.Log10(Z)
        If angle > 0.5 * A * Ah And angle <= A * Ah Then G = GainMaxdB + LN
        If angle > A * Ah And angle <= fi1 Then G = GainMaxdB + LN + 25 * Math.Log10(A * Ah) - 25 * Math.Log10(angle)
        If angle > fi1 And angle <= 90 Then G = LF
        If angle > 90 Then G = LFS
        Return G
    End Function
    ''' <summary>
    ''' fi4 is the angle where the -25·log10 sidelobe reaches 0 dBi. Example: GainMaxdB 35 and LN
    ''' -20 give fi4 = 10^1.4·Ah ≈ 25.1·Ah, and 35-20+20-25·1.4 = 0 there. Only LN -20, -25 and -30
    ''' set the shoulder constants A and B.
    ''' </summary>
    Function ParabolicS672Annex(angle As Double) As Double
        Dim G As Double
        Dim A, B, C, D As Double
        Dim Ah As Double = HalfPowerBW
        Dim fi4 As Double = 10 ^ ((GainMaxdB + LN + 20) / 25) * Ah

        Select Case LN
            Case -20
                A = 2.58
                B = 6.32
            Case -25
                A = 2.88
                B = 6.32
            Case -30
                A = 3.16
                B = 6.32

        End Select

        If angle >= 0 And angle <= A * Ah Then G = GainMaxdB - 3 * (angle / Ah) ^ 2
        If angle > A * Ah And angle <= B * Ah Then G = GainMaxdB + LN
        If angle > B * Ah And angle <= fi4 Then G = GainMaxdB + LN + 20 - 25 * Math.Log10(angle / Ah)
        If angle > fi4 Then G = 0

        Return G
    End Function

    ''' <summary>
    ''' Computes its own beamwidth, 36.4·λ/D, instead of using HalfPowerBW. The -25·log10 slope
    ''' continues past fim, and every result is floored at the LF field.
    ''' </summary>
    Function ParabolicS672Modified(angle As Double) As Double
        Dim Gmin As Double = LF
        Dim G As Double
        Dim A, B, C, D As Double
        Dim Ah As Double = 36.4 * Lambda / Diameter
        Dim fim As Double = 6.32 * Ah * 10 ^ (0.04 * (GainMaxdB + LN))


        If angle < 2.58 * Ah Then G = GainMaxdB - 3 * (angle / Ah) ^ 2
        If angle >= 2.58 * Ah And angle < 6.32 * Ah Then G = GainMaxdB + LN
        If angle >= 6.32 * Ah And angle < fim Then G = GainMaxdB + LN + 25 * Math.Log10(6.32 * Ah) - 25 * Math.Log10(angle)
        If angle >= fim Then G = GainMaxdB + LN + 25 * Math.Log10(6.32 * Ah) - 25 * Math.Log10(angle)
        If G < Gmin Then G = Gmin
        Return G

    End Function

    ''' <summary>
    ''' Same piecewise law as ParabolicApp7, with phi2 as the sidelobe start. It depends on DoverL
    ''' from SetFrequency.
    ''' </summary>
    Function RotatingAntenna(angle As Double) As Double
        Dim G As Double
        Dim phi1 As Double
        Dim phi2 As Double
        Dim G2 As Double


        G2 = 2 + 15 * Math.Log10(DoverL)
        phi1 = 20.0 / DoverL * Math.Sqrt((GainMaxdB - G2))

        If DoverL < 100 Then
            phi2 = 100 / DoverL
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 48 Then G = 52 - 10 * Math.Log10(DoverL) - 25 * Math.Log10(angle)
            If angle >= 48 Then G = 10 - 10 * Math.Log10(DoverL)
        Else
            phi2 = 15.85 * (DoverL) ^ (-0.6)
            If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
            If angle >= phi1 And angle < phi2 Then G = G2
            If angle >= phi2 And angle < 48 Then G = 32 - 25 * Math.Log10(angle)
            If angle >= 48 Then G = -10
        End If
        Return G
    End Function
    ''' <summary>
    ''' A is the beamwidth angle where the parabola has dropped 12 dB. Beyond A the gain falls as
    ''' 15·log10(angle/A). Example: GainMaxdB 10 gives A = 10.76°, and at 21.52° the gain is
    ''' 10-12-4.52 = -6.52 dBi.
    ''' </summary>
    Function F1336Toroidal(angle As Double) As Double
        Dim G As Double
        Dim A As Double
        A = 107.6 * 10 ^ (-GainMaxdB / 10)
        If angle <= A Then
            G = GainMaxdB - (12 * (angle / A) ^ 2)
        Else
            G = GainMaxdB - 12 + 10 * Math.Log10((Math.Abs(angle) / A) ^ -1.5)
        End If
        Return G
    End Function

    ''' <summary>
    ''' B is chosen so that the -32·log10 slope ends exactly at the -8 dBi floor, since
    ''' GainMaxdB-14-(GainMaxdB-6) = -8. Example: GainMaxdB 10 gives A = √2700 ≈ 51.96°.
    ''' </summary>
    Function F1336directional(angle As Double) As Double
        Dim G As Double
        Dim A, B As Double
        A = Math.Sqrt(27000 * 10 ^ (-GainMaxdB / 10))
        B = 1.9 * A * 10 ^ ((Gainmaxdb - 6) / 32)
        If angle <= 1.078 * A Then
            G = GainMaxdB - 12 * (angle / A) ^ 2
        ElseIf angle > 1.078 * A And angle <= 1.9 * A Then
            G = GainMaxdB - 14
        ElseIf angle > 1.9 * A And angle <= B Then
            G = GainMaxdB - 14 - 32 * Math.Log10(angle / 1.9 / A)
        Else
            G = -8.0
        End If
        Return G
    End Function
    ''' <summary>
    ''' The peak is centred on 90°, and B is the half-width of the parabolic band around it.
    ''' Example: GainMaxdB 10 gives A ≈ 0.955 and B ≈ 10.6°, so the parabola covers about 79.4° to
    ''' 100.6° and the log law applies outside it.
    ''' </summary>
    Function ToroidAntenna(angle As Double) As Double
        Dim A As Double = (10 ^ ((GainMaxdB) / 10) + 172.4) / 191.0
        Dim B As Double = (1 / (A * A - 0.818))
        Dim G As Double
        If angle < (90 - B) Then
            G = GainMaxdB - 12 - 10 * Math.Log10(Math.Abs((angle - 90) / B))
        ElseIf angle >= (90 - B) And angle < (B + 90) Then
            G = GainMaxdB - 12 * ((angle - 90) / B) ^ 2
        Else
            G = GainMaxdB - 12 - 10 * Math.Log10(((angle - 90) / B))
        End If
        Return G
    End Function

    ''' <summary>
    ''' A fixed profile independent of GainMaxdB: it rises linearly from 0 dBi to 6 dBi at 63°,
    ''' falls linearly to -8 dBi at 80°, then stays flat.
    ''' </summary>
    Function ShapedAntenna(angle As Double) As Double
        Dim G As Double
        If angle < 63.0 Then
            G = 6.0 * angle / 63.0
        ElseIf angle >= 63.0 And angle < 80 Then
            G = 6.0 - (angle - 63.0) / (80.0 - 63.0) * (6.0 + 8.0)
        Else
            G = -8
        End If

        Return G
    End Function
    ''' <summary>
    ''' Reuses Efficiency as the minimum gain and Diameter as the peak angle. The gain rises
    ''' linearly to GainMaxdB at that angle, then falls at twice the rate and is floored at -5 dBi.
    ''' Example: Gmin -10, GainMaxdB 5 and a 30° peak give -10 at 45°, which is floored to -5.
    ''' </summary>
    Function CardioidAntenna(angle As Double) As Double
        Dim Gmin As Double = Efficiency
        Dim thres As Double = Diameter
        Dim G As Double
        If angle < thres Then
            G = (Gmin + (Gainmaxdb - Gmin) * angle / thres)
        Else
            G = (GainMaxdB - 2.0 * (GainMaxdB - Gmin) * (angle - thres) / thres)
            If G < -5.0 Then G = -5.0
        End If
        Return G
    End Function
    ''' <summary>
    ''' The gain floor is 26.66 dB below peak. It climbs 0.666 dB/° from 50° to 90°, holds the peak
    ''' from 90° to 120°, and drops back by 160°.
    ''' </summary>
    Function AutomotiveRadarAntenna(angle As Double) As Double
        Dim G As Double
        If angle < 50 Then
            G = GainMaxdB - 26.66
        ElseIf angle >= 50 And angle < 90 Then
            G = GainMaxdB - 26.66 + 0.666 * (angle - 50)
        ElseIf angle >= 90 And angle < 120 Then
            G = GainMaxdB
        ElseIf angle >= 120 And angle < 160 Then
            G = GainMaxdB - 0.666 * (angle - 120)
        Else
            G = GainMaxdB - 26.66
        End If
        Return G
    End Function

    Function OmnidirectionalAntenna(angle As Double) As Double

        Return GainMaxdB
    End Function

    ''' <summary>
    ''' thres is a peak-gain estimate from diameter and frequency in GHz; it replaces GainMaxdB in
    ''' phi1 when the sidelobe level A2 is not below the peak. Example: D = 0.45 m at 12 GHz gives
    ''' thres ≈ 32.05 dB. Past Phi3I the gain stays at the level A3 reached there.
    ''' </summary>
    Function ParabolicSpecial(angle As Double) As Double
        Dim G As Double
        Dim thres As Double = 10.0 * Math.Log10(0.55 * 100.0 * Diameter ^ 2 * (Frequency) ^ 2)

        Dim A2 As Double = K1I - K2I * Math.Log10(Phi2I)
        Dim phi1 As Double
        If A2 < GainMaxdB Then
            phi1 = 20 / DoverL * Math.Sqrt(GainMaxdB - A2)
        Else
            phi1 = 20 / DoverL * Math.Sqrt(thres - A2)
        End If

        Dim A3 As Double = K1I - K2I * Math.Log10(Phi3I)

        If angle < phi1 Then G = GainMaxdB - 2.5 * (DoverL * angle) ^ 2 / 1000
        If angle >= phi1 And angle < Phi2I Then G = A2
        If angle >= Phi2I And angle < Phi3I Then G = K1I - K2I * Math.Log10(angle)
        If angle >= Phi3I Then G = A3

        Return G
    End Function
    ''' <summary>
    ''' Below the first point it returns the first gain. Between consecutive points it interpolates
    ''' linearly, so angles must rise for a segment to be found; otherwise it falls back to the last
    ''' gain. An empty list returns 0. Example with (0,40),(10,20),(30,-10): 5° gives
    ''' 40+(20-40)·5/10 = 30, and 40° gives -10.
    ''' </summary>
    Function UserDesignAntenna(angle As Double) As Double
        Dim G As Double
        Dim found As Boolean = False
        If UDAlist.Count > 0 Then
            If angle < UDAlist(0)(0) Then G = UDAlist(0)(1) : found = True
            For i = 1 To UDAlist.Count - 1
                If angle >= UDAlist(i - 1)(0) And angle < UDAlist(i)(0) Then
                    G = UDAlist(i - 1)(1) + (UDAlist(i)(1) - UDAlist(i - 1)(1)) * (angle - UDAlist(i - 1)(0)) / (UDAlist(i)(0) - UDAlist(i - 1)(0))
                    found = True
                End If
            Next
        End If
        If Not found And UDAlist.Count > 0 Then
            G = UDAlist(UDAlist.Count - 1)(1)
        End If
        Return G
    End Function
    Function IsoFlux(angle As Double) As Double
        ' Ga(φ) = 0 dBi for  0° ≤ φ ≤ 40°
        ' Ga(φ) = Ga(max) ∙ sin((φ − 40)180/35) for 40° ≤ φ ≤ 70°
        ' Ga(φ) = Ga(max) ∙ sin((φ − 40)180/35) – 3.5∙(φ-70) for 70° ≤ φ ≤ 90°
        Dim G As Double

        If angle <= 40 Then G = 0
        ' The degree argument is converted to radians for Math.Sin. At 57.5° the argument is 90°,
        ' giving GainMaxdB; at 70° it is about 154.3°, giving 0.434·GainMaxdB.
        If angle > 40 And angle <= 70 Then G = GainMaxdB * Math.Sin((angle - 40) * 180 / 35 / (180 / Math.PI))
        If angle > 70 Then G = GainMaxdB * Math.Sin((angle - 40) * 180 / 35 / (180 / Math.PI)) - 3.5 * (angle - 70)

        IsoFlux = G

    End Function

    ''' <summary>
    ''' Same structure as ParabolicS672, with a main-lobe exponent of 1.5 and shoulder constants for
    ''' LN -15, -20, -25 and -30. Each call also resets the LF field to 0.
    ''' </summary>
    Function ParabolicS1528(angle As Double) As Double
        Dim A, B, C, D1 As Double
        Dim G, nbeta, LFS, Gmin, fi1 As Double

        Dim Ah As Double = HalfPowerBW
        Select Case LN
            Case -15
                B = 2.58 * Math.Sqrt((1.0 - 1.4 * Math.Log10(Z)))
                A = 6.32
                nbeta = 1.5
            Case -20
                B = 2.58 * Math.Sqrt((1.0 - Math.Log10(Z)))
                A = 6.32
                nbeta = 1.5
            Case -25
                B = 2.58 * Math.Sqrt((1.0 - 0.6 * Math.Log10(Z)))
                A = 6.32
                nbeta = 1.5
            Case -30
                B = 2.58 * Math.Sqrt((1.0 - 0.4 * Math.Log10(Z)))
                A = 6.32
                nbeta = 1.5
        End Select

        LFS = 15.0 + LN + 0.25 * GainMaxdB + 5 * Math.Log10(Z)
        If LFS < 0.0 Then LFS = 0.0
        Gmin = -2.5
        LF = 0.0
        fi1 = A * Ah * 10 ^ (0.04 * (GainMaxdB + LN - LF))

        If angle >= 0 And angle <= B * Ah Then G = GainMaxdB - 3 * (angle / Ah) ^ (nbeta)
        If angle > B * Ah And angle <= 0.5 * A * Ah Then G = GainMaxdB + LN + 20 * Math.Log10(Z)
        If angle > 0.5 * A * Ah And angle <= A * Ah Then G = GainMaxdB + LN
        If angle > A * Ah And angle <= fi1 Then G = GainMaxdB + LN + 25 * Math.Log10(A * Ah) - 25 * Math.Log10(angle)
        If angle > fi1 And angle <= 90 Then G = LF
        If angle > 90 Then G = LFS
        Return G
    End Function

End Class
