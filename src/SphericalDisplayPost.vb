' Draws a spherical view of the Earth as seen from an observer at a chosen longitude, latitude and
' altitude, and plots the simulation's victim and interferer stations onto an off-screen bitmap
' shown in PictureBox1. InitChart takes the simulation and fills the option controls. RefreshChart
' then rebuilds the bitmap. It calls RecomputeScales first, which reads the text boxes into the
' observer position and scale fields. The drawing steps run after it, in order, and use that
' shared state. ScalePoint turns each projected point into pixel coordinates on the 520-pixel
' plotting square, which sits 13 pixels in from the left edge.
Partial Public Class SphericalDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents printDoc As New Printing.PrintDocument


    'Chart related variable
    Private XYrange As Integer = 520
    Private XYOffset As Integer = 26
    ''' <summary>
    ''' The image is 546 by 546 pixels: the 520-pixel plotting range plus the 26-pixel offset.
    ''' </summary>
    Private ImgDimension As Integer = XYrange + XYOffset
    ''' <summary>
    ''' Half-width of the visible region in km, so the chart spans -8000 to +8000 km at zoom 1.
    ''' </summary>
    Private XYscale As Double = 8000.0 '8000km
    ''' <summary>
    ''' Pixels per km. 520 / 16000 = 0.0325 at start, and RecomputeScales recomputes it from the
    ''' zoom.
    ''' </summary>
    Private ScaleFactor As Double = XYrange / (XYscale * 2.0)


    ''' <summary>
    ''' Corners of the plotting square. XYOffset / 2 = 13, so x runs from 12 to 532 and y from 0 to
    ''' 519.
    ''' </summary>
    Private PointUpLeft As Integer() = {CInt(XYOffset / 2) - 1, 0}
    Private PointUpRight As Integer() = {CInt(XYrange + XYOffset / 2) - 1, 0}
    Private PointDownLeft As Integer() = {CInt(XYOffset / 2) - 1, XYrange - 1}
    Private PointDownRight As Integer() = {CInt(XYrange + XYOffset / 2) - 1, XYrange - 1}


    Private ObsLongitude As Double = 40.0
    Private ObsLatitude As Double = 90.0
    Private ObsAltitude As Double = 100000.0

    Private ZoomLevel As Double = 1.0

    Private GridStep As Double = 20 'Degree

    ''' <summary>
    ''' Observer position filled by ConvertLonLatXYZ in RecomputeScales. Each visibility test in
    ''' InitFixedPlayers reads it.
    ''' </summary>
    Private PositionObs(2) As Double

    ''' <summary>
    ''' Each refresh replaces this with a new Bitmap and disposes the old one, so the old reference
    ''' must not be used after a refresh.
    ''' </summary>
    Public bmp As New Bitmap(ImgDimension, ImgDimension)
    ''' <summary>
    ''' This drawing surface is bound to the current bmp. RefreshChart disposes it and creates a new
    ''' one each time it replaces bmp.
    ''' </summary>
    Private GraphicsBmp As Graphics = Graphics.FromImage(bmp)

    'EVENTS


    Public Sub New()

        'Chiamata richiesta da Progettazione.
        InitializeComponent()

        Image.ToolTip = ExportImageTooltip
        Print.ToolTip = PrintChartTooltip

        'Setta il formato dei diversi campi
        SetFormat(Longitude, "##0.0")
        SetFormat(Latitude, "##0.0")
        SetFormat(Altitude, "#######0")
        SetFormat(Grid, "#0")
        SetFormat(Zoom, "0")
        SetFormat(DaysToPlot, "###0.0")

        ' These starting texts match the defaults of ObsLongitude, ObsLatitude, ObsAltitude,
        ' GridStep and ZoomLevel.
        Longitude.Text = 40.ToString
        Latitude.Text = 90.ToString
        Altitude.Text = 100000.ToString
        Grid.Text = 20.ToString
        Zoom.Text = 1.ToString


        ColorVTVRNo.Color = Color.Transparent
        ColorVTVRVisible.Color = Color.LightGreen
        ColorVTVRLink.Color = Color.DarkGreen
        ColorVTVRExcess.Color = Color.Red
        ColorVTVRINTERF.Color = Color.DarkOrange

        ColorITIRNO.Color = Color.Transparent
        ColorITIRNoTX.Color = Color.DarkBlue
        ColorITIRTX.Color = Color.Violet


    End Sub

    Public Sub InitChart(_SimulationObj As SimulationCls)

        SimulationObj = _SimulationObj

        ' "SHOW ALL" is always item 0. Any interferer entries follow it as "IT1", "IT2" and so on,
        ' each with its transmitter's PlayerID.
        ChooseInterferer.Properties.Items.AddRange(New Object() {"SHOW ALL"})

        ' The selector is filled and shown only for more than one interferer. Otherwise its layout
        ' item is hidden, and only "SHOW ALL" remains.
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then

            For Index = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
                Dim stringID As String = "IT" + (Index + 1).ToString + "  " + SimulationObj.SystemObj.ITVRLink(Index).Transmitter.PlayerID
                ChooseInterferer.Properties.Items.AddRange(New Object() {stringID})
            Next
        Else
            LCIChooseInterferer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        ChooseInterferer.SelectedIndex = 0

        'Set Simulation Duration
        DaysToPlot.Text = SimulationObj.SimulationDuration.ToString

        'Default in entrambi i casi trasmissione e ricezione
        VictimRX.Checked = True
        VictimTX.Checked = True

        InterfTX.Checked = True
        InterfRX.Checked = True

        LCIProgressBar.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

    End Sub

    ''' <summary>
    ''' Marks each station with three nested ellipses at its scaled point. Victim receivers are dark
    ''' blue, victim transmitters light blue, interferer transmitters dark red and interferer
    ''' receivers orange-red. A station is drawn only if VisibilityOnEarth passes for it against
    ''' PositionObs. RecomputeScales must run first to set PositionObs and the radian angles.
    ''' </summary>
    Public Sub InitFixedPlayers()

        'Compute scripts for VICTIM LINK
        Dim VTVRLinkTemp As LinkCls = SimulationObj.SystemObj.VTVRLink

        Dim PointECEF As Double() = {0.0, 0.0, 0.0}
        Dim PointRED As Double() = {0.0, 0.0, 0.0}

        Dim Points As Integer() = {0, 0}

        ' Only these receiver types are plotted; any other type leaves the victim receiver
        ' undrawn.
        Select Case VTVRLinkTemp.Receiver.PlayerType

            Case "ES", "RADAR", "FSS", "GSO"

                PointECEF = VTVRLinkTemp.Receiver.Position

                If VisibilityOnEarth(PointECEF, PositionObs) Then

                    CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                    Points = ScalePoint(PointRED)

                    GraphicsBmp.DrawEllipse(Pens.DarkBlue, Points(0), Points(1), 1, 1)
                    GraphicsBmp.DrawEllipse(Pens.DarkBlue, Points(0) - 1, Points(1) - 1, 2, 2)
                    GraphicsBmp.DrawEllipse(Pens.DarkBlue, Points(0) - 3, Points(1) - 3, 6, 6)

                End If

        End Select

        ' VB's And evaluates both sides, so isOneWay and Transmitter.PlayerType are both always
        ' read here.
        If Not (VTVRLinkTemp.isOneWay) And VTVRLinkTemp.Transmitter.PlayerType = "ES" Then

            PointECEF = VTVRLinkTemp.Transmitter.Position

            If VisibilityOnEarth(PointECEF, PositionObs) Then

                CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                Points = ScalePoint(PointRED)

                GraphicsBmp.DrawEllipse(Pens.LightBlue, Points(0), Points(1), 1, 1)
                GraphicsBmp.DrawEllipse(Pens.LightBlue, Points(0) - 1, Points(1) - 1, 2, 2)
                GraphicsBmp.DrawEllipse(Pens.LightBlue, Points(0) - 3, Points(1) - 3, 6, 6)
            End If
        End If

        If Not (VTVRLinkTemp.isOneWay) And VTVRLinkTemp.Transmitter.PlayerType = "GSO" Then

            PointECEF = VTVRLinkTemp.Transmitter.Position


            If VisibilityOnEarth(PointECEF, PositionObs) Then

                CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                Points = ScalePoint(PointRED)

                GraphicsBmp.DrawEllipse(Pens.LightBlue, Points(0), Points(1), 1, 1)
                GraphicsBmp.DrawEllipse(Pens.LightBlue, Points(0) - 1, Points(1) - 1, 2, 2)
                GraphicsBmp.DrawEllipse(Pens.LightBlue, Points(0) - 3, Points(1) - 3, 6, 6)
            End If
        End If

        'Compute scripts for INTERFERING LINKS
        Dim ITIRLinkTemp As LinkCls

        For Index = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            ITIRLinkTemp = SimulationObj.SystemObj.ITIRLink(Index)

            Select Case ITIRLinkTemp.Transmitter.PlayerType

                Case "ES", "GSO"

                    PointECEF = ITIRLinkTemp.Transmitter.Position

                    If VisibilityOnEarth(PointECEF, PositionObs) Then

                        CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                        Points = ScalePoint(PointRED)

                        GraphicsBmp.DrawEllipse(Pens.DarkRed, Points(0), Points(1), 1, 1)
                        GraphicsBmp.DrawEllipse(Pens.DarkRed, Points(0) - 1, Points(1) - 1, 2, 2)
                        GraphicsBmp.DrawEllipse(Pens.DarkRed, Points(0) - 3, Points(1) - 3, 6, 6)

                    End If

                ' These types carry several stations, so each entry of MultipleStations is tested
                ' and drawn on its own.
                Case "FS", "MOBILE", "HAPS"

                    For StationIndex = 0 To ITIRLinkTemp.Transmitter.MultipleStations.Count - 1

                        PointECEF = ITIRLinkTemp.Transmitter.MultipleStations(StationIndex).Position

                        If VisibilityOnEarth(PointECEF, PositionObs) Then

                            CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                            Points = ScalePoint(PointRED)

                            GraphicsBmp.DrawEllipse(Pens.DarkRed, Points(0), Points(1), 1, 1)
                            GraphicsBmp.DrawEllipse(Pens.DarkRed, Points(0) - 1, Points(1) - 1, 2, 2)
                            GraphicsBmp.DrawEllipse(Pens.DarkRed, Points(0) - 3, Points(1) - 3, 6, 6)

                        End If

                    Next
            End Select

            If Not (ITIRLinkTemp.isOneWay) And ITIRLinkTemp.Receiver.PlayerType = "ES" Then

                PointECEF = ITIRLinkTemp.Receiver.Position

                If VisibilityOnEarth(PointECEF, PositionObs) Then

                    CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                    Points = ScalePoint(PointRED)

                    GraphicsBmp.DrawEllipse(Pens.OrangeRed, Points(0), Points(1), 1, 1)
                    GraphicsBmp.DrawEllipse(Pens.OrangeRed, Points(0) - 1, Points(1) - 1, 2, 2)
                    GraphicsBmp.DrawEllipse(Pens.OrangeRed, Points(0) - 3, Points(1) - 3, 6, 6)
                End If
            End If

            If Not (ITIRLinkTemp.isOneWay) And ITIRLinkTemp.Receiver.PlayerType = "GSO" Then

                PointECEF = ITIRLinkTemp.Receiver.Position

                If VisibilityOnEarth(PointECEF, PositionObs) Then

                    CoordTransform(PointECEF, ObsLongitudeRad, ObsLatitudeRad, PointRED)
                    Points = ScalePoint(PointRED)

                    GraphicsBmp.DrawEllipse(Pens.OrangeRed, Points(0), Points(1), 1, 1)
                    GraphicsBmp.DrawEllipse(Pens.OrangeRed, Points(0) - 1, Points(1) - 1, 2, 2)
                    GraphicsBmp.DrawEllipse(Pens.OrangeRed, Points(0) - 3, Points(1) - 3, 6, 6)
                End If
            End If
        Next

    End Sub


    ''' <summary>
    ''' Reads the user's values into the observer and scale fields that every later drawing step
    ''' uses.
    ''' </summary>
    Public Sub RecomputeScales()

        CheckUserValues()

        ObsLongitude = TextBoxToDouble(Longitude.Text)
        ObsLatitude = TextBoxToDouble(Latitude.Text)

        ' An exact zero latitude is nudged to 1e-6 degrees, so the calls below never receive
        ' exactly 0.
        If ObsLatitude = 0.0 Then
            ObsLatitude = 0.000001
        End If

        ObsAltitude = TextBoxToDouble(Altitude.Text)

        ' Degrees become negated radians. For example, longitude 40 gives -40 / 57.2958 = -0.698
        ' rad.
        ObsLongitudeRad = -ObsLongitude / (180 / Math.PI)
        ObsLatitudeRad = -ObsLatitude / (180 / Math.PI)

        ' The first argument is altitude plus 6378.1366, so the Altitude value is added directly
        ' to that radius and must be in the same unit.
        ConvertLonLatXYZ(ObsAltitude + 6378.1366, ObsLongitude, ObsLatitude, PositionObs)

        ZoomLevel = TextBoxToDouble(Zoom.Text)
        ' Zoom widens the visible span. At zoom 2, ScaleFactor = 520 / 16000 / 2 = 0.01625 and
        ' XYscale = 16000 km, so ±16000 km still maps onto 0..520 pixels.
        ScaleFactor = XYrange / 16000 / ZoomLevel
        XYscale = 8000 * ZoomLevel

        GridStep = TextBoxToDouble(Grid.Text)

    End Sub


    Public Sub RefreshChart()

        ' The old Graphics is released before a new bitmap is made. The old bitmap is kept in
        ' oldBmp until PictureBox1 has switched over.
        GraphicsBmp.Dispose()
        Dim oldBmp As Bitmap = bmp
        bmp = Nothing
        bmp = New Bitmap(ImgDimension, ImgDimension)
        GraphicsBmp = Graphics.FromImage(bmp)

        ' Fills all 546 × 546 = 298,116 pixels with white, one SetPixel call each.
        For X = 0 To ImgDimension - 1
            For Y = 0 To ImgDimension - 1
                bmp.SetPixel(X, Y, Color.White)
            Next
        Next

        ' Order matters. Scales and observer position must be set before the Earth, the stations,
        ' the subtrack and the legend are drawn over one another.
        RecomputeScales()
        DrawEarth()
        InitFixedPlayers()
        DrawSubtrack()

        DrawLegend()

        PictureBox1.BackgroundImage = bmp
        ' Disposed only after the PictureBox points at the new bitmap, so the control never shows
        ' a disposed image.
        oldBmp.Dispose()

    End Sub

    ''' <summary>
    ''' Uses components 1 and 2 of the projected point as horizontal and vertical and ignores
    ''' component 0. The vertical axis is negated because screen y grows downward. At zoom 1, (·, 0,
    ''' 0) maps to (260 + 13, 260) = (273, 260), and (·, 8000, 8000) maps to (533, 0).
    ''' </summary>
    Public Function ScalePoint(PointToDraw As Double()) As Integer()

        Return {CInt((PointToDraw(1) + XYscale) * ScaleFactor) + CInt(XYOffset / 2), CInt((-PointToDraw(2) + XYscale) * ScaleFactor)}

    End Function


End Class
