''' <summary>
''' A form for entering a region (start and end longitude, latitude, azimuth and elevation), a mean
''' altitude, a station count, a surface area and an ID. The constructor applies display formats,
''' default values and tooltips. Every edit of any input reruns the full parameter check. Leaving a
''' longitude, latitude or area box, or toggling LimitedArea, reruns AdjustArea. When LimitedArea is
''' checked, the surface area drives the upper latitude; when it is unchecked, the surface area is
''' computed from the four coordinates.
''' </summary>
Public Class ITFSSDynSubForm
    Sub New()
        '' This call is required by the designer.
        InitializeComponent()
        '' Add any initialization after the InitializeComponent() call.
        Me.initFormat()
    End Sub
    ''' <summary>
    ''' Formats are applied before defaults are written. LimitedArea is checked before AdjustArea
    ''' runs at the end of the defaults, so with area 10 the default upper latitude of 10 is
    ''' replaced by a value derived from that area.
    ''' </summary>
    Private Sub initFormat()
        SetFormat(Me.LongitudeStart, "##0.00000 deg")
        SetFormat(Me.LatitudeStart, "##0.00000 deg")
        SetFormat(Me.AzimuthStart, "##0.00000 deg")
        SetFormat(Me.LongitudeEnd, "##0.00000 deg")
        SetFormat(Me.LatitudeEnd, "##0.00000 deg")
        SetFormat(Me.AzimuthEnd, "##0.00000 deg")
        SetFormat(Me.ElevationEnd, "##0.00000 deg")
        SetFormat(Me.ElevationStart, "##0.00000 deg")
        SetFormat(Me.MeanAltitude, "######0.0000 km")
        SetFormat(Me.NumberStations, "####0")
        Me.LimitedArea.Text = "Limitation of area" & ControlChars.NewLine & _
            "by adjustment" & ControlChars.NewLine & _
            "of upper latitude"

        SetFormat(Me.SurfaceArea, "#######0.00 km")

        Me.LongitudeStart.Text = 0
        Me.LongitudeEnd.Text = 10
        Me.LatitudeStart.Text = 0
        Me.LatitudeEnd.Text = 10

        Me.LimitedArea.Checked = True

        Me.AzimuthStart.Text = 0.ToString
        Me.AzimuthEnd.Text = 10.ToString
        Me.SurfaceArea.Text = 10.ToString
        Me.ElevationStart.Text = 0.ToString
        Me.ElevationEnd.Text = 10.ToString
        Me.MeanAltitude.Text = 0.ToString
        Me.NumberStations.Text = 1.ToString
        ' This call comes after SurfaceArea holds its default, so the derived upper latitude
        ' starts from an area of 10 rather than whatever the box held earlier.
        Me.AdjustArea()

        Me.ID.Text = "New FS"
        Me.ID.ToolTip = "The ID shall be shorten than " & MaxIDLength.ToString & " characters"

        'TooltipText 
        setTooltip(LongitudeStart, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeStart, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(LongitudeEnd, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeEnd, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(AzimuthStart, "Azimuth", "=<>=", "0", "360 deg")
        setTooltip(AzimuthEnd, "Azimuth", "=<>=", "0", "360 deg")
        setTooltip(ElevationStart, "Elevation", "=<>=", "0", "90 deg")
        setTooltip(ElevationEnd, "Elevation", "=<>=", "0", "90 deg")
        setTooltip(MeanAltitude, "Altitude", ">=", "0 km")
        setTooltip(NumberStations, "Number of stations", ">", "0")
        setTooltip(SurfaceArea, "Area", ">", "0 km2")
    End Sub
    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so each control is checked on
    ''' every call. Returns False if any check fails.
    ''' </summary>
    Private Function CheckPars() As Boolean
        Dim check As Boolean
        check = True
        If Not checkLengthID(Me.ID) Then check = False
        ''TextBox Control
        If Not checkTextEditValue(LongitudeStart, "=<>=", -180, 180) Then check = False
        If Not checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then check = False

        If Not checkTextEditValue(LatitudeStart, "=<>=", -90, 90) Then check = False
        If Not checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then check = False

        If Not checkTextEditValue(AzimuthStart, "=<>=", 0, 360) Then check = False
        If Not checkTextEditValue(AzimuthEnd, "=<>=", 0, 360) Then check = False

        If Not checkTextEditValue(ElevationStart, "=<>=", 0, 90) Then check = False
        If Not checkTextEditValue(ElevationEnd, "=<>=", 0, 90) Then check = False

        If Not checkTextEditValue(MeanAltitude, ">=", 0) Then check = False

        If Not checkTextEditValue(NumberStations, ">", 0) Then check = False

        ' The start/end order of a pair is checked only when both values are in range. Because And
        ' does not short-circuit, both range checks always run. Example: a start longitude of 200
        ' fails its range check, so the order check for longitude is skipped.
        If checkTextEditValue(LongitudeStart, "=<>=", -180, 180) And _
            checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then
            If Not checkStartBegin(LongitudeStart, LongitudeEnd) Then check = False
        End If

        If checkTextEditValue(LatitudeStart, "=<>=", -90, 90) And _
            checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then
            If Not checkStartBegin(LatitudeStart, LatitudeEnd) Then check = False
        End If

        If checkTextEditValue(AzimuthStart, "=<>=", 0, 360) And _
            checkTextEditValue(AzimuthEnd, "=<>=", 0, 360) Then
            If Not checkStartBegin(AzimuthStart, AzimuthEnd) Then check = False
        End If

        If checkTextEditValue(ElevationStart, "=<>=", 0, 90) And _
            checkTextEditValue(ElevationEnd, "=<>=", 0, 90) Then
            If Not checkStartBegin(ElevationStart, ElevationEnd) Then check = False
        End If

        ' The area is checked here even when AdjustArea computed it from the coordinates.
        If Not checkTextEditValue(SurfaceArea, ">", 0) Then check = False

        Return check
    End Function
    ''' <summary>
    ''' Any edit, the ID included, reruns the checks. The Boolean result is not used here.
    ''' </summary>
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles LongitudeStart.EditValueChanged, LongitudeEnd.EditValueChanged, LatitudeStart.EditValueChanged, LatitudeEnd.EditValueChanged, ElevationStart.EditValueChanged, ElevationEnd.EditValueChanged, AzimuthStart.EditValueChanged, AzimuthEnd.EditValueChanged, NumberStations.EditValueChanged, MeanAltitude.EditValueChanged, SurfaceArea.EditValueChanged, ID.EditValueChanged
        CheckPars()
    End Sub
    ''' <summary>
    ''' Only longitude, latitude and area boxes are wired here, because azimuth and elevation are
    ''' not inputs to AdjustArea. Leaving LatitudeEnd while LimitedArea is checked recomputes it
    ''' from the area, which overwrites what was just typed.
    ''' </summary>
    Private Sub AreaModification_Leave(sender As Object, e As EventArgs) Handles LongitudeStart.Leave, LongitudeEnd.Leave, LatitudeStart.Leave, LatitudeEnd.Leave, SurfaceArea.Leave
        AdjustArea()
    End Sub
    Private Sub AdjustArea()
        ' Checked mode: the four coordinates and the area are passed on, and only the upper
        ' latitude box is written back. The longitudes and the lower latitude stay as typed.
        If (Me.LimitedArea.Checked = True) Then
            Dim S As Double
            Dim LonSt As Double, LonEnd As Double, LatSt As Double, LatEnd As Double

            S = TextBoxToDouble(Me.SurfaceArea.Text)

            LonSt = TextBoxToDouble(Me.LongitudeStart.Text)
            LonEnd = TextBoxToDouble(Me.LongitudeEnd.Text)
            LatSt = TextBoxToDouble(Me.LatitudeStart.Text)
            LatEnd = TextBoxToDouble(Me.LatitudeEnd.Text)

            Call CalculateCoordinatesFromArea(S, LonSt, LonEnd, LatSt, LatEnd)

            Me.LatitudeEnd.Text = LatEnd.ToString

        End If

        ' Unchecked mode: the area box becomes an output derived from the four coordinates.
        If (Me.LimitedArea.Checked = False) Then
            Dim LonSt As Double, LonEnd As Double, LatSt As Double, LatEnd As Double
            Dim S As Double

            LonSt = TextBoxToDouble(Me.LongitudeStart.Text)
            LonEnd = TextBoxToDouble(Me.LongitudeEnd.Text)
            LatSt = TextBoxToDouble(Me.LatitudeStart.Text)
            LatEnd = TextBoxToDouble(Me.LatitudeEnd.Text)

            ' S starts at 0 before the call, so the box receives 0 if the call leaves S unchanged.
            S = 0

            CalculateSurfaceArea(LonSt, LonEnd, LatSt, LatEnd, S)

            Me.SurfaceArea.Text = S.ToString

        End If
  
    End Sub

    ''' <summary>
    ''' Toggling the box applies the newly selected direction at once, instead of waiting for the
    ''' next Leave.
    ''' </summary>
    Private Sub LimitedArea_CheckedChanged(sender As Object, e As EventArgs) Handles LimitedArea.CheckedChanged
        AdjustArea()
    End Sub

End Class
