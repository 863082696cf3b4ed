' Holds the input form for a mobile station area: an ID, a longitude/latitude box, a mean
' altitude, a surface area and a station count. The constructor applies display formats, tooltips
' and defaults, then runs AdjustArea once so the area and the box start out consistent. Every edit
' revalidates all fields through CheckPars. Leaving the area or a coordinate field, or toggling
' LimitedArea, calls AdjustArea. When LimitedArea is checked, the upper latitude is derived from
' the area; otherwise the area is derived from the box.
Imports DevExpress.XtraEditors

Public Class ITMobileDynSubForm

    Sub New()
        InitializeComponent()
        Call initFormat()
    End Sub


    Private Sub initFormat()
        Call SetFormat(LongitudeStart, "##0.00000 deg")
        Call SetFormat(LatitudeStart, "##0.00000 deg")
        Call SetFormat(LongitudeEnd, "##0.00000 deg")
        Call SetFormat(LatitudeEnd, "##0.00000 deg")
        Call SetFormat(MeanAltitude, "######0.0000 km")

        LongitudeStart.Text = 0
        LongitudeEnd.Text = 0
        LatitudeStart.Text = 0
        LatitudeEnd.Text = 90
        ' Chr(13)+Chr(10) is a CR/LF pair, which splits the check box caption over three lines.
        LimitedArea.Text = "Limitation of area" + Chr(13) + Chr(10) + "by adjustment" + Chr(13) + Chr(10) + "of upper latitude"

        Call SetFormat(SurfaceArea, "#######0.00 km")
        ' These values replace the ones set just above, giving a 0–10 deg longitude by 0–10 deg
        ' latitude box with an area of 10.
        LongitudeStart.Text = 0
        LongitudeEnd.Text = 10
        LatitudeStart.Text = 0
        LatitudeEnd.Text = 10
        LimitedArea.Checked = True
        SurfaceArea.Text = CDbl(10).ToString
        MeanAltitude.Text = CDbl(0).ToString
        NumberStations.Text = CDbl(1).ToString

        ' LimitedArea is checked at this point, so this call recomputes LatitudeEnd from the
        ' default area of 10 and replaces the value of 10 set above.
        Call AdjustArea()

        ID.Text = "New Mobile"
        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"

        Call setTooltip(LongitudeStart, "Longitude", "=<>=", "-180", "180 deg")
        Call setTooltip(LatitudeStart, "Latitude", "=<>=", "-90", "90 deg")
        Call setTooltip(LongitudeEnd, "Longitude", "=<>=", "-180", "180 deg")
        Call setTooltip(LatitudeEnd, "Latitude", "=<>=", "-90", "90 deg")
        Call setTooltip(MeanAltitude, "Altitude", ">=", "0 km")
        Call setTooltip(SurfaceArea, "Area", ">", "0 km2")
        Call setTooltip(NumberStations, "Stations number", ">", "0")
    End Sub
    ''' <summary>
    ''' Every check runs even after one fails, so all invalid fields are evaluated in one pass and
    ''' the result is True only if every check passes.
    ''' </summary>
    Private Function CheckPars() As Boolean

        CheckPars = True
        If Not checkLengthID(ID) Then CheckPars = False
        If Not checkTextEditValue(SurfaceArea, ">", 0) Then CheckPars = False

        If Not checkTextEditValue(LongitudeStart, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then CheckPars = False

        If Not checkTextEditValue(LatitudeStart, "=<>=", -90, 90) Then CheckPars = False
        If Not checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then CheckPars = False

        If Not checkTextEditValue(MeanAltitude, ">=", 0) Then CheckPars = False

        If Not checkTextEditValue(NumberStations, ">", 0) Then CheckPars = False

        ' The start-before-end check runs only when both bounds are within range. The bounds are
        ' checked again here with And, which evaluates both operands.
        If checkTextEditValue(LongitudeStart, "=<>=", -180, 180) And checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then
            If Not checkStartBegin(LongitudeStart, LongitudeEnd) Then CheckPars = False
        End If

        If checkTextEditValue(LatitudeStart, "=<>=", -90, 90) And checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then
            If Not checkStartBegin(LatitudeStart, LatitudeEnd) Then CheckPars = False
        End If

    End Function
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles ID.EditValueChanged, SurfaceArea.EditValueChanged, LongitudeEnd.EditValueChanged, LongitudeStart.EditValueChanged, LatitudeEnd.EditValueChanged, LatitudeStart.EditValueChanged, MeanAltitude.EditValueChanged, NumberStations.EditValueChanged
        Call CheckPars()
    End Sub


    ''' <summary>
    ''' MeanAltitude and NumberStations are not listed because they play no part in the area
    ''' calculation. In limited mode, leaving LatitudeEnd replaces what was typed with the derived
    ''' value.
    ''' </summary>
    Private Sub AreaModification_Leave(sender As Object, e As EventArgs) Handles SurfaceArea.Leave, LongitudeStart.Leave, LatitudeEnd.Leave, LatitudeStart.Leave, LongitudeEnd.Leave
        Call AdjustArea()
    End Sub

    Private Sub AdjustArea()
        If LimitedArea.Checked = True Then
            Dim Surface = TextBoxToDouble(SurfaceArea.Text)
            Dim Long1 = TextBoxToDouble(LongitudeStart.Text)
            Dim Long2 = TextBoxToDouble(LongitudeEnd.Text)
            Dim Lat1 = TextBoxToDouble(LatitudeStart.Text)
            Dim Lat2 = TextBoxToDouble(LatitudeEnd.Text)

            Call CalculateCoordinatesFromArea(Surface, Long1, Long2, Lat1, Lat2)
            ' The result is written back so that the upper latitude shown follows the requested
            ' area.
            LatitudeEnd.Text = Lat2.ToString
        End If

        If LimitedArea.Checked = False Then
            Dim Long1 = TextBoxToDouble(LongitudeStart.Text)
            Dim Long2 = TextBoxToDouble(LongitudeEnd.Text)
            Dim Lat1 = TextBoxToDouble(LatitudeStart.Text)
            Dim Lat2 = TextBoxToDouble(LatitudeEnd.Text)
            Dim Surf = CDbl(0)

            Call CalculateSurfaceArea(Long1, Long2, Lat1, Lat2, Surf)
            ' Surf starts at 0 before the call, and its value after the call is what SurfaceArea
            ' displays.
            SurfaceArea.Text = Surf.ToString
        End If

    End Sub

    Private Sub LimitedArea_CheckedChanged(sender As Object, e As EventArgs) Handles LimitedArea.CheckedChanged
        Call AdjustArea()
    End Sub

End Class
