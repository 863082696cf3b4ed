' Turns a ground location and a geostationary longitude into elevation, azimuth and range, and
' converts between an epoch-based node angle (degrees) and an hh:mm:ss clock time in both
' directions. The constructor runs InitFormat, which sets display masks, default values and a
' first look-angle result. After that, editing either location field or the geostationary
' longitude re-runs ComputeElevAzimuth. The three Compute buttons fill the RAAN, RAANSSO and MLTAN
' fields, and both SSO directions share getAlpha3, which builds on getJulianDate. The two other
' buttons raise CloseEvent with different string tags for the owner to tell apart.
Imports System.Globalization
Public Class GSOUtilities
    Public Event CloseEvent(ByVal windowName As String)
    Public VRlatitude As Double = 0.0
    Public VRLongitude As Double = 0.0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        InitFormat()

    End Sub

    ''' <summary>
    ''' Sets up formats and defaults, then computes once so the result fields are filled when the
    ''' form opens. With every input at zero this takes the overhead branch of ComputeElevAzimuth:
    ''' elevation 90, azimuth 0, range 35768.0000 km.
    ''' </summary>
    Private Sub InitFormat()

        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")

        SetFormatTime(EpochTimeSSO, "HH:mm:ss")
        SetFormatDate(EpochDateSSO, "dd/MM/yyyy")

        SetFormatTime(MLTAN, "HH:mm:ss")

        SetFormat(RAAN, "##0.00000 deg")
        SetFormat(RAANSSO, "##0.00000 deg")

        SetFormat(LongitudeLocation, "##0.00000 deg")
        SetFormat(LatitudeLocation, "##0.00000 deg")
        SetFormat(LongitudeGEO, "##0.00000 deg")
        SetFormat(ElevationGEO, "##0.00000 deg")
        SetFormat(AzimuthGEO, "##0.00000 deg")
        SetFormat(RangeGEO, "######0.0000 km")


        setTooltip(LongitudeLocation, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeLocation, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(LongitudeGEO, "Longitude", "=<>=", "-180", "180 deg")

        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"
        EpochDateSSO.DateTime = Date.Today
        EpochTimeSSO.Text = "00:00:00"
        MLTAN.Text = "18:00:00"


        LatitudeLocation.Text = 0.ToString
        LongitudeLocation.Text = 0.ToString
        LongitudeGEO.Text = 0.ToString

        ComputeElevAzimuth()

    End Sub

    ''' <summary>
    ''' Checks every field instead of stopping at the first failure. It returns False if any one of
    ''' the five values is outside its inclusive range.
    ''' </summary>
    Private Function CheckPars() As Boolean

        Dim pars As Boolean = True

        If Not checkTextEditValue(LongitudeLocation, "=<>=", -180, 180) Then
            pars = False
        End If

        If Not checkTextEditValue(LatitudeLocation, "=<>=", -90, 90) Then
            pars = False
        End If

        If Not checkTextEditValue(LongitudeGEO, "=<>=", -180, 180) Then
            pars = False
        End If

        If Not checkTextEditValue(ElevationGEO, "=<>=", 0, 90) Then
            pars = False
        End If

        If Not checkTextEditValue(AzimuthGEO, "=<>=", 0, 360) Then
            pars = False
        End If

        Return pars

    End Function


    ''' <summary>
    ''' Reads the three inputs in degrees and writes elevation, azimuth and range back as formatted
    ''' text.
    ''' </summary>
    Private Sub ComputeElevAzimuth()

        Dim Altitude As Double = 35768
        Dim LongitudeLocal As Double = TextBoxToDouble(LongitudeLocation.Text)
        Dim LatitudeLocal As Double = TextBoxToDouble(LatitudeLocation.Text)
        Dim LongitudeSat As Double = TextBoxToDouble(LongitudeGEO.Text)

        'quantità espresse in deg
        Dim lambdastart As Double = LongitudeLocal - LongitudeSat
        ' Wraps the longitude difference into [-180, 180). For example, 190 gives Floor(370/360)=1
        ' and becomes -170, and 180 becomes -180.
        lambdastart = lambdastart - Math.Floor((lambdastart + 180) / 360) * 360
        Dim lambdastartrad As Double = lambdastart / 57.29577951308232
        Dim LatitudeLocalRad As Double = (LatitudeLocal / 57.29577951308232)

        Dim el_ As Double
        Dim az_ As Double
        Dim Range_ As Double

        ' A satellite almost straight overhead is fixed at 90/0. That avoids the azimuth formula,
        ' which has no meaningful direction there.
        If Math.Abs(lambdastartrad) < 0.001 And Math.Abs(LatitudeLocal) < 0.001 Then

            el_ = 90
            az_ = 0

        ElseIf LatitudeLocal = 0 Then

            el_ = (57.29577951308232 * Math.Atan((Math.Cos(lambdastartrad) * Math.Cos(LatitudeLocalRad) - 0.1512) / Math.Sqrt(1 - Math.Cos(lambdastartrad) * Math.Cos(lambdastartrad) * Math.Cos(LatitudeLocalRad) * Math.Cos(LatitudeLocalRad))))
            If lambdastartrad > 0 Then
                az_ = 270
            Else
                az_ = 90
            End If

        Else

            el_ = (57.29577951308232 * Math.Atan((Math.Cos(lambdastartrad) * Math.Cos(LatitudeLocalRad) - 0.1512) / Math.Sqrt(1 - Math.Cos(lambdastartrad) * Math.Cos(lambdastartrad) * Math.Cos(LatitudeLocalRad) * Math.Cos(LatitudeLocalRad))))
            If (LatitudeLocal > 0) Then
                ' In the northern case, 180 is added to the Atan result, which lies in (-90, 90).
                ' The azimuth therefore falls in (90, 270).
                az_ = 180 + 57.29577951308232 * Math.Atan(Math.Tan(lambdastartrad) / Math.Sin(LatitudeLocalRad))
            End If
            If (LatitudeLocal < 0) Then
                az_ = 57.29577951308232 * Math.Atan(Math.Tan(lambdastartrad) / Math.Sin(LatitudeLocalRad))
                ' In the southern case, negative Atan results are lifted into [0, 360).
                If az_ < 0 Then az_ = az_ + 360
            End If

        End If

        ' Works out range from the elevation with a law-of-cosines form. At el_ = 90, the Sin term
        ' is Sin(pi/2 + Asin(0)) = 1, so the root collapses to Altitude, giving 35768.
        Range_ = Math.Sqrt((Math.Pow(6378.1366 + Altitude, 2) + 6378.1366 * 6378.1366) - 2 * (6378.1366 + Altitude) * 6378.1366 * Math.Sin((el_ / 57.29577951308232) + Math.Asin(6378.1366 / (6378.1366 + Altitude) * Math.Cos(el_ / 57.29577951308232))))

        RangeGEO.Text = Range_.ToString("######0.0000 km")
        AzimuthGEO.Text = az_.ToString("##0.00000 deg")
        ElevationGEO.Text = el_.ToString("##0.00000 deg")

    End Sub

    Private Sub ElevAzimuthChange_EditValueChanged(sender As Object, e As EventArgs) Handles LatitudeLocation.EditValueChanged, LongitudeGEO.EditValueChanged,
                                                                                   LongitudeLocation.EditValueChanged

        ComputeElevAzimuth()
        ' CheckPars runs after the computation, so ElevationGEO and AzimuthGEO are checked with
        ' the values just written.
        CheckPars()

    End Sub

    Private Sub CloseAntennaPatternPre_Click(sender As Object, e As EventArgs) Handles CloseButton.Click

        RaiseEvent CloseEvent("GSOUTILITIES")

    End Sub

    Private Sub ComputeGSORAAN_Click(sender As Object, e As EventArgs) Handles ComputeGSORAAN.Click

        ' The time text must match HH:mm:ss exactly, or ParseExact throws.
        Dim epoch As DateTime = getDateTime(EpochDate.DateTime, DateTime.ParseExact(EpochTime.Text, "HH:mm:ss", CultureInfo.InvariantCulture))
        RAAN.Text = (GetStartEarthRotationAngle(epoch)).ToString("##0.00000 deg")


    End Sub

    Private Sub DateFromVictim_Click(sender As Object, e As EventArgs) Handles DateFromVictim.Click

        RaiseEvent CloseEvent("GSOfromVictim")

    End Sub
    ''' <summary>
    ''' Reads the clock time in MLTAN as decimal hours and adds 15 degrees for each hour past 12 to
    ''' getAlpha3. Example: at 18:00:00 the result is alpha + 90, wrapped into [0, 360). If parsing
    ''' fails, it shows a warning and returns 0.0.
    ''' </summary>
    Private Function GetSSORAAN() As Double

        Dim ssoRaan As Double = 0.0

        Try
            Dim sorEpoch As DateTime = getDateTime(EpochDateSSO.DateTime, DateTime.ParseExact(EpochTimeSSO.Text, "HH:mm:ss", CultureInfo.InvariantCulture))
            Dim date2 As DateTime = DateTime.ParseExact(MLTAN.Text, "HH:mm:ss", CultureInfo.InvariantCulture)
            Dim mltanDeg As Double = date2.Second / 3600 + date2.Minute / 60 + date2.Hour
            ssoRaan = getAlpha3(sorEpoch) + 15 * (mltanDeg - 12)
            ssoRaan = ssoRaan - Math.Floor(ssoRaan / 360) * 360

        Catch ex As Exception
            Dim popUp As New MsgPopUp("WARNING!" + Chr(13) + Chr(10) + "Check input values")
            popUp.ShowDialog()
            popUp.Dispose()
        End Try

        Return ssoRaan

    End Function

    ''' <summary>
    ''' Does the reverse of GetSSORAAN. Hours = (RAAN - alpha)/15 + 12, wrapped into [0, 24).
    ''' Example: a difference of -270 gives -6, which wraps to 18, so the result is "18:00:00". If
    ''' anything fails, it shows a warning and returns "00:00:00".
    ''' </summary>
    Private Function GetSSOMLTAN() As String

        Dim theMLTAN As String = "00:00:00"

        Try
            Dim sorEpoch As DateTime = getDateTime(EpochDateSSO.DateTime, DateTime.ParseExact(EpochTimeSSO.Text, "HH:mm:ss", CultureInfo.InvariantCulture))
            Dim ran As Double = TextBoxToDouble(RAANSSO.Text)
            Dim alpha3 As Double = 0
            alpha3 = getAlpha3(sorEpoch)
            Dim ut1 As Double = (ran - alpha3) / 15 + 12
            Dim uta As Double = ut1 - Math.Floor(ut1 / 24) * 24
            ' Splits the fractional hour into minutes and seconds by flooring. For example, 18.5
            ' becomes hh 18, mm 30 and ss 0.
            Dim dd As Double = uta - Math.Floor(uta)
            Dim hh As Double = Math.Floor(uta)
            Dim mm As Double = Math.Floor(dd * 60)
            Dim ss As Double = Math.Floor(dd * 3600 - mm * 60)

            theMLTAN = hh.ToString("00") + ":" + mm.ToString("00") + ":" + ss.ToString("00")

        Catch ex As Exception
            Dim popUp As New MsgPopUp("WARNING!" + Chr(13) + Chr(10) + "Check input values")
            popUp.ShowDialog()
            popUp.Dispose()
        End Try

        Return theMLTAN

    End Function

    ''' <summary>
    ''' Uses whole seconds only, since DateTime.Second drops milliseconds. The Julian date becomes
    ''' centuries of 36525 days counted from 2415020.0. A quadratic in those centuries gives
    ''' seconds, which are turned into hours, wrapped into [0, 24) and multiplied by 15 to give
    ''' degrees in [0, 360).
    ''' </summary>
    Private Function getAlpha3(ByVal referenceEpoch As DateTime) As Double

        Dim dd As Integer = referenceEpoch.Day
        Dim mm As Integer = referenceEpoch.Month
        Dim yy As Integer = referenceEpoch.Year
        Dim hh As Integer = referenceEpoch.Hour
        Dim m As Integer = referenceEpoch.Minute
        Dim s As Integer = referenceEpoch.Second

        Dim juliandate As Double = getJulianDate(yy, mm, dd, hh, m, s)


        Dim TT As Double = (juliandate - 2415020.0) / (36525)

        Dim gmst As Double = (67125.836 + 8640184.542 * TT + 0.0929 * Math.Pow(TT, 2)) / 3600

        gmst = gmst - Math.Floor(gmst / 24) * 24

        Dim alpha As Double = gmst * 15

        Return alpha

    End Function

    ''' <summary>
    ''' The day fraction uses VB's floating "/", so it is not truncated. Example: 2000-01-01
    ''' 12:00:00 gives 730530 + 1721014.5 + 0.5 = 2451545.0.
    ''' </summary>
    Private Function getJulianDate(ByVal year As Integer, ByVal month As Integer, ByVal day As Integer, ByVal hh As Integer, ByVal mm As Integer, ByVal ss As Integer) As Double

        Dim dfrzn As Double = (3600 * (hh) + 60 * (mm) + ss) / (86400)

        ' (month+9)/12 floors to 0 for January and February and to 1 from March on.
        Dim jdCase1 As Double = 367 * year - Math.Floor(7.0 * (year + Math.Floor((month + 9) / 12.0)) / 4.0) + Math.Floor(275 * month / 9.0)
        Dim jdCase2 As Double = +day + 1721013.5
        Dim jdCase3 As Double = +dfrzn
        Dim julianDate As Double = jdCase1 + jdCase2 + jdCase3

        Return julianDate

    End Function

    Private Sub ComputeSSORAAN_Click(sender As Object, e As EventArgs) Handles ComputeSSORAAN.Click

        RAANSSO.Text = GetSSORAAN().ToString("##0.00000 deg")

    End Sub

    ''' <summary>
    ''' This handler is wired to SimpleButton1. It writes the clock time derived from the RAANSSO
    ''' field back into MLTAN.
    ''' </summary>
    Private Sub ComputeSSORMLTAN_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        MLTAN.Text = GetSSOMLTAN()


    End Sub
End Class
