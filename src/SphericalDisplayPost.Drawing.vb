' Draws the Earth as seen from an observer position onto shared bitmaps: coastlines read from a
' shoreline file, the limb circle, a latitude/longitude grid and a frame, then a legend box under
' the frame and the simulated player positions coloured by link status. Every drawn point takes
' the same path: Earth-fixed XYZ, a visibility test against the Earth sphere, CoordTransform into
' the observer's frame, and ScalePoint into pixels. Track points also pass CheckPoint against the
' frame corners. The methods share form state: GraphicsBmp and bmp, PositionObs, ObsLongitudeRad,
' ObsLatitudeRad, ObsAltitude and the frame corner points. Input boxes are clamped when focus
' leaves them, and the finished bitmap can be saved, printed, or its position series exported to
' text.
Imports DevExpress.XtraCharts
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Partial Public Class SphericalDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Draws the Earth layers in a fixed order: coastlines, limb circle, meridians, parallels, then
    ''' the frame rectangle. Only the coastline pass is inside the Try. A missing or short shoreline
    ''' file therefore shows one message, and the limb, grid and frame are still drawn.
    ''' </summary>
    Public Sub DrawEarth()
        Dim Lat As Double
        Dim Long0 As Double
        Dim XYZEAR(2) As Double
        Dim XYZEARL(2) As Double
        Dim ScaledPoint(1) As Integer
        Dim ScaledStartPoint(1) As Integer
        Dim ValueLine() As String
        ' FirstPoint marks the start of a new polyline, so the next visible point is drawn as a
        ' dot instead of a line from the previous point. vis1 holds the previous point's
        ' visibility, so a return from the far side starts a new piece rather than joining across
        ' the hidden part.
        Dim FirstPoint As Boolean = True
        Dim bvis As Boolean = False
        Dim vis1 As Boolean = False
        Try
            ' The shoreline file is read as a fixed count of 8363 lines. Each line is
            ' comma-separated with latitude first and longitude second, and a first field of "200"
            ' separates one coastline from the next.
            Using monCoursDeau As StreamReader = New StreamReader(MapsFolder & "\SHORES3.dat")
            For k = 1 To 8363
                ValueLine = Split(monCoursDeau.ReadLine(), ",")
                If ValueLine(0) = "200" Then
                    FirstPoint = True
                Else
                    ' TryParse uses the en-US culture so a dot is the decimal separator whatever
                    ' the user's locale; a field that fails to parse leaves 0 in Lat or Long0.
                    Double.TryParse(ValueLine(0), NumberStyles.Any, culture_enUS, Lat)
                    Double.TryParse(ValueLine(1), NumberStyles.Any, culture_enUS, Long0)
                    ConvertEarthlonlatXYZ(0, Lat, Long0, XYZEAR)
                    ' Points on the far hemisphere are skipped without drawing, so no segment ever
                    ' ends at a hidden point.
                    bvis = VisibilityOnEarth(XYZEAR, PositionObs)
                    ' On a hidden-to-visible transition the polyline restarts, so no line crosses
                    ' the region behind the Earth.
                    If Not vis1 And bvis Then FirstPoint = True
                    If bvis Then
                        CoordTransform(XYZEAR, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                        ScaledPoint = ScalePoint(XYZEARL)
                        If FirstPoint Then
                            GraphicsBmp.DrawEllipse(Pens.DarkGray, ScaledPoint(0), ScaledPoint(1), 1, 1)
                            FirstPoint = False
                        Else
                            GraphicsBmp.DrawLine(Pens.DarkGray, ScaledStartPoint(0), ScaledStartPoint(1), ScaledPoint(0), ScaledPoint(1))
                        End If
                        ' Only visible points update the start point, so each segment joins two
                        ' consecutive visible points.
                        ScaledStartPoint = ScaledPoint
                    End If
                    vis1 = bvis
                End If
            Next
            End Using
        Catch ex As Exception
            MsgBox("Earth Drawing failed.")
        End Try
        'Draw limb
        Dim limb As Double
        ' The limb is the circle where lines from the observer touch the sphere of radius
        ' 6378.1366. Here limb is that sphere's angular radius seen from the observer,
        ' asin(R/|obs|), so |PositionObs| must exceed the radius or Asin gives NaN.
        limb = Math.Asin(6378.1366 / GetNorm(PositionObs))
        Dim L As Double, e As Double, E2 As Double, e1 As Double
        L = (Math.PI / 2) - limb
        ' Since cos(L) = sin(limb) = R/|obs|, e = R²/|obs|². Ue therefore sits on the observer
        ' direction at distance R²/|obs| from the centre, which is the centre of the tangent
        ' circle. Example: |obs| = 2R gives limb = 30°, Ue at 0.5R and a circle radius of
        ' R·sin(60°) ≈ 0.866R; since 0.5² + 0.866² = 1, the circle lies on the sphere.
        e = 6378.1366 * Math.Cos(L) / GetNorm(PositionObs)
        Dim Ue(2) As Double, A(2) As Double, U2(2) As Double
        Ue(0) = e * PositionObs(0)
        Ue(1) = e * PositionObs(1)
        Ue(2) = e * PositionObs(2)
        ' A = (0, z, -y) has zero dot product with PositionObs, so it lies in the plane of the
        ' circle; it is then scaled to the circle radius R·sin(L). It needs a nonzero y or z in
        ' PositionObs, otherwise its norm is zero.
        A(0) = 0
        A(1) = PositionObs(2)
        A(2) = -PositionObs(1)
        E2 = 6378.1366 * Math.Sin(L) / GetNorm(A)
        A(0) = A(0) * E2
        A(1) = A(1) * E2
        A(2) = A(2) * E2
        ' U2 is the cross product PositionObs × A, perpendicular to both and scaled to the same
        ' radius, so A and U2 are the two axes of the circle.
        U2(0) = PositionObs(1) * A(2) - A(1) * PositionObs(2)
        U2(1) = PositionObs(2) * A(0) - A(2) * PositionObs(0)
        U2(2) = PositionObs(0) * A(1) - A(0) * PositionObs(1)
        e1 = 6378.1366 * Math.Sin(L) / GetNorm(U2)
        U2(0) = U2(0) * e1
        U2(1) = U2(1) * e1
        U2(2) = U2(2) * e1
        Dim TETAEAR As Double
        Dim sPosition(2) As Double
        Dim XYZED(2) As Double
        TETAEAR = 0
        ' The angle runs from 0 in steps of 0.01 up to a bound slightly beyond 2π, so the last
        ' segments overlap the first and the outline closes.
        While (TETAEAR <= 6.4402649407)
            sPosition(0) = Ue(0) + A(0) * Math.Cos(TETAEAR) + U2(0) * Math.Sin(TETAEAR)
            sPosition(1) = Ue(1) + A(1) * Math.Cos(TETAEAR) + U2(1) * Math.Sin(TETAEAR)
            sPosition(2) = Ue(2) + A(2) * Math.Cos(TETAEAR) + U2(2) * Math.Sin(TETAEAR)
            CoordTransform(sPosition, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
            ScaledPoint = ScalePoint(XYZEARL)
            ' The first sample is a dot and each later one is joined to the previous sample. Limb
            ' points are the visibility boundary itself, so they are drawn without
            ' VisibilityOnEarth.
            If TETAEAR = 0 Then
                GraphicsBmp.DrawEllipse(Pens.Black, ScaledPoint(0), ScaledPoint(1), 1, 1)
            ElseIf TETAEAR > 0 Then
                GraphicsBmp.DrawLine(Pens.Black, ScaledStartPoint(0), ScaledStartPoint(1), ScaledPoint(0), ScaledPoint(1))
            End If
            ScaledStartPoint = ScaledPoint

            vis1 = bvis
            TETAEAR += 0.01
        End While
        ' Resetting the polyline state here keeps the limb's last point from being joined to the
        ' first grid point.
        FirstPoint = True : vis1 = False
        'Display grid
        For Long0 = -180 To 180 Step GridStep
            ' Each meridian, one per GridStep degrees of longitude, is sampled at 1° steps of
            ' latitude with the same hidden/visible polyline rule as the coastlines.
            For Lat = -90 To 90
                ConvertEarthlonlatXYZ(0, Long0, Lat, XYZEAR)
                bvis = VisibilityOnEarth(XYZEAR, PositionObs)
                If Not vis1 And bvis Then FirstPoint = True
                If bvis Then
                    CoordTransform(XYZEAR, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                    ScaledPoint = ScalePoint(XYZEARL)
                    If FirstPoint Then
                        GraphicsBmp.DrawEllipse(Pens.LightGray, ScaledPoint(0), ScaledPoint(1), 1, 1)
                        FirstPoint = False
                    Else
                        GraphicsBmp.DrawLine(Pens.LightGray, ScaledStartPoint(0), ScaledStartPoint(1), ScaledPoint(0), ScaledPoint(1))
                    End If
                    ScaledStartPoint = ScaledPoint
                End If
                vis1 = bvis
            Next
        Next
        ' Parallels, one per GridStep degrees of latitude, are each sampled at 1° steps of
        ' longitude from -180 to 180.
        For Lat = -90 To 90 Step GridStep
            For Long0 = -180 To 180
                ConvertEarthlonlatXYZ(0, Long0, Lat, XYZEAR)
                bvis = VisibilityOnEarth(XYZEAR, PositionObs)
                If Not vis1 And bvis Then FirstPoint = True
                If bvis Then
                    CoordTransform(XYZEAR, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                    ScaledPoint = ScalePoint(XYZEARL)
                    If FirstPoint Then
                        GraphicsBmp.DrawEllipse(Pens.LightGray, ScaledPoint(0), ScaledPoint(1), 1, 1)
                        FirstPoint = False
                    Else
                        GraphicsBmp.DrawLine(Pens.LightGray, ScaledStartPoint(0), ScaledStartPoint(1), ScaledPoint(0), ScaledPoint(1))
                    End If
                    ScaledStartPoint = ScaledPoint
                End If
                vis1 = bvis
            Next
        Next
        'draw axes
        GraphicsBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointUpLeft(0), PointUpLeft(1))
        ' Together with the line above, these close the rectangle through the four corner points
        ' that CheckPoint uses as the plot boundary.
        GraphicsBmp.DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1), PointDownLeft(0), PointDownLeft(1))
        GraphicsBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointDownRight(0), PointDownRight(1))
        GraphicsBmp.DrawLine(Pens.DarkGray, PointUpLeft(0), PointUpLeft(1), PointDownLeft(0), PointDownLeft(1))

    End Sub
    ''' <summary>
    ''' Writes one row of coloured labels for the victim and one for the interferer below the frame,
    ''' then boxes them. A label is drawn only when its colour is not Transparent, matching how the
    ''' track code skips transparent statuses. Xpos advances by a fixed pixel width per label.
    ''' </summary>
    Private Sub DrawLegend()
        Dim LegendFont As Font
        LegendFont = New Font("Arial", 8)
        Dim FillBrush As SolidBrush
        FillBrush = New SolidBrush(Color.Black)
        ' Xpos also acts as a flag further down: if it still equals this start value, no victim
        ' row was written.
        Dim Xpos As Integer = CInt(XYOffset / 2)
        Dim Ypos2 As Integer = 0

        If VictimTX.Checked Or VictimRX.Checked Then
            FillBrush.Color = Color.Black
            GraphicsBmp.DrawString("VICTIM:", LegendFont, FillBrush, CSng(Xpos), CSng(PointDownRight(1) + 2))
            Xpos += 90
            If ColorVTVRNo.Color <> Color.Transparent Then
                FillBrush.Color = ColorVTVRNo.Color
                GraphicsBmp.DrawString("No Visibility", LegendFont, FillBrush, CSng(Xpos), CSng(PointDownRight(1) + 2))
                Xpos += 90
            End If
            If ColorVTVRVisible.Color <> Color.Transparent Then
                FillBrush.Color = ColorVTVRVisible.Color
                GraphicsBmp.DrawString("Visibility", LegendFont, FillBrush, CSng(Xpos), CSng(PointDownRight(1) + 2))
                Xpos += 70
            End If
            If ColorVTVRLink.Color <> Color.Transparent Then
                FillBrush.Color = ColorVTVRLink.Color
                GraphicsBmp.DrawString("Link", LegendFont, FillBrush, CSng(Xpos), CSng(PointDownRight(1) + 2))
                Xpos += 40
            End If
            If ColorVTVRINTERF.Color <> Color.Transparent Then
                FillBrush.Color = ColorVTVRINTERF.Color
                GraphicsBmp.DrawString("Interference", LegendFont, FillBrush, CSng(Xpos), CSng(PointDownRight(1) + 2))
                Xpos += 100
            End If
            If ColorVTVRExcess.Color <> Color.Transparent Then
                FillBrush.Color = ColorVTVRExcess.Color
                GraphicsBmp.DrawString("Excess", LegendFont, FillBrush, CSng(Xpos), CSng(PointDownRight(1) + 2))
                Xpos += 50
            End If
        End If
        If InterfTX.Checked Or InterfRX.Checked Then
            ' With no victim row, the interferer row sits a quarter offset below the frame;
            ' otherwise it goes half an offset down, under the victim row. Example: XYOffset = 40
            ' puts it 10 or 20 pixels below the frame's bottom edge.
            If Xpos = CInt(XYOffset / 2) Then
                Ypos2 = PointDownRight(1) + CInt(XYOffset / 4)
            End If
            If Xpos <> CInt(XYOffset / 2) Then
                Ypos2 = PointDownRight(1) + CInt(XYOffset / 2)
            End If
            Xpos = CInt(XYOffset / 2)
            FillBrush.Color = Color.Black
            GraphicsBmp.DrawString("INTERFERER:", LegendFont, FillBrush, CSng(Xpos), CSng(Ypos2))
            Xpos += 90
            If ColorITIRNO.Color <> Color.Transparent Then
                FillBrush.Color = ColorITIRNO.Color
                GraphicsBmp.DrawString("No Visibility", LegendFont, FillBrush, CSng(Xpos), CSng(Ypos2))
                Xpos += 90
            End If
            If ColorITIRNoTX.Color <> Color.Transparent Then
                FillBrush.Color = ColorITIRNoTX.Color
                GraphicsBmp.DrawString("Visibility", LegendFont, FillBrush, CSng(Xpos), CSng(Ypos2))
                Xpos += 70
            End If
            If ColorITIRTX.Color <> Color.Transparent Then
                FillBrush.Color = ColorITIRTX.Color
                GraphicsBmp.DrawString("Link", LegendFont, FillBrush, CSng(Xpos), CSng(Ypos2))
            End If
        End If
        'draw axes
        GraphicsBmp.DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + 2, PointDownRight(0), PointDownRight(1) + 2)
        ' The legend box spans the full frame width, from 2 pixels below the frame to XYOffset - 1
        ' below it.
        GraphicsBmp.DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + XYOffset - 1, PointDownRight(0), PointDownRight(1) + XYOffset - 1)
        GraphicsBmp.DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + XYOffset - 1, PointDownLeft(0), PointDownLeft(1) + 2)
        GraphicsBmp.DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1) + XYOffset - 1, PointDownRight(0), PointDownRight(1) + 2)
        ' The font and brush are created on each call, so they are disposed before returning.
        FillBrush.Dispose()
        LegendFont.Dispose()
    End Sub
    ''' <summary>
    ''' Redraws the whole view with the current input values.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles RefreshViewBtn.Click
        RefreshChart()
    End Sub
    ''' <summary>
    ''' Clamping on leave keeps every box in range before the next refresh reads it.
    ''' </summary>
    Private Sub Fields_Leave(sender As Object, e As System.EventArgs) Handles Latitude.Leave, Altitude.Leave, Longitude.Leave, Grid.Leave, Zoom.Leave, DaysToPlot.Leave
        CheckUserValues()
    End Sub
    ''' <summary>
    ''' Clamps each input box by rewriting its text. Longitude goes to [-180, 180], latitude to
    ''' [-90, 90] and grid step to [5, 90]. Zoom is capped at 3 and reset to 1 when not positive.
    ''' Days are capped at the simulation duration and reset to 1 when negative. A negative altitude
    ''' becomes 1. Example: a grid of 3 becomes 5, and a zoom of 4.5 becomes 3.
    ''' </summary>
    Private Sub CheckUserValues()
        If TextBoxToDouble(Longitude.Text) < -180 Then
            Longitude.Text = (-180).ToString
        End If
        If TextBoxToDouble(Longitude.Text) > 180 Then
            Longitude.Text = 180.ToString
        End If
        If TextBoxToDouble(Latitude.Text) < -90 Then
            Latitude.Text = (-90).ToString
        End If
        If TextBoxToDouble(Latitude.Text) > 90 Then
            Latitude.Text = 90.ToString
        End If
        If TextBoxToDouble(Altitude.Text) < 0 Then
            Altitude.Text = 1.ToString
        End If
        If TextBoxToDouble(Grid.Text) <= 5 Then
            Grid.Text = 5.ToString
        End If
        If TextBoxToDouble(Grid.Text) > 90 Then
            Grid.Text = 90.ToString
        End If
        If TextBoxToDouble(Zoom.Text) <= 0 Then
            Zoom.Text = 1.ToString
        End If
        If TextBoxToDouble(Zoom.Text) > 3 Then
            Zoom.Text = 3.ToString
        End If
        If TextBoxToDouble(DaysToPlot.Text) < 0 Then
            DaysToPlot.Text = 1.ToString
        End If
        If TextBoxToDouble(DaysToPlot.Text) > SimulationObj.SimulationDuration Then
            DaysToPlot.Text = SimulationObj.SimulationDuration.ToString
        End If
    End Sub
    ''' <summary>
    ''' Rotates a position into the observer's frame. It turns first about the z axis by
    ''' ObsLongitudeRad, mixing x and y, then about the new y axis by ObsLatitudeRad, mixing the
    ''' rotated x with z. The caller supplies the three-element Position2. Example: with both angles
    ''' 0 the point is unchanged; with longitude π/2 and latitude 0, (1, 0, 0) maps to (0, 1, 0).
    ''' </summary>
    Public Sub CoordTransform(ByVal Position1() As Double, ObsLongitudeRad As Double, ObsLatitudeRad As Double, ByRef Position2() As Double)
        Dim xyplane As Double
        ' The rotated x is kept in a local because both Position2(0) and Position2(2) are built
        ' from it.
        xyplane = Position1(0) * Math.Cos(ObsLongitudeRad) - Position1(1) * Math.Sin(ObsLongitudeRad)
        Position2(1) = Position1(0) * Math.Sin(ObsLongitudeRad) + Position1(1) * Math.Cos(ObsLongitudeRad)
        Position2(0) = xyplane * Math.Cos(ObsLatitudeRad) - Position1(2) * Math.Sin(ObsLatitudeRad)
        Position2(2) = xyplane * Math.Sin(ObsLatitudeRad) + Position1(2) * Math.Cos(ObsLatitudeRad)
    End Sub
    ''' <summary>
    ''' Tests whether a point on the sphere faces the observer. Power is the point's position dotted
    ''' with the vector to the observer, divided by radius × distance: the cosine of the angle
    ''' between local vertical and line of sight. Negative means below the point's horizon; exactly
    ''' zero counts as visible. Example: observer (2R, 0, 0) and point (R, 0, 0) give Power = 1,
    ''' visible; point (-R, 0, 0) gives -3R²/(3R²) = -1, hidden.
    ''' </summary>
    Public Function VisibilityOnEarth(ByVal Position() As Double, ByVal PositionObs() As Double) As Boolean
        Dim Visible As Boolean = False
        Dim xobs As Double
        Dim yobs As Double
        Dim zobs As Double
        Dim xobj As Double
        Dim yobj As Double
        Dim zobj As Double
        Dim dist As Double
        Dim Power As Double
        xobs = PositionObs(0)
        yobs = PositionObs(1)
        zobs = PositionObs(2)
        xobj = Position(0)
        yobj = Position(1)
        zobj = Position(2)
        dist = Math.Sqrt((xobs - xobj) ^ 2 + (yobs - yobj) ^ 2 + (zobs - zobj) ^ 2)
        Power = xobj * (xobs - xobj) + yobj * (yobs - yobj) + zobj * (zobs - zobj)
        Power /= (6378.1366 * dist)
        If Power < 0 Then
            Visible = False
        Else
            Visible = True
        End If
        Return Visible

    End Function
    ''' <summary>
    ''' Maps the victim link's status byte at step istep to its user colour, in the same order as
    ''' the legend labels: 0 no visibility, 1 visibility, 2 link, 3 interference, 4 excess. Any
    ''' other value gives LightGray.
    ''' </summary>
    Public Function GetVictimColor(ByVal istep As Integer) As System.Drawing.Color
        Dim ColorTemp As System.Drawing.Color
        ColorTemp = System.Drawing.Color.LightGray
        Dim curstatus As Byte
        curstatus = SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus(istep)
        If curstatus = 0 Then ColorTemp = ColorVTVRNo.Color
        If curstatus = 1 Then ColorTemp = ColorVTVRVisible.Color
        If curstatus = 2 Then ColorTemp = ColorVTVRLink.Color
        If curstatus = 3 Then ColorTemp = ColorVTVRINTERF.Color
        If curstatus = 4 Then ColorTemp = ColorVTVRExcess.Color
        Return ColorTemp
    End Function
    ''' <summary>
    ''' Does the same mapping for the interferer link at position index, step i, with three
    ''' statuses: 0 no visibility, 1 visibility, 2 link. Any other value, including 3 or 4, gives
    ''' LightGray.
    ''' </summary>
    Public Function GetInterfererColor(ByVal index As Integer, ByVal i As Integer) As System.Drawing.Color
        Dim ColorTemp As System.Drawing.Color
        Dim curstatus As Byte
        curstatus = SimulationObj.SystemObj.ITIRLink(index).StatisticObj.LinkStatus(i)
        ColorTemp = System.Drawing.Color.LightGray
        If curstatus = 0 Then ColorTemp = ColorITIRNO.Color
        If curstatus = 2 Then ColorTemp = ColorITIRTX.Color
        If curstatus = 1 Then ColorTemp = ColorITIRNoTX.Color
        Return ColorTemp
    End Function
    ''' <summary>
    ''' Plots each selected player's position at every simulation step within the requested days as
    ''' a single pixel in bmp, coloured by that step's link status. Each position passes
    ''' VisibilityOrbits, so points behind the Earth are skipped. It then goes through
    ''' CoordTransform, ScalePoint and CheckPoint before SetPixel.
    ''' </summary>
    Private Sub DrawSubtrack()
        Dim curlink As LinkCls
        curlink = SimulationObj.SystemObj.VTVRLink
        Dim TXCoord(2) As Double
        Dim XYZEARL(2) As Double
        Dim AxeonEarth As Pen
        AxeonEarth = New Pen(Color.DarkBlue, 1)
        Dim ScaledPoint(1) As Integer
        LCIProgressBar.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Dim Nstep As Integer
        ' The step count is days × 86400 seconds divided by the step length. Example: 2 days with
        ' a 60 s step gives 2880 steps. If this exceeds NumberOfStep, nothing is plotted and the
        ' progress bar is only shown and hidden.
        Nstep = CInt(TextBoxToDouble(DaysToPlot.Text) * 86400 / SimulationObj.SimulationStep)
        ProgressBarControl1.Position = 0
        ProgressBarControl1.Refresh()
        If Nstep <= SimulationObj.NumberOfStep Then
            For i = 0 To Nstep - 1
                ' Progress moves in 20% jumps: the bar is set whenever the rounded percentage of i
                ' equals one of the marks, and 100 is reached only when the last steps round up to
                ' it.
                Dim p As Integer = CInt((i / Nstep) * 100)
                If p = 20 Then
                    ProgressBarControl1.Position = 20
                    ProgressBarControl1.Refresh()
                End If
                If p = 40 Then
                    ProgressBarControl1.Position = 40
                    ProgressBarControl1.Refresh()
                End If
                If p = 60 Then
                    ProgressBarControl1.Position = 60
                    ProgressBarControl1.Refresh()
                End If
                If p = 80 Then
                    ProgressBarControl1.Position = 80
                    ProgressBarControl1.Refresh()
                End If
                If p = 100 Then
                    ProgressBarControl1.Position = 100
                    ProgressBarControl1.Refresh()
                End If
                Dim InterfLink As LinkCls
                'for the Victim
                If VictimRX.Checked Then
                    ' Only the receiver types listed here are plotted for the victim receiver; any
                    ' other type falls through without drawing.
                    Select Case curlink.Receiver.PlayerType
                        Case "SAT", "PS", "EXT", "AIRPLANE", "AIRBORNE"
                            If curlink.StatisticObj.PositionAllRX.Count >= i Then
                                TXCoord(0) = curlink.StatisticObj.PositionAllRX(i)(0)
                                TXCoord(1) = curlink.StatisticObj.PositionAllRX(i)(1)
                                TXCoord(2) = curlink.StatisticObj.PositionAllRX(i)(2)
                                If VisibilityOrbits(TXCoord, PositionObs, ObsAltitude) Then
                                    CoordTransform(TXCoord, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                                    ScaledPoint = ScalePoint(XYZEARL)
                                    ' CheckPoint keeps pixels strictly inside the frame, and a
                                    ' Transparent status colour hides that status, so no pixel is
                                    ' set for it.
                                    If CheckPoint(ScaledPoint) And GetVictimColor(i) <> Color.Transparent Then bmp.SetPixel(ScaledPoint(0), ScaledPoint(1), GetVictimColor(i))
                                End If
                            End If
                    End Select
                End If
                If VictimTX.Checked Then
                    ' The victim transmitter is drawn only for two-way links and only for SAT or
                    ' EXT players.
                    If curlink.isOneWay <> True Then
                        Select Case curlink.Transmitter.PlayerType
                            Case "SAT", "EXT"
                                If curlink.StatisticObj.PositionAllTX.Count >= i Then
                                    TXCoord(0) = curlink.StatisticObj.PositionAllTX(i)(0)
                                    TXCoord(1) = curlink.StatisticObj.PositionAllTX(i)(1)
                                    TXCoord(2) = curlink.StatisticObj.PositionAllTX(i)(2)
                                    If VisibilityOrbits(TXCoord, PositionObs, ObsAltitude) Then
                                        CoordTransform(TXCoord, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                                        ScaledPoint = ScalePoint(XYZEARL)
                                        If CheckPoint(ScaledPoint) And GetVictimColor(i) <> Color.Transparent Then bmp.SetPixel(ScaledPoint(0), ScaledPoint(1), GetVictimColor(i))
                                    End If
                                End If
                        End Select
                    End If

                End If
                For Idx = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                    ' ChooseInterferer index 0 selects every interferer; index n selects only
                    ' interferer n - 1.
                    If ChooseInterferer.SelectedIndex = 0 Or ChooseInterferer.SelectedIndex = Idx + 1 Then
                        InterfLink = SimulationObj.SystemObj.ITIRLink(Idx)
                        If InterfTX.Checked Then
                            Select Case InterfLink.Transmitter.PlayerType
                                ' The interferer transmitter branch also accepts EESS players,
                                ' unlike the interferer receiver branch below.
                                Case "SAT", "EESS", "EXT"
                                    If InterfLink.StatisticObj.PositionAllTX.Count >= i Then

                                        TXCoord(0) = InterfLink.StatisticObj.PositionAllTX(i)(0)
                                        TXCoord(1) = InterfLink.StatisticObj.PositionAllTX(i)(1)
                                        TXCoord(2) = InterfLink.StatisticObj.PositionAllTX(i)(2)
                                        If VisibilityOrbits(TXCoord, PositionObs, ObsAltitude) Then
                                            CoordTransform(TXCoord, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                                            ScaledPoint = ScalePoint(XYZEARL)
                                            If CheckPoint(ScaledPoint) And GetInterfererColor(Idx, i) <> Color.Transparent Then bmp.SetPixel(ScaledPoint(0), ScaledPoint(1), GetInterfererColor(Idx, i))
                                        End If
                                    End If
                            End Select
                        End If
                        If InterfRX.Checked Then
                            ' As for the victim, the interferer receiver is drawn only on two-way
                            ' links.
                            If InterfLink.isOneWay <> True Then
                                Select Case InterfLink.Receiver.PlayerType
                                    Case "SAT", "EXT"
                                        If InterfLink.StatisticObj.PositionAllRX.Count >= i Then
                                            TXCoord(0) = InterfLink.StatisticObj.PositionAllRX(i)(0)
                                            TXCoord(1) = InterfLink.StatisticObj.PositionAllRX(i)(1)
                                            TXCoord(2) = InterfLink.StatisticObj.PositionAllRX(i)(2)
                                            If VisibilityOrbits(TXCoord, PositionObs, ObsAltitude) Then
                                                CoordTransform(TXCoord, ObsLongitudeRad, ObsLatitudeRad, XYZEARL)
                                                ScaledPoint = ScalePoint(XYZEARL)
                                                If CheckPoint(ScaledPoint) And GetInterfererColor(Idx, i) <> Color.Transparent Then bmp.SetPixel(ScaledPoint(0), ScaledPoint(1), GetInterfererColor(Idx, i))
                                            End If
                                        End If
                                End Select
                            End If

                        End If
                    End If
                Next

            Next
        End If
        LCIProgressBar.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub
    ''' <summary>
    ''' Decides whether a player is hidden behind the Earth, taking the observer to be at distance
    ''' ObsAltitude + R from the centre. The law of cosines on the triangle of centre, observer and
    ''' player gives the angle at the observer between the centre and the player. lim is the Earth's
    ''' angular radius from there. The player is hidden only inside that disc and beyond the tangent
    ''' distance (R + alt)·cos(lim). Example: ObsAltitude = R gives lim = 30° and a tangent distance
    ''' of about 1.73R.
    ''' </summary>
    Private Function VisibilityOrbits(ByVal PositionPlayer() As Double, ByVal PositionObs() As Double, ByVal ObsAltitude As Double) As Boolean
        Dim Visible As Boolean = False
        Dim rs As Double
        Dim ds As Double
        Dim VecDistSat(2) As Double
        Dim lim As Double

        rs = GetNorm(PositionPlayer)
        ds = GetNorm(VecDiff(PositionPlayer, PositionObs))
        lim = Math.Asin(6378.1366 / (6378.1366 + ObsAltitude))
        If Math.Acos((ds ^ 2 + (ObsAltitude + 6378.1366) ^ 2 - rs ^ 2) / (2 * ds * (ObsAltitude + 6378.1366))) < lim And ds > (ObsAltitude + 6378.1366) * Math.Cos(lim) Then
            Visible = False
        Else
            Visible = True
        End If

        Return Visible

    End Function
    ''' <summary>
    ''' Saves the current bitmap in the output folder under the setup name followed by _3dMAP.bmp,
    ''' then confirms with a popup. If the folder does not exist, nothing is saved and no message
    ''' appears.
    ''' </summary>
    Private Sub IMG_Click(sender As Object, e As EventArgs) Handles Image.Click
        Dim sImageName As String
        sImageName = SimulationObj.SetupName & "_3dMAP.bmp"
        If Directory.Exists(SimulationObj.OutputFolderPath) Then
            bmp.Save(SimulationObj.OutputFolderPath & "/" & sImageName, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim MyPopup As MsgPopUp
            MyPopup = New MsgPopUp(sImageName & vbCrLf & "succesfully created")
            MyPopup.ShowDialog()
            MyPopup.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The dialog is bound to printDoc first, so the printer the user picks applies to the Print
    ''' call.
    ''' </summary>
    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click

        PrintDialog1.Document = printDoc
        If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            printDoc.Print()
        End If
    End Sub
    ''' <summary>
    ''' Draws the bitmap at the page's top-left corner; HasMorePages stays false, so each print job
    ''' is one page.
    ''' </summary>
    Private Sub document_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDoc.PrintPage
        e.Graphics.DrawImage(bmp, 0, 0)
    End Sub
    ''' <summary>
    ''' Accepts a pixel only if it lies strictly inside the frame. Points on or beyond any edge are
    ''' rejected, which keeps track pixels off the frame lines. Only PointUpLeft, PointUpRight(0)
    ''' and PointDownRight(1) are read, so the frame is taken to be an axis-aligned rectangle.
    ''' </summary>
    Private Function CheckPoint(ByVal [Point]() As Integer) As Boolean
        Dim Isin As Boolean = True
        If [Point](0) <= PointUpLeft(0) Then Isin = False
        If [Point](1) <= PointUpLeft(1) Then Isin = False
        If [Point](0) >= PointUpRight(0) Then Isin = False
        If [Point](1) >= PointDownRight(1) Then Isin = False
        Return Isin
    End Function
    ''' <summary>
    ''' Writes the position time series to the setup name followed by _3Draw.txt in the output
    ''' folder and lists the file in a popup. Nothing happens when the folder is missing. Any
    ''' exception while writing or showing the popup is caught and discarded, so no popup appears in
    ''' that case.
    ''' </summary>
    Private Sub ExportTS_Click(sender As Object, e As EventArgs) Handles ExportTS.Click
        Try
            Dim sFileName As String
            sFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_3Draw.txt"
            If Directory.Exists(SimulationObj.OutputFolderPath) Then
                WritePositionTimeSeries(sFileName)
                Dim MyPopup As MsgPopUp_ExportFile
                MyPopup = New MsgPopUp_ExportFile()
                MyPopup.addFile(sFileName)
                MyPopup.ShowDialog()
                MyPopup.Dispose()
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
