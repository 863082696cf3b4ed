' Draws a flat view of a satellite simulation, as seen by an observer above the Earth, into an
' off-screen bitmap that is shown as the PictureBox background. InitChart stores the simulation,
' fills the interferer chooser and calls RefreshChart. RefreshChart swaps in a fresh white bitmap,
' rereads the user settings through RecomputeScales, draws the earth and legend, and then plots
' the fixed stations through InitFixedPlayers. Each station passes through VisibilityOnEarth,
' CoordTransform and ScalePoint, which all rely on the observer and scale fields set by
' RecomputeScales, so RecomputeScales must run before any plotting.
Imports System.Drawing




Partial Public Class SphericalDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LCIAltitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGSettings As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGView As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SingleStep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NextStep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGTopButtonLabel As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCINext As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISingleStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem

    Private WithEvents printDoc As New System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' ImgDimension comes to 574 + 26 = 600, so the bitmap is a 600 x 600 square whose 26 spare
    ''' pixels hold the horizontal margin added in ScalePoint.
    ''' </summary>
    Private XYrange As Integer = 574    'Dimension in pixels
    Private XYOffset As Integer = 26  ' Offset for even axis
    Private ImgDimension As Integer = XYrange + XYOffset

    ''' <summary>
    ''' With the default sizes these corners work out to x = 12 and x = 586, and y = 0 and y = 573.
    ''' </summary>
    Private PointUpLeft() As Integer = {CInt(XYOffset / 2) - 1, 0}
    Private PointUpRight() As Integer = {CInt(XYrange + XYOffset / 2) - 1, 0}
    Private PointDownLeft() As Integer = {CInt(XYOffset / 2) - 1, XYrange - 1}
    Private PointDownRight() As Integer = {CInt(XYrange + XYOffset / 2) - 1, XYrange - 1}

    Private SimulationObj As SimulationCls

    ''' <summary>
    ''' The default maps a span of 16000 units onto 574 pixels, about 0.035875 pixels per unit, so
    ''' -XYscale..+XYscale (-8000..8000) fills the drawing width.
    ''' </summary>
    Private ScaleFactor As Double = XYrange / 16000
    Private XYscale As Double = 8000
    Private ObsLongitude As Double = 40  'In degrees
    Private ObsLatitude As Double = 90 'In degrees
    Private ObsAltitude As Double = 100000
    'Longitude and Latitude in Rad
    Private ObsLatitudeRad As Double
    Private ObsLongitudeRad As Double
    Private ZoomLevel As Double = 1
    Private GridStep As Double = 20

    ''' <summary>
    ''' Cartesian position of the observer, filled by ConvertLonLatXYZ in RecomputeScales and passed
    ''' to VisibilityOnEarth for every plotted station.
    ''' </summary>
    Private PositionObs(2) As Double

    ''' <summary>
    ''' Comes from CreateGraphics, so anything drawn through it goes on the control surface and is
    ''' not stored in BGbmp.
    ''' </summary>
    Private GraphicsPicture As Graphics 'The drawing area, by this object we will draw our visual representation of the satellite system simulation (picturebox 1)
    Public BGbmp As Bitmap = New Bitmap(ImgDimension, ImgDimension) 'The background image (earth), by this object we will draw the images we have created with the two dimensional rapresentation of orbits and interferers

    ''' <summary>
    ''' Draws into BGbmp; RefreshChart disposes it and makes a new one each time the bitmap is
    ''' replaced, so it must never be kept across a refresh.
    ''' </summary>
    Dim graphicsBmp As Graphics = Graphics.FromImage(BGbmp)

    Public Event CloseEvent As CloseEventEventHandler
    Public Event Interaction As InteractionEventHandler

    Public Sub New()

        ' This call is required by the item Sub Form New.
        InitializeComponent()

        Image.ToolTip = ExportImageTooltip
        Print.ToolTip = PrintChartTooltip

        ' The initial texts match the field defaults (40, 90, 100000, 20, 1), so the first
        ' RecomputeScales reads the same values the fields already hold.
        SetFormat(Longitude, "##0.0")
        SetFormat(Latitude, "##0.0")
        SetFormat(Altitude, "#######0")
        SetFormat(Grid, "#0")
        SetFormat(Zoom, "0")
        Longitude.Text = CStr(40)
        Latitude.Text = CStr(90)
        Altitude.Text = CStr(100000)
        Grid.Text = CStr(20)
        Zoom.Text = CStr(1)

        GraphicsPicture = PictureBox1.CreateGraphics

        ' The bitmap is shown as the background image, so drawing into it with graphicsBmp changes
        ' what the user sees without painting on the control directly.
        PictureBox1.BackgroundImage = BGbmp

        ColorVTVRNo.Color = Color.Transparent
        ColorVTVRVisible.Color = Color.LightGreen
        ColorVTVRLink.Color = Color.DarkGreen
        ColorVTVRExcess.Color = Color.Red
        ColorVTVRINTERF.Color = Color.DarkOrange

        ColorITIRNO.Color = Color.Transparent
        ColorITIRNoTX.Color = Color.DarkBlue
        ColorITIRTX.Color = Color.Violet

        'INIT BACKGROUND
        Dim i As Integer
        Dim j As Integer

        ' Fills all 600 x 600 pixels one at a time, which is 360000 SetPixel calls.
        For i = 0 To ImgDimension - 1

            For j = 0 To ImgDimension - 1

                BGbmp.SetPixel(i, j, Color.White)

            Next j

        Next i

    End Sub


    Public Sub InitChart(ByVal _SimulationObj As SimulationCls)

        SimulationObj = _SimulationObj

        ' "SHOW ALL" always takes index 0, so interferer i is listed at index i + 1.
        ChooseInterferer.Properties.Items.AddRange(New Object() {"SHOW ALL"})

        ' Single-interferer systems get no per-interferer entries and the chooser is disabled. The
        ' loop counts ITVRLink entries, not NumberofInterferer.
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then

            Dim i As Integer

            For i = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1

                Dim Tmps As String = "IT" & (i + 1).ToString & "  " & SimulationObj.SystemObj.ITVRLink.Item(i).Transmitter.PlayerID
                ChooseInterferer.Properties.Items.AddRange(New Object() {Tmps})

            Next i

        Else

            ChooseInterferer.Enabled = False

        End If

        ChooseInterferer.SelectedIndex = 0

        VictimRX.Checked = True
        VictimTX.Checked = True
        InterfTX.Checked = True
        InterfRX.Checked = True


        RefreshChart()

        InitFixedPlayers()

    End Sub

    Sub InitFixedPlayers()

        Dim CurrentLinkC As LinkCls = SimulationObj.SystemObj.VTVRLink
        Dim CurrentLinkI As LinkCls

        Dim Position(2) As Double
        Dim Projection(2) As Double

        Dim TmpPoint(1) As Integer

        ' The victim receiver is plotted only for the listed fixed types, and only when it lies on
        ' the observer's visible side.
        Select Case CurrentLinkC.Receiver.PlayerType

            Case "ES", "RADAR", "FSS", "GSO"

                Position = CurrentLinkC.Receiver.Position

                If VisibilityOnEarth(Position, PositionObs) Then

                    CoordTransform(Position, ObsLongitudeRad, ObsLatitudeRad, Projection)
                    TmpPoint = ScalePoint(Projection)

                    ' Three rings make one marker: 1 x 1 and 2 x 2 near the point and a 6 x 6 ring
                    ' whose top-left corner is offset by 3, centring it on the point.
                    graphicsBmp.DrawEllipse(Pens.DarkBlue, TmpPoint(0), TmpPoint(1), 1, 1)
                    graphicsBmp.DrawEllipse(Pens.DarkBlue, TmpPoint(0) - 1, TmpPoint(1) - 1, 2, 2)
                    graphicsBmp.DrawEllipse(Pens.DarkBlue, TmpPoint(0) - 3, TmpPoint(1) - 3, 6, 6)


                End If
        End Select

        ' The victim transmitter is drawn only on two-way links, and only for ES or GSO types.
        If Not (CurrentLinkC.isOneWay) Then

            If CurrentLinkC.Transmitter.PlayerType = "ES" Or CurrentLinkC.Transmitter.PlayerType = "GSO" Then

                Position = CurrentLinkC.Transmitter.Position

                If VisibilityOnEarth(Position, PositionObs) Then

                    CoordTransform(Position, ObsLongitudeRad, ObsLatitudeRad, Projection)
                    TmpPoint = ScalePoint(Projection)

                    graphicsBmp.DrawEllipse(Pens.LightBlue, TmpPoint(0), TmpPoint(1), 1, 1)
                    graphicsBmp.DrawEllipse(Pens.LightBlue, TmpPoint(0) - 1, TmpPoint(1) - 1, 2, 2)
                    graphicsBmp.DrawEllipse(Pens.LightBlue, TmpPoint(0) - 3, TmpPoint(1) - 3, 6, 6)

                End If

            End If

        End If

        '* INTERFERER *

        Dim i As Integer

        ' Walks ITIRLink by NumberofInterferer, so ITIRLink must hold at least that many items.
        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            CurrentLinkI = SimulationObj.SystemObj.ITIRLink.Item(i)

            'tx------------------------------------------
            Select Case CurrentLinkI.Transmitter.PlayerType

                Case "ES", "GSO"

                    Position = CurrentLinkI.Transmitter.Position

                    If VisibilityOnEarth(Position, PositionObs) Then

                        CoordTransform(Position, ObsLongitudeRad, ObsLatitudeRad, Projection)
                        TmpPoint = ScalePoint(Projection)

                        graphicsBmp.DrawEllipse(Pens.DarkRed, TmpPoint(0), TmpPoint(1), 1, 1)
                        graphicsBmp.DrawEllipse(Pens.DarkRed, TmpPoint(0) - 1, TmpPoint(1) - 1, 2, 2)
                        graphicsBmp.DrawEllipse(Pens.DarkRed, TmpPoint(0) - 3, TmpPoint(1) - 3, 6, 6)

                    End If
                ' These types carry a set of stations rather than one position, and each visible
                ' station gets its own dark red marker.
                Case "FS", "MOBILE", "HAPS"

                    Dim j As Integer

                    For j = 0 To CurrentLinkI.Transmitter.MultipleStations.Count - 1

                        Position = CurrentLinkI.Transmitter.MultipleStations.Item(j).Position

                        If VisibilityOnEarth(Position, PositionObs) Then

                            CoordTransform(Position, ObsLongitudeRad, ObsLatitudeRad, Projection)
                            TmpPoint = ScalePoint(Projection)

                            graphicsBmp.DrawEllipse(Pens.DarkRed, TmpPoint(0), TmpPoint(1), 1, 1)
                            graphicsBmp.DrawEllipse(Pens.DarkRed, TmpPoint(0) - 1, TmpPoint(1) - 1, 2, 2)
                            graphicsBmp.DrawEllipse(Pens.DarkRed, TmpPoint(0) - 3, TmpPoint(1) - 3, 6, 6)

                        End If

                    Next

            End Select

            ' The interferer receiver is drawn in orange red, again only on two-way links and for
            ' ES or GSO.
            If Not (CurrentLinkI.isOneWay) Then
                'rx
                If CurrentLinkI.Receiver.PlayerType = "ES" Or CurrentLinkI.Receiver.PlayerType = "GSO" Then

                    Position = CurrentLinkI.Receiver.Position

                    If VisibilityOnEarth(Position, PositionObs) Then

                        CoordTransform(Position, ObsLongitudeRad, ObsLatitudeRad, Projection)
                        TmpPoint = ScalePoint(Projection)

                        graphicsBmp.DrawEllipse(Pens.OrangeRed, TmpPoint(0), TmpPoint(1), 1, 1)
                        graphicsBmp.DrawEllipse(Pens.OrangeRed, TmpPoint(0) - 1, TmpPoint(1) - 1, 2, 2)
                        graphicsBmp.DrawEllipse(Pens.OrangeRed, TmpPoint(0) - 3, TmpPoint(1) - 3, 6, 6)

                    End If
                End If
            End If

        Next

    End Sub

    Public Sub RecomputeScales()

        CheckUserValues()   'make checking of objects in sphericaldisplay

        ObsLongitude = TextBoxToDouble(Longitude.Text)
        ObsLatitude = TextBoxToDouble(Latitude.Text)

        ' A latitude of exactly zero is never passed on; it becomes 0.000001 degrees before the
        ' radian and position conversions.
        If ObsLatitude = 0 Then
            ObsLatitude = 0.000001
        End If

        ObsAltitude = TextBoxToDouble(Altitude.Text)

        ' Dividing by 180/pi converts to radians, and the sign is flipped, so 40 degrees becomes
        ' about -0.698 rad for CoordTransform.
        ObsLongitudeRad = -ObsLongitude / 57.29577951308232
        ObsLatitudeRad = -ObsLatitude / 57.29577951308232

        ' The radius is the altitude plus 6378.1366 (the Earth's equatorial radius in km), so the
        ' default 100000 gives 106378.1366.
        ConvertLonLatXYZ(ObsAltitude + 6378.1366, ObsLongitude, ObsLatitude, PositionObs)

        ZoomLevel = TextBoxToDouble(Zoom.Text)

        ' Zoom widens the visible span. With zoom 2, ScaleFactor is 574/32000 ≈ 0.0179 and XYscale
        ' is 16000, so -16000..16000 now fills the same 574 pixels.
        ScaleFactor = XYrange / 16000 / ZoomLevel
        XYscale = 8000 * ZoomLevel
        GridStep = TextBoxToDouble(Grid.Text)

    End Sub

    Public Sub RefreshChart()

        Dim i As Integer
        Dim j As Integer

        ' The old Graphics is disposed before its bitmap is replaced. The old bitmap stays alive
        ' until the PictureBox points at the new one, so the control never shows a disposed image.
        graphicsBmp.Dispose()
        Dim OldBmp As Bitmap = BGbmp
        BGbmp = Nothing
        BGbmp = New Bitmap(ImgDimension, ImgDimension)

        For i = 0 To ImgDimension - 1

            For j = 0 To ImgDimension - 1

                BGbmp.SetPixel(i, j, Color.White)

            Next j

        Next i

        graphicsBmp = Graphics.FromImage(BGbmp)

        PictureBox1.BackgroundImage = BGbmp

        If OldBmp IsNot Nothing Then
            OldBmp.Dispose()
        End If

        ' Scales and observer angles are recomputed before any drawing, because DrawEarth and
        ' InitFixedPlayers read them.
        RecomputeScales()

        DrawEarth()
        DrawLegend()

        InitFixedPlayers()

    End Sub

    ''' <summary>
    ''' Maps a projected point to pixels using only components 1 and 2; component 0 is ignored.
    ''' Component 1 becomes the horizontal pixel, shifted right by 13. Component 2 is negated
    ''' because screen y grows downward. At zoom 1, (_, 0, 0) gives (287 + 13, 287) = (300, 287),
    ''' and (_, 8000, 8000) gives (587, 0). CInt rounds halves to even.
    ''' </summary>
    Public Function ScalePoint(ByVal PointToDraw() As Double) As Integer()

        Dim RetValue(1) As Integer
        'New point components scaling

        RetValue(0) = CInt((PointToDraw(1) + XYscale) * ScaleFactor) + CInt(XYOffset / 2)
        RetValue(1) = CInt((-PointToDraw(2) + XYscale) * ScaleFactor)

        RetValue(0) = CInt(RetValue(0))
        RetValue(1) = CInt(RetValue(1))

        Return RetValue

    End Function

End Class
