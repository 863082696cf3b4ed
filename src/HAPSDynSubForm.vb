''' <summary>
''' A parameter panel for a HAPS system: ID, a longitude/latitude box, station altitude, spacing and
''' count, and a surface area. Every edit reruns CheckPars. Leaving a geographic or area field
''' reruns AdjustArea, which either derives the upper latitude from the requested area (LimitedArea
''' checked) or derives the area from the box. Both calculations sum 0.001° latitude strips on a
''' sphere of radius 6378.1366 km. Two check buttons act as a pair that picks which layout group,
''' area or distance, is shown.
''' </summary>
Public Class HAPSDynSubForm

    Public Sub New()
        InitializeComponent()
        initFormat()
    End Sub

    Private Sub initFormat()

        SetFormat(LongitudeStart, "##0.00000 deg")
        SetFormat(LatitudeStart, "##0.00000 deg")
        SetFormat(LongitudeEnd, "##0.00000 deg")
        SetFormat(LatitudeEnd, "##0.00000 deg")
        SetFormat(AltitudeStation, "######0.0000 km")
        SetFormat(DistanceStation, "######0.0000 km")
        SetFormat(NumberStations, "###0")
        SetFormat(SurfaceArea, "#######0.00 km")

        ' The distance group starts visible and the area group hidden, the same state the
        ' DeplDistance branch of Deployment_CheckedChanged sets.
        LCGArea.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCGDistance.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        LongitudeStart.Text = 0
        LongitudeEnd.Text = 10
        LatitudeStart.Text = 0
        LatitudeEnd.Text = 10

        LimitedArea.Checked = True
        LimitedArea.Text = "Limitation of area" & vbCrLf & "by adjustment" & vbCrLf & "of upper latitude"

        SurfaceArea.Text = 10.ToString
        AltitudeStation.Text = (0).ToString
        DistanceStation.Text = 10.ToString
        NumberStations.Text = 1.ToString

        ' The defaults are set before this first calculation. With LimitedArea on, a 10° wide
        ' strip at the equator already covers about 124 km² in its first 0.001° step, which
        ' exceeds the 10 km² target, so LatitudeEnd starts at 0.001.
        AdjustArea()

        ID.Text = "New HAPS system"
        ID.ToolTip = "The ID shall be shorten than " & MaxIDLength.ToString & " characters"

        setTooltip(SurfaceArea, "Area", ">", "0 km2")
        setTooltip(LongitudeStart, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeStart, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(LongitudeEnd, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeEnd, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(AltitudeStation, "Altitude", ">=", "0 km")
        setTooltip(DistanceStation, "Distance", ">", "0 km")
        setTooltip(NumberStations, "Number of stations", ">", "0")

    End Sub

    'Checks on prameters
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles SurfaceArea.EditValueChanged, ID.EditValueChanged, NumberStations.EditValueChanged, AltitudeStation.EditValueChanged, DistanceStation.EditValueChanged, LongitudeStart.EditValueChanged, LongitudeEnd.EditValueChanged, LatitudeStart.EditValueChanged, LatitudeEnd.EditValueChanged
        CheckPars()
    End Sub

    ' This checks feed the panel controls
    Private Function CheckPars() As Boolean
        ' Each check runs even after an earlier one fails, so every field is checked and the
        ' result is False if any check fails. The edit handler ignores the returned value.
        CheckPars = True

        If Not checkTextEditValue(SurfaceArea, ">", 0) Then CheckPars = False

        If Not checkTextEditValue(LongitudeStart, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(LatitudeStart, "=<>=", -90, 90) Then CheckPars = False
        If Not checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then CheckPars = False
        If Not checkTextEditValue(DistanceStation, ">", 0) Then CheckPars = False
        If Not checkTextEditValue(NumberStations, ">", 0) Then CheckPars = False
        If Not checkTextEditValue(AltitudeStation, ">=", 0) Then CheckPars = False

        If Not checkLengthID(ID) Then CheckPars = False

        ' Start-before-end ordering is only checked when both ends pass their range checks. The
        ' non-short-circuit And evaluates both calls.
        If checkTextEditValue(LongitudeStart, "=<>=", -180, 180) And checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then
            If Not checkStartBegin(LongitudeStart, LongitudeEnd) Then CheckPars = False
        End If

        If checkTextEditValue(LatitudeStart, "=<>=", -90, 90) And checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then
            If Not checkStartBegin(LatitudeStart, LatitudeEnd) Then CheckPars = False
        End If

    End Function

    ' This allocates a square area, and calculates the upper latitude
    Private Sub CalculateFixedArea()

        Dim Area As Double = TextBoxToDouble(SurfaceArea.Text)
        Dim LonStart As Double = TextBoxToDouble(LongitudeStart.Text)
        Dim LonEnd As Double = TextBoxToDouble(LongitudeEnd.Text)
        Dim LatStart As Double = TextBoxToDouble(LatitudeStart.Text)
        Dim LatEnd As Double = TextBoxToDouble(LatitudeEnd.Text)

        Dim step0 As Double
        Dim Area_temp As Double
        Dim loc_WidthUp As Double
        Dim loc_WidthDown As Double
        Dim loc_DeltaArea As Double

        ' An area of zero is replaced by a 2,000,000 km² target.
        If Area = 0 Then Area = 2000000.0
        step0 = 0.001

        ' The integration starts from the lower latitude, so the current upper latitude is
        ' discarded and recomputed.
        LatEnd = LatStart
        Area_temp = 0
        Do

            ' 40075.014… equals 2π × 6378.1366, so this is the length of the parallel at LatEnd
            ' across the longitude span. 57.2957… converts degrees to radians.
            loc_WidthUp = 40075.01417230436 * (LonEnd - LonStart) / 360 * Math.Cos(LatEnd / 57.29577951308232)
            LatEnd += step0
            loc_WidthDown = 40075.01417230436 * (LonEnd - LonStart) / 360 * Math.Cos(LatEnd / 57.29577951308232)

            ' Trapezoid rule: the mean of the two widths times the strip height R·Δφ, about 0.1113
            ' km per 0.001°.
            loc_DeltaArea = (loc_WidthUp + loc_WidthDown) / 2 * 6378.1366 * step0 / 57.29577951308232
            Area_temp += loc_DeltaArea

        Loop Until Area_temp >= Area Or LatEnd > 90

        ' The loop stops at the first strip where the accumulated area reaches the target, so the
        ' result can overshoot by up to one strip. The loop can also exit just past 90, hence the
        ' clamp.
        LatitudeEnd.Text = Math.Min(LatEnd, 90).ToString

    End Sub

    ' This calculates the surface area defined by a square and LAT/LON limitations
    Private Sub CalculateIntArea()

        Dim Area As Double = 0
        Dim LonStart As Double = TextBoxToDouble(LongitudeStart.Text)
        Dim LonEnd As Double = TextBoxToDouble(LongitudeEnd.Text)
        Dim LatStart As Double = TextBoxToDouble(LatitudeStart.Text)
        Dim LatEnd As Double = TextBoxToDouble(LatitudeEnd.Text)

        Dim step0 As Double
        Dim loc_Lat As Double
        Dim loc_WidthUp As Double
        Dim loc_WidthDown As Double
        Dim loc_DeltaArea As Double

        step0 = 0.001

        loc_Lat = LatStart
        ' Do…Loop Until runs the body at least once, so LatEnd ≤ LatStart still adds one strip.
        ' For a 0–10° by 0–10° box the sum is about 1.23 million km², close to R²·Δλ·(sin 10° −
        ' sin 0°).
        Do

            loc_WidthUp = 40075.01417230436 * (LonEnd - LonStart) / 360 * Math.Cos(loc_Lat / 57.29577951308232)
            loc_Lat += step0
            loc_WidthDown = 40075.01417230436 * (LonEnd - LonStart) / 360 * Math.Cos(loc_Lat / 57.29577951308232)

            loc_DeltaArea = (loc_WidthUp + loc_WidthDown) / 2 * 6378.1366 * step0 / 57.29577951308232
            Area += loc_DeltaArea

        Loop Until loc_Lat >= LatEnd
        ' In this mode the computed area overwrites whatever the user typed in SurfaceArea.
        SurfaceArea.Text = Area.ToString

    End Sub

    ' This recalculates area after user modificaiton 
    Private Sub AreaModification_Leave(sender As Object, e As EventArgs) Handles SurfaceArea.Leave, LongitudeStart.Leave, LongitudeEnd.Leave, LatitudeStart.Leave, LatitudeEnd.Leave
        ' In limited mode this rewrites LatitudeEnd. Otherwise it rewrites SurfaceArea.
        AdjustArea()
    End Sub

    ' This adjust geometrically the area or lat. of ending to define an area according to the variabiles previously modified
    Private Sub AdjustArea()
        ' Exactly one of the two calculations runs, chosen by the checkbox.
        If LimitedArea.Checked Then CalculateFixedArea()
        If Not LimitedArea.Checked Then CalculateIntArea()
    End Sub

    Private Sub LimitedArea_CheckedChanged(sender As Object, e As EventArgs) Handles LimitedArea.CheckedChanged
        AdjustArea()
    End Sub

    ' This enables the correct deployment area selection
    Private Sub Deployment_CheckedChanged(sender As Object, e As EventArgs) Handles DeplArea.CheckedChanged, DeplDistance.CheckedChanged

        Dim Child As DevExpress.XtraEditors.CheckButton = CType(sender, DevExpress.XtraEditors.CheckButton)

        ' The branch is chosen by comparing the sender's control name against literal strings.
        Select Case Child.Name

            Case "DeplArea"
                If DeplArea.Checked Then
                    ' Clearing the other button raises this handler again, but that branch does
                    ' nothing because its button is unchecked. Disabling the checked button stops
                    ' it from being unchecked directly, so exactly one stays on.
                    DeplDistance.Checked = False
                    DeplDistance.Enabled = True
                    DeplArea.Enabled = False

                    LCGArea.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCGDistance.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LayoutControl1.BestFit()
                End If
            Case "DeplDistance"
                If DeplDistance.Checked Then
                    DeplArea.Checked = False
                    DeplArea.Enabled = True
                    DeplDistance.Enabled = False

                    LCGArea.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCGDistance.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LayoutControl1.BestFit()
                End If
        End Select

    End Sub

End Class
