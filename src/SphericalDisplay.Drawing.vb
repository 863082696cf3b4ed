' Renders the spherical view onto the shared graphics object graphicsBmp and keeps it in step with
' the simulation. DrawEarth projects the coastline file, the globe's outline and a
' longitude/latitude grid through CoordTransform and ScalePoint, hides far-side points with
' VisibilityOnEarth, and frames the plot with the four corner points. UpdatePlayersPosition then
' overlays one dot per selected victim or interferer player, skipping players hidden by the globe
' (VisibilityOrbits) or outside the frame (CheckPoint), and colours each by link state from
' GetVictimColor or GetInterfererColor before refreshing PictureBox1. Observer state (PositionObs,
' ObsLongitudeRad, ObsLatitudeRad, ObsAltitude) and the frame corners are read by all of these, so
' they must be set before any drawing. The remaining handlers clamp typed view settings, forward
' close and stepping requests as events, and save or print the bitmap BGbmp.
Imports System.Math

Partial Public Class SphericalDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handler signature for the close notification; CloseButton_Click passes the window name
    ''' "SPHERICAL".
    ''' </summary>
    Public Delegate Sub CloseEventEventHandler(windoname As String)
    ''' <summary>
    ''' Handler signature for user requests; the click handlers below pass "NEXT", "CONTINUOS" or
    ''' "SINGLE STEP".
    ''' </summary>
    Public Delegate Sub InteractionEventHandler(interactionName As String)

    'Custom Event:
    'To manage the close of the form

    'Custom Event:
    'To notify the user interaction

    Public Sub DrawEarth()
        Dim PositionXYZ(2) As Double
        Dim Longitude, Latitude As Double
        Dim PointOrbit_LogLan(2) As Double
        Dim ScaledPoint(1), PointAPrev(1) As Integer
        Dim IsOpen, VisibilityPrev, VisibilityStart, VisEarth As Boolean
        Dim SR As System.IO.StreamReader
        Dim Rv, RE, R, z, a, W(), pE_m(), pp() As Double

        Dim Res() As String


        'Draw Coastline
        Dim LogLat(2) As Double
        Dim PointA(1), PointB(1) As Integer
        ' IsOpen means the next visible point starts a new stroke with a one-pixel dot instead of
        ' a line from PointA. It is raised at segment markers and whenever visibility switches
        ' from hidden to visible, so no line is drawn across the hidden side of the globe.
        IsOpen = True
        VisibilityPrev = False
        VisibilityStart = False
        Try
            ' Reads exactly 8363 lines. Each line is either "longitude,latitude", parsed with the
            ' en-US culture, or has "200" as its first field, which draws nothing and only starts
            ' a new polyline.
            SR = New System.IO.StreamReader(MapsFolder & "\SHORES3.dat")
            For n = 1 To 8363
                Res = Split(SR.ReadLine(), ",")
                If Res(0) = "200" Then
                    IsOpen = True
                Else
                    ' Double.TryParse sets the value to 0 when a field fails to parse, so a
                    ' malformed line is plotted at 0 rather than skipped.
                    Double.TryParse(Res(0), Globalization.NumberStyles.Any, culture_enUS, Longitude)
                    Double.TryParse(Res(1), Globalization.NumberStyles.Any, culture_enUS, Latitude)
                    ConvertEarthlonlatXYZ(0, Longitude, Latitude, PositionXYZ)
                    VisEarth = VisibilityOnEarth(PositionXYZ, PositionObs)
                    If VisibilityStart = False And VisEarth = True Then
                        IsOpen = True
                    End If
                    If VisEarth = True Then
                        CoordTransform(PositionXYZ, ObsLongitudeRad, ObsLatitudeRad, PointOrbit_LogLan)
                        ScaledPoint = ScalePoint(PointOrbit_LogLan)
                        If (IsOpen = True) Then
                            graphicsBmp.DrawEllipse(Pens.DarkGray, ScaledPoint(0), ScaledPoint(1), 1, 1)
                            IsOpen = False
                        Else
                            graphicsBmp.DrawLine(Pens.DarkGray, PointA(0), PointA(1), ScaledPoint(0), ScaledPoint(1))
                        End If
                        ' PointA keeps the last plotted point so the next visible point joins to
                        ' it.
                        PointA = ScaledPoint
                    End If
                    VisibilityStart = VisEarth
                End If
            Next
        Catch
            ' Any exception, such as a missing file, ends only the coastline pass with this
            ' message; the outline and grid below still draw because they lie outside the Try.
            MsgBox("Earth Drawing failed.")
        Finally
            ' SR is still Nothing if opening the file threw, hence the check.
            If SR IsNot Nothing Then SR.Close()
        End Try

        'Draw Earth
        Rv = Asin(6378.1366 / GetNorm(PositionObs))
        RE = PI / 2 - Rv
        ' R scales PositionObs so that W lies on the observer line at distance 6378.1366·cos(RE)
        ' from the centre, the centre of the circle of tangent points. In the example this is half
        ' the radius.
        R = 6378.1366 * Cos(RE) / GetNorm(PositionObs)
        ReDim W(2)
        ReDim pE_m(2)
        ReDim pp(2)
        ' 1) center of orbit
        W(0) = R * PositionObs(0)
        W(1) = R * PositionObs(1)
        W(2) = R * PositionObs(2)
        'vector normal to the satellite position p
        pp(0) = 0
        pp(1) = PositionObs(2)
        pp(2) = -PositionObs(1)
        z = 6378.1366 * Sin(RE) / GetNorm(pp)
        pp(0) = pp(0) * z
        pp(1) = pp(1) * z
        pp(2) = pp(2) * z
        'Vector normal to p and pp
        pE_m(0) = PositionObs(1) * pp(2) - pp(1) * PositionObs(2)
        pE_m(1) = PositionObs(2) * pp(0) - pp(2) * PositionObs(0)
        pE_m(2) = PositionObs(0) * pp(1) - pp(0) * PositionObs(1)
        a = 6378.1366 * Sin(RE) / GetNorm(pE_m)
        pE_m(0) = pE_m(0) * a
        pE_m(1) = pE_m(1) * a
        pE_m(2) = pE_m(2) * a
        Dim PositionOrbit(2), PointOrbit(2) As Double
        ' The upper bound is slightly above 2π, so the last segment overlaps the first point and
        ' the outline closes. Every outline point is drawn without a visibility test because the
        ' tangent circle is the visible edge.
        For E As Double = 0 To 6.4402649407 Step 0.01
            PositionOrbit(0) = W(0) + pp(0) * Cos(E) + pE_m(0) * Sin(E)
            PositionOrbit(1) = W(1) + pp(1) * Cos(E) + pE_m(1) * Sin(E)
            PositionOrbit(2) = W(2) + pp(2) * Cos(E) + pE_m(2) * Sin(E)
            CoordTransform(PositionOrbit, ObsLongitudeRad, ObsLatitudeRad, PointOrbit)
            ScaledPoint = ScalePoint(PointOrbit)
            ' The first sample only places a dot; each later sample draws a line from the previous
            ' sample.
            If E = 0 Then
                graphicsBmp.DrawEllipse(Pens.Black, ScaledPoint(0), ScaledPoint(1), 1, 1)
            ElseIf E > 0 Then
                graphicsBmp.DrawLine(Pens.Black, PointAPrev(0), PointAPrev(1), ScaledPoint(0), ScaledPoint(1))
            End If
            PointAPrev = ScaledPoint
            VisibilityStart = VisEarth
        Next

        'Draw LONGITUDE LINE

        IsOpen = True
        VisibilityStart = False
        ' Meridians run every GridStep degrees of longitude, sampled at each whole degree of
        ' latitude, using the same IsOpen and visibility rules as the coastline.
        For L = -180 To 180 Step GridStep
            For B = -90 To 90
                ConvertEarthlonlatXYZ(0, L, B, LogLat)
                VisEarth = VisibilityOnEarth(LogLat, PositionObs)
                If VisibilityStart = False And VisEarth = True Then
                    IsOpen = True
                End If
                If VisEarth = True Then
                    CoordTransform(LogLat, ObsLongitudeRad, ObsLatitudeRad, PointOrbit_LogLan)
                    ScaledPoint = ScalePoint(PointOrbit_LogLan)
                    If (IsOpen = True) Then
                        graphicsBmp.DrawEllipse(Pens.LightGray, ScaledPoint(0), ScaledPoint(1), 1, 1)
                        IsOpen = False
                    Else
                        graphicsBmp.DrawLine(Pens.LightGray, PointA(0), PointA(1), ScaledPoint(0), ScaledPoint(1))
                    End If
                    PointA = ScaledPoint
                End If
                VisibilityStart = VisEarth
            Next
        Next

        'Draw LATITUDE LINE
        For B = -90 To 90 Step GridStep
            ' Parallels run every GridStep degrees of latitude, sampled at each whole degree of
            ' longitude.
            For L = -180 To 180
                ConvertEarthlonlatXYZ(0, L, B, LogLat)
                VisEarth = VisibilityOnEarth(LogLat, PositionObs)
                If VisibilityStart = False And VisEarth = True Then
                    IsOpen = True
                End If
                If VisEarth = True Then
                    CoordTransform(LogLat, ObsLongitudeRad, ObsLatitudeRad, PointOrbit_LogLan)
                    ScaledPoint = ScalePoint(PointOrbit_LogLan)
                    If (IsOpen = True) Then
                        graphicsBmp.DrawEllipse(Pens.LightGray, ScaledPoint(0), ScaledPoint(1), 1, 1)
                        IsOpen = False
                    Else
                        graphicsBmp.DrawLine(Pens.LightGray, PointA(0), PointA(1), ScaledPoint(0), ScaledPoint(1))
                    End If
                    PointA = ScaledPoint
                End If
                VisibilityStart = VisEarth

            Next
        Next

        ' Draws the plot frame from the four corner points; CheckPoint and DrawLegend use the same
        ' corners.
        graphicsBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointUpLeft(0), PointUpLeft(1))
        graphicsBmp.DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1), PointDownLeft(0), PointDownLeft(1))
        graphicsBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointDownRight(0), PointDownRight(1))
        graphicsBmp.DrawLine(Pens.DarkGray, PointUpLeft(0), PointUpLeft(1), PointDownLeft(0), PointDownLeft(1))

    End Sub

    ''' <summary>
    ''' Writes a victim row and, if needed, an interferer row of coloured labels below the frame.
    ''' Only categories whose colour is not Transparent get a label, so labels pack left to right
    ''' with fixed advances per word.
    ''' </summary>
    Private Sub DrawLegend()

        Dim Font As New Font("Arial", 8)
        Dim Brush As New SolidBrush(Color.Black)
        Dim Xoff As Integer
        Xoff = XYOffset / 2
        If VictimTX.Checked = True Or VictimRX.Checked = True Then

            Brush.Color = Color.Black
            ' The victim row sits two pixels below the frame's bottom edge.
            graphicsBmp.DrawString("VICTIM:", Font, Brush, Xoff, PointDownRight(1) + 2)
            Xoff = Xoff + 90
            If ColorVTVRNo.Color <> Color.Transparent Then
                Brush.Color = ColorVTVRNo.Color
                graphicsBmp.DrawString("No Visibility", Font, Brush, Xoff, PointDownRight(1) + 2)
                Xoff = Xoff + 90
            End If
            If ColorVTVRVisible.Color <> Color.Transparent Then
                Brush.Color = ColorVTVRVisible.Color
                graphicsBmp.DrawString("Visibility", Font, Brush, Xoff, PointDownRight(1) + 2)
                Xoff = Xoff + 70
            End If
            If ColorVTVRLink.Color <> Color.Transparent Then
                Brush.Color = ColorVTVRLink.Color
                graphicsBmp.DrawString("Link", Font, Brush, Xoff, PointDownRight(1) + 2)
                Xoff = Xoff + 40

            End If
            If ColorVTVRINTERF.Color <> Color.Transparent Then
                Brush.Color = ColorVTVRINTERF.Color
                graphicsBmp.DrawString("Interference", Font, Brush, Xoff, PointDownRight(1) + 2)
                Xoff = Xoff + 100
            End If
            If ColorVTVRExcess.Color <> Color.Transparent Then
                Brush.Color = ColorVTVRExcess.Color
                graphicsBmp.DrawString("Excess", Font, Brush, Xoff, PointDownRight(1) + 2)
                Xoff = Xoff + 50
            End If

        End If
        If InterfTX.Checked = True Or InterfRX.Checked = True Then
            Dim Yoff_adapt As Integer
            Yoff_adapt = 0
            ' The interferer row is half an XYOffset below the frame, or a quarter when no
            ' victim row was drawn (Xoff still at its start of XYOffset / 2).
            If Xoff = CInt(XYOffset / 2) Then
                Yoff_adapt = PointDownRight(1) + CInt(XYOffset / 4)
            End If
            If Xoff <> CInt(XYOffset / 2) Then
                Yoff_adapt = PointDownRight(1) + CInt(XYOffset / 2)
            End If
            Xoff = XYOffset / 2
            Brush.Color = Color.Black
            graphicsBmp.DrawString("INTERFERER:", Font, Brush, Xoff, Yoff_adapt)
            Xoff = Xoff + 90
            If ColorITIRNO.Color <> Color.Transparent Then
                Brush.Color = ColorITIRNO.Color
                graphicsBmp.DrawString("No Visibility", Font, Brush, Xoff, Yoff_adapt)
                Xoff = Xoff + 90
            End If
            If ColorITIRNoTX.Color <> Color.Transparent Then
                Brush.Color = ColorITIRNoTX.Color
                graphicsBmp.DrawString("Visibility", Font, Brush, Xoff, Yoff_adapt)
                Xoff = Xoff + 70
            End If
            If ColorITIRTX.Color <> Color.Transparent Then
                Brush.Color = ColorITIRTX.Color
                graphicsBmp.DrawString("Link", Font, Brush, Xoff, Yoff_adapt)
            End If

        End If

        'Draw rectangle surrounding the legend
        With graphicsBmp
            ' Boxes the legend area from 2 pixels below the frame down to XYOffset − 1 pixels
            ' below it, across the frame's full width.
            .DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + 2, PointDownRight(0), PointDownRight(1) + 2)
            .DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + XYOffset - 1, PointDownRight(0), PointDownRight(1) + XYOffset - 1)
            .DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + XYOffset - 1, PointDownLeft(0), PointDownLeft(1) + 2)
            .DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1) + XYOffset - 1, PointDownRight(0), PointDownRight(1) + 2)
        End With
        ' The font and brush are created on every call, so they are released here.
        Brush.Dispose()
        Font.Dispose()
    End Sub

    ''' <summary>
    ''' Redraws the view on demand; field edits alone do not redraw.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles RefreshViewBtn.Click
        RefreshChart()
    End Sub

    ''' <summary>
    ''' Validation runs when focus leaves any of the five view fields.
    ''' </summary>
    Private Sub Fields_Leave(sender As System.Object, e As System.EventArgs) Handles Latitude.Leave, Longitude.Leave, Altitude.Leave, Grid.Leave, Zoom.Leave
        CheckUserValues()
    End Sub

    ''' <summary>
    ''' Clamps each field in place: longitude to [-180, 180], latitude to [-90, 90], a negative
    ''' altitude to 1, grid to [5, 90] and zoom to (0, 3]. Example: a grid of 3 becomes 5, and a
    ''' zoom of 0 becomes 1. Only the text is changed; nothing is redrawn.
    ''' </summary>
    Private Sub CheckUserValues()
        If TextBoxToDouble(Longitude.Text) < -180 Then Longitude.Text = (-180).ToString
        If TextBoxToDouble(Longitude.Text) > 180 Then Longitude.Text = (180).ToString

        If TextBoxToDouble(Latitude.Text) < -90 Then Latitude.Text = (-90).ToString
        If TextBoxToDouble(Latitude.Text) > 90 Then Latitude.Text = (90).ToString

        If TextBoxToDouble(Altitude.Text) < 0 Then Altitude.Text = (1).ToString

        If TextBoxToDouble(Grid.Text) <= 5 Then Grid.Text = (5).ToString
        If TextBoxToDouble(Grid.Text) > 90 Then Grid.Text = (90).ToString

        If TextBoxToDouble(Zoom.Text) <= 0 Then Zoom.Text = (1).ToString
        If TextBoxToDouble(Zoom.Text) > 3 Then Zoom.Text = (3).ToString

    End Sub

    ''' <summary>
    ''' Rotates a point about the z axis by ObsLongitudeRad, then in the x–z plane by
    ''' ObsLatitudeRad. This puts it in the observer-oriented frame that ScalePoint projects.
    ''' Example: with both angles 0, (1, 0, 0) is returned unchanged.
    ''' </summary>
    Public Sub CoordTransform(ByVal Position1() As Double, ByVal ObsLongitudeRad As Double, ByVal ObsLatitudeRad As Double, ByRef Position2() As Double)
        'Rotate Geocentric Ref to Equatorial Ref (Longitude)
        'Rotate Equatorial Ref to LogLat Ref
        Dim XTemp As Double
        ' XTemp holds the rotated x, and each input element is read before the matching output
        ' element is written. The same array can therefore be passed as both input and output.
        XTemp = Position1(0) * Cos(ObsLongitudeRad) - Position1(1) * Sin(ObsLongitudeRad)
        Position2(1) = Position1(0) * Sin(ObsLongitudeRad) + Position1(1) * Cos(ObsLongitudeRad)
        Position2(0) = XTemp * Cos(ObsLatitudeRad) - Position1(2) * Sin(ObsLatitudeRad)
        Position2(2) = XTemp * Sin(ObsLatitudeRad) + Position1(2) * Cos(ObsLatitudeRad)

    End Sub

    ''' <summary>
    ''' Decides whether a point on the globe faces the observer by testing the sign of the cosine
    ''' between the point's radius vector and the line of sight from the point to the observer.
    ''' </summary>
    Public Function VisibilityOnEarth(ByVal Position() As Double, ByVal PositionObs() As Double) As Boolean
        Dim XV, YV, ZV, XP, YP, ZP As Double
        Dim DVP As Double

        XV = PositionObs(0)
        YV = PositionObs(1)
        ZV = PositionObs(2)

        ' Only the sign of the dot product matters, because the two divisors are positive.
        ' Example: with the observer at (2R, 0, 0), (R, 0, 0) gives R² and is visible, (0, R, 0)
        ' gives −R² and is hidden. If the point coincides with the observer, the result is NaN,
        ' which is not below 0, so it counts as visible.
        XP = Position(0)
        YP = Position(1)
        ZP = Position(2)

        'Calculate the distance to the Observer
        DVP = Math.Sqrt((XV - XP) ^ 2 + (YV - YP) ^ 2 + (ZV - ZP) ^ 2)

        'Check visibility of the Object
        If ((XP * (XV - XP) + YP * (YV - YP) + ZP * (ZV - ZP)) / 6378.1366 / DVP) < 0 Then
            VisibilityOnEarth = False
        Else
            VisibilityOnEarth = True
        End If


    End Function

    ''' <summary>
    ''' Maps the victim link state to a legend colour. The checks, in order, are: not visible,
    ''' visible without transmission, transmitting without interference, interference, and
    ''' interference with excess. Example: visible, transmitting and flagged with excess yields
    ''' ColorVTVRExcess.
    ''' </summary>
    Public Function GetVictimColor() As Color
        Dim ColorToBeReturned As Color
        ColorToBeReturned = Color.LightGray

        If SimulationObj.SystemObj.VTVRLink.LinkVisibility = False Then
            ColorToBeReturned = ColorVTVRNo.Color
        End If
        If SimulationObj.SystemObj.VTVRLink.LinkVisibility = True Then
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission = False Then
                ColorToBeReturned = ColorVTVRVisible.Color
            End If
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True And SimulationObj.SystemObj.InterferenceEventFlag = False Then
                ColorToBeReturned = ColorVTVRLink.Color
            End If
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True And SimulationObj.SystemObj.InterferenceEventFlag = True Then
                If SimulationObj.SystemObj.InterferenceExcessFlag = False Then
                    ColorToBeReturned = ColorVTVRINTERF.Color
                End If
                If SimulationObj.SystemObj.InterferenceExcessFlag = True Then
                    ColorToBeReturned = ColorVTVRExcess.Color
                End If
            End If
        End If

        GetVictimColor = ColorToBeReturned
    End Function

    ''' <summary>
    ''' Picks the colour for interferer index from its interferer-to-interferer link. A link that is
    ''' not visible gives ColorITIRNO; otherwise transmitting gives ColorITIRTX and not transmitting
    ''' gives ColorITIRNoTX.
    ''' </summary>
    Public Function GetInterfererColor(ByVal index As Integer) As Color
        Dim ColorToBeReturned As Color
        Dim TempLink As LinkCls = SimulationObj.SystemObj.ITIRLink(index)
        Dim VTVRLink As LinkCls = SimulationObj.SystemObj.ITVRLink(index)

        ColorToBeReturned = Color.LightGray

        If TempLink.LinkVisibility = False Then
            ColorToBeReturned = ColorITIRNO.Color
        Else
            If TempLink.LinkTransmission = True Then
                ColorToBeReturned = ColorITIRTX.Color
            End If
            If TempLink.LinkTransmission = False Then
                ColorToBeReturned = ColorITIRNoTX.Color
            End If
        End If

        GetInterfererColor = ColorToBeReturned
    End Function

    ''' <summary>
    ''' Overlays one-pixel dots for the selected players on top of whatever graphicsBmp already
    ''' holds. Nothing is cleared here, so earlier dots stay until the background is redrawn.
    ''' </summary>
    Public Sub UpdatePlayersPosition()
        Dim PositionOrbit(2), PointOrbit(2) As Double
        Dim ScaledPoint(1) As Integer
        Dim ColorToBeSet As Color
        Dim PenToBeDraw As New Pen(Color.DarkBlue, 1)
        Dim VTVRLink As LinkCls = SimulationObj.SystemObj.VTVRLink

        ' The status label is updated first, from the same simulation flags used for the colours.
        UpdateLabelINFO()

        ' The victim receiver is drawn for five player types. The transmitter is drawn only for
        ' two-way links and only for "SAT" or "EXT". Other types are skipped.
        If VictimRX.Checked = True Then
            Select Case VTVRLink.Receiver.PlayerType
                Case "SAT", "PS", "EXT", "AIRPLANE", "AIRBORNE"
                    PositionOrbit = VTVRLink.Receiver.Position
                    If VisibilityOrbits(PositionOrbit, PositionObs, ObsAltitude) Then
                        CoordTransform(PositionOrbit, ObsLongitudeRad, ObsLatitudeRad, PointOrbit)
                        ScaledPoint = ScalePoint(PointOrbit)
                        PenToBeDraw.Color = GetVictimColor()
                        ' The dot is drawn only inside the frame and only when the category colour
                        ' is not Transparent, which is how a category is hidden.
                        If CheckPoint(ScaledPoint) And PenToBeDraw.Color <> Color.Transparent Then
                            graphicsBmp.DrawEllipse(PenToBeDraw, ScaledPoint(0), ScaledPoint(1), 1, 1)
                        End If
                    End If
            End Select
        End If
        If VictimTX.Checked = True Then
            If VTVRLink.isOneWay = False Then
                Select Case VTVRLink.Transmitter.PlayerType
                    Case "SAT", "EXT"
                        PositionOrbit = VTVRLink.Transmitter.Position
                        If VisibilityOrbits(PositionOrbit, PositionObs, ObsAltitude) Then
                            CoordTransform(PositionOrbit, ObsLongitudeRad, ObsLatitudeRad, PointOrbit)
                            ScaledPoint = ScalePoint(PointOrbit)
                            PenToBeDraw.Color = GetVictimColor()
                            If CheckPoint(ScaledPoint) And PenToBeDraw.Color <> Color.Transparent Then
                                graphicsBmp.DrawEllipse(PenToBeDraw, ScaledPoint(0), ScaledPoint(1), 1, 1)
                            End If
                        End If
                End Select
            End If
        End If
        'TX and RX Interferer
        For T = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
            ' Selection index 0 shows every interferer, and index T + 1 shows only interferer T.
            If ChooseInterferer.SelectedIndex = 0 Or ChooseInterferer.SelectedIndex = T + 1 Then
                Dim ITIRLink As LinkCls = SimulationObj.SystemObj.ITIRLink(T)
                If InterfTX.Checked = True Then
                    Select Case ITIRLink.Transmitter.PlayerType
                        Case "SAT", "EESS", "EXT"
                            PositionOrbit = ITIRLink.Transmitter.Position
                            If VisibilityOrbits(PositionOrbit, PositionObs, ObsAltitude) Then
                                CoordTransform(PositionOrbit, ObsLongitudeRad, ObsLatitudeRad, PointOrbit)
                                ScaledPoint = ScalePoint(PointOrbit)
                                PenToBeDraw.Color = GetInterfererColor(T)
                                If CheckPoint(ScaledPoint) And PenToBeDraw.Color <> Color.Transparent Then
                                    graphicsBmp.DrawEllipse(PenToBeDraw, ScaledPoint(0), ScaledPoint(1), 1, 1)
                                End If
                            End If
                    End Select
                End If

                If InterfRX.Checked = True Then
                    If ITIRLink.isOneWay = False Then
                        Select Case ITIRLink.Receiver.PlayerType
                            Case "SAT", "EXT"
                                PositionOrbit = ITIRLink.Receiver.Position
                                If VisibilityOrbits(PositionOrbit, PositionObs, ObsAltitude) Then
                                    CoordTransform(PositionOrbit, ObsLongitudeRad, ObsLatitudeRad, PointOrbit)
                                    ScaledPoint = ScalePoint(PointOrbit)
                                    PenToBeDraw.Color = GetInterfererColor(T)
                                    If CheckPoint(ScaledPoint) And PenToBeDraw.Color <> Color.Transparent Then
                                        graphicsBmp.DrawEllipse(PenToBeDraw, ScaledPoint(0), ScaledPoint(1), 1, 1)
                                    End If
                                End If
                        End Select
                    End If
                End If

            End If

        Next
        'Refresh the Picture to be drawed
        PictureBox1.Refresh()
        PenToBeDraw.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False when the player lies behind the globe as seen from the observer. The
    ''' observer's distance from the centre is taken as ObsAltitude + 6378.1366.
    ''' </summary>
    Public Function VisibilityOrbits(ByVal PositionPlayer() As Double, PositionObs() As Double, ByVal ObsAltitude As Double) As Boolean
        Dim DistPlay As Double
        Dim DistPlay2Obs As Double
        Dim VEC_POI_OBS(2) As Double
        Dim MaxAngle As Double
        Dim ObsAngle As Double

        DistPlay = GetNorm(PositionPlayer)
        VEC_POI_OBS = VecDiff(PositionPlayer, PositionObs)
        DistPlay2Obs = GetNorm(VEC_POI_OBS)

        ' MaxAngle is the half-angle the globe subtends at the observer. At an altitude equal to
        ' the radius it is 30 degrees.
        MaxAngle = Asin(6378.1366 / (6378.1366 + ObsAltitude))
        ' The law of cosines gives the angle at the observer between the directions to the player
        ' and to the centre. If the player is at the observer, the distance is 0, the result is
        ' NaN, the test below fails, and the player counts as visible.
        ObsAngle = Math.Acos((DistPlay2Obs ^ 2 + (ObsAltitude + 6378.1366) ^ 2 - DistPlay ^ 2) / 2 / DistPlay2Obs / (ObsAltitude + 6378.1366))

        ' Hidden means inside the globe's disc and farther than the tangent distance. Example:
        ' observer at (2R, 0, 0), player at (−2R, 0, 0): the angle is 0 and the distance 4R
        ' exceeds about 1.732R, so the player is hidden.
        If (ObsAngle < MaxAngle And DistPlay2Obs > (ObsAltitude + 6378.1366) * Cos(MaxAngle)) Then
            VisibilityOrbits = False
        Else
            VisibilityOrbits = True
        End If

    End Function

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        'The sub is specific for closing the form
        RaiseEvent CloseEvent("SPHERICAL")
    End Sub

    Private Sub NextStep_Click(sender As System.Object, e As System.EventArgs) Handles NextStep.Click
        'Request the next simulation step
        RaiseEvent Interaction("NEXT")
    End Sub

    ''' <summary>
    ''' The event name follows the button's current caption, which this handler does not change; any
    ''' other caption raises nothing.
    ''' </summary>
    Private Sub SingleStep_Click(sender As System.Object, e As System.EventArgs) Handles SingleStep.Click
        If SingleStep.Text = "CONTINUOS" Then
            RaiseEvent Interaction("CONTINUOS")
        End If
        If SingleStep.Text = "SINGLE STEP" Then
            RaiseEvent Interaction("SINGLE STEP")
        End If

    End Sub

    ''' <summary>
    ''' Sets the status banner by priority. An interference event wins, then the victim link's
    ''' visibility and transmission; each branch exits after setting text and colour.
    ''' </summary>
    Private Sub UpdateLabelINFO()

        If SimulationObj.SystemObj.InterferenceEventFlag = True Then
            LCStatus.Text = "INTERFERENCE ON GOING"
            LCStatus.BackColor = Color.DarkRed
            Exit Sub
        End If

        If SimulationObj.SystemObj.InterferenceEventFlag = False Then
            If SimulationObj.SystemObj.VTVRLink.LinkVisibility = True Then
                If SimulationObj.SystemObj.VTVRLink.LinkTransmission = False Then
                    LCStatus.Text = "VICTIM TX is VISIBLE by VICTIM RX  - NO TRANSMISSION"
                    LCStatus.BackColor = Color.LightGreen
                    Exit Sub
                End If
                If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True Then
                    LCStatus.Text = "VICTIM TX is TRANSMITTING to VICTIM RX - NO INTERFERENCE"
                    LCStatus.BackColor = Color.DarkGreen
                    Exit Sub
                End If
            ElseIf SimulationObj.SystemObj.VTVRLink.LinkVisibility = False Then
                LCStatus.Text = "VICTIM TX is NOT VISIBLE by VICTIM RX"
                LCStatus.BackColor = Color.DarkOrange
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saving works only in single-step mode and is skipped silently if the output folder does not
    ''' exist.
    ''' </summary>
    Private Sub Image_Click(sender As System.Object, e As System.EventArgs) Handles Image.Click
        If SimulationObj.SingleStep = True Then

            Dim iString As String
            Dim ImageSave As String

            iString = SimulationObj.iStep.ToString()
            ' Example: setup "A" at step 12 is saved as "A_Spherical_12.bmp".
            ImageSave = SimulationObj.SetupName & "_Spherical_" & iString & ".bmp"
            If IO.Directory.Exists(SimulationObj.OutputFolderPath) = True Then

                BGbmp.Save(SimulationObj.OutputFolderPath & "/" & ImageSave, System.Drawing.Imaging.ImageFormat.Bmp)

                Dim Dialog1 As New MsgPopUp(ImageSave & vbCrLf & "succesfully created")
                Dialog1.ShowDialog()
                Dialog1.Dispose()
            End If

        End If
    End Sub

    Private Sub Print_Click(sender As System.Object, e As System.EventArgs) Handles Print.Click
        ' The dialog must be bound to printDoc so the chosen printer settings apply to that
        ' document.
        PrintDialog1.Document = printDoc
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            printDoc.Print()
        End If
    End Sub

    Private Sub document_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles printDoc.PrintPage
        ' Draws BGbmp at its own size at the page's top-left; HasMorePages stays false, so a
        ' single page prints.
        e.Graphics.DrawImage(BGbmp, 0, 0)
    End Sub

    ''' <summary>
    ''' True only for points strictly inside the frame. The left x and top y come from PointUpLeft,
    ''' the right x from PointUpRight and the bottom y from PointDownRight. A point on a border is
    ''' rejected.
    ''' </summary>
    Private Function CheckPoint(ByVal Point() As Integer) As Boolean

        CheckPoint = True
        If Point(0) <= PointUpLeft(0) Then
            CheckPoint = False

        End If

        If Point(1) <= PointUpLeft(1) Then
            CheckPoint = False

        End If

        If Point(0) >= PointUpRight(0) Then
            CheckPoint = False

        End If

        If Point(1) >= PointDownRight(1) Then
            CheckPoint = False

        End If


    End Function

End Class
