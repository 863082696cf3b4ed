' Builds the static background of the subtrack chart: a white bitmap with coastlines, an optional
' longitude/latitude grid, a frame, a colour legend and markers for fixed stations, plus a second
' ARGB bitmap of the same size shown over it. InitChart drives the sequence: it stores the
' simulation object, whitens the background, calls DrawEarth, DrawGrid and InitFixedPlayers,
' attaches both bitmaps to PictureBox1, sets legend colours and checkbox states, and ends with
' DrawLegend, which reads those colours and checkboxes. The drawing routines share GraphicsBGBmp
' and the geometry fields, and the map-based ones convert positions with LonLatToXY, which takes
' longitude first.
Imports DevExpress.Map
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Bitmap
Imports DevExpress.Utils
Partial Public Class SubtrackDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so its print events can be handled through Handles clauses in this
    ''' class.
    ''' </summary>
    Private WithEvents printDoc As New System.Drawing.Printing.PrintDocument  'The PrintDocument to be used for printing


    ''' <summary>
    ''' The plot area is Xrange by Yrange pixels, inset by Xoffset and Yoffset; the derived fields
    ''' below rely on VB running field initializers in declaration order.
    ''' </summary>
    Public Xrange As Integer = 800 'x range in pixels
    Public Yrange As Integer = 400           'y range in pixels
    Public Xoffset As Integer = 16           'origin x
    Public Yoffset As Integer = 16           'origin y
    ''' <summary>
    ''' With defaults this gives 833 by 433: the plot plus a margin on each side and one extra
    ''' pixel, so the legend box bottom at Yrange + 2*Yoffset (432) is the last row.
    ''' </summary>
    Public ImgWidth As Integer = Xrange + 2 * Xoffset + 1
    Public ImgHeight As Integer = Yrange + 2 * Yoffset + 1
    ''' <summary>
    ''' Frame corners lie one pixel outside the plot, e.g. (15,15) and (816,416) with defaults, so
    ''' the 800 by 400 area from 16 to 815 and 16 to 415 is enclosed.
    ''' </summary>
    Public PointUpLeft() As Integer = {Xoffset - 1, Yoffset - 1}
    Public PointUpRight() As Integer = {Xrange + Xoffset, Yoffset - 1}
    Public PointDownLeft() As Integer = {Xoffset - 1, Yrange + Yoffset}
    Public PointDownRight() As Integer = {Xrange + Xoffset, Yrange + Yoffset}

    ''' <summary>
    ''' Static layer shown as PictureBox1's background; Bmp is shown on top as its Image, so drawing
    ''' there overlays the map without touching it.
    ''' </summary>
    Public BGBmp As Bitmap = New Bitmap(ImgWidth, ImgHeight, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
    Public GraphicsBGBmp As Graphics = Graphics.FromImage(BGBmp)
    Public Bmp As Bitmap = New Bitmap(ImgWidth, ImgHeight, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
    Public GraphicsBmp As Graphics = Graphics.FromImage(Bmp)

    Public PositionObs(2) As Double

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Me.Image.ToolTip = ExportImageTooltip
        Me.Print.ToolTip = PrintChartTooltip
    End Sub


    Public Sub InitChart(ByRef _SimulationObj As SimulationCls)

        ' Kept for the other routines, which read the links and interferers from it.
        SimulationObj = _SimulationObj

        ' A new ARGB bitmap starts fully transparent, so every pixel is set to opaque white before
        ' anything is drawn.
        For hh As Integer = 0 To ImgWidth - 1
            For vv As Integer = 0 To ImgHeight - 1
                BGBmp.SetPixel(hh, vv, Color.White)
            Next
        Next

        ' Index 3 selects the 30-degree grid, and it must be set before DrawGrid reads it.
        ChooseGrid.SelectedIndex = 3
        DrawEarth()
        DrawGrid()

        InitFixedPlayers()
        PictureBox1.BackgroundImage = BGBmp
        PictureBox1.Image = Bmp
        ' Both Graphics objects are replaced by fresh ones on the same bitmaps after attaching
        ' them; DrawLegend and later drawing go through the new GraphicsBGBmp.
        GraphicsBGBmp.Dispose()
        GraphicsBGBmp = Graphics.FromImage(BGBmp)
        GraphicsBmp.Dispose()
        GraphicsBmp = Graphics.FromImage(Bmp)

        ' Transparent marks a legend entry as unused: DrawLegend skips it and reserves no width
        ' for it.
        ColorVTVRNo.Color = Color.Transparent
        ColorVTVRVisible.Color = Color.LightGreen
        ColorVTVRLink.Color = Color.DarkGreen
        ColorVTVRExcess.Color = Color.Red
        ColorVTVRINTERF.Color = Color.DarkOrange

        ColorITIRNO.Color = Color.Transparent
        ColorITIRNoTX.Color = Color.DarkBlue
        ColorITIRTX.Color = Color.Violet

        ' Item 0 is always SHOW ALL; with more than one interferer one item per ITVRLink follows,
        ' labelled IT plus its 1-based number, two spaces and the transmitter ID, e.g. IT2 for k =
        ' 1. Otherwise the chooser's layout item is hidden.
        ChooseInterferer.Properties.Items.AddRange(New Object() {"SHOW ALL"})
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then
            For k = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
                Dim ReceiverInterferer As String = "IT" & (k + 1).ToString & "  " & SimulationObj.SystemObj.ITVRLink(k).Transmitter.PlayerID
                ChooseInterferer.Properties.Items.AddRange(New Object() {ReceiverInterferer})
            Next
        Else
            LCIChooseInterferer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ChooseInterferer.SelectedIndex = 0

        ' DrawLegend draws each section only when its checkboxes are checked, so these are set
        ' before it runs.
        VictimRX.Checked = True
        VictimTX.Checked = True
        InterfTX.Checked = True
        InterfRX.Checked = True

        DrawLegend()

    End Sub

    ''' <summary>
    ''' Reads coastline points from a comma-separated file in order; a line whose first field is 200
    ''' starts a new segment, and each other line adds a point joined to the previous point of the
    ''' same segment.
    ''' </summary>
    Public Sub DrawEarth()
        Dim line() As String
        Dim Lat1, Lon1 As Double
        Dim P1(1) As Integer
        Dim P2(1) As Integer
        Dim newline As Boolean = True

        Try
            Using fileReader As IO.StreamReader = IO.File.OpenText(MapsFolder & "\SHORES3.dat")
            ' A fixed 8363 lines are read, so the file's line count has to match this number.
            For ii = 1 To 8363
                line = Split(fileReader.ReadLine, ",")

                If line(0) = "200" Then
                    newline = True
                Else
                    ' The en-US culture makes a dot the decimal separator regardless of the user's
                    ' locale; a field that fails to parse yields 0.
                    Double.TryParse(line(0), NumberStyles.Any, culture_enUS, Lat1)
                    Double.TryParse(line(1), NumberStyles.Any, culture_enUS, Lon1)

                    ' The first column goes into LonLatToXY's first argument, the slot the grid
                    ' and player code use for longitude.
                    P1 = LonLatToXY(Lat1, Lon1)
                    ' The first point after a 200 marker is a single pixel; SetPixel throws for a
                    ' point outside the bitmap, which ends drawing with the message box below.
                    If newline Then
                        BGBmp.SetPixel(P1(0), P1(1), Color.DarkGreen)
                        newline = False
                    Else
                        GraphicsBGBmp.DrawLine(Pens.DarkGreen, P2(0), P2(1), P1(0), P1(1))
                    End If

                    ' The previous point is kept so the next line segment starts where this one
                    ' ended.
                    P2 = P1

                End If
            Next
            End Using
        Catch ex As Exception
            MsgBox("Earth Drawing failed.")
        End Try
    End Sub

    ''' <summary>
    ''' Adds meridians and parallels at the step chosen in ChooseGrid, labelled in the top and left
    ''' margins, then draws the frame. Index 0 or none gives no grid; 1, 2 and 3 give 10, 20 and 30
    ''' degrees, and any higher index keeps the 30 default.
    ''' </summary>
    Public Sub DrawGrid()
        Try
            If ChooseGrid.SelectedIndex > 0 Then
                Dim P1(1) As Integer
                Dim P2(1) As Integer
                Dim gridfont As New Font("Arial", 6)
                Dim gridbrush As New SolidBrush(Color.DarkGray)
                Dim gridstep As Double = 30
                If ChooseGrid.SelectedIndex = 1 Then gridstep = 10
                If ChooseGrid.SelectedIndex = 2 Then gridstep = 20
                If ChooseGrid.SelectedIndex = 3 Then gridstep = 30

                ' Meridians run from latitude +90 to -90; labels sit at y = 3 in the top margin,
                ' shifted left by their length, e.g. -150 by 10 px, -60 by 7 and +5 by 2. Each
                ' step divides 360, so -180 and +180 both get lines.
                For k = -180 To 180 Step gridstep
                    P1 = LonLatToXY(k, 90)
                    P2 = LonLatToXY(k, -90)
                    If k = -180 Then
                        GraphicsBGBmp.DrawString("-180", gridfont, gridbrush, P2(0), 3)
                    ElseIf k = 180 Then
                        GraphicsBGBmp.DrawString("+180", gridfont, gridbrush, P2(0) - 10, 3)
                    Else
                        If k <= -100 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, P2(0) - 10, 3)
                        If k > -100 And k <= -10 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, P2(0) - 7, 3)
                        If k > -10 And k < 0 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, P2(0) - 2, 3)
                        If k = 0 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, P2(0) - 2, 3)
                        If k > 0 And k < 10 Then GraphicsBGBmp.DrawString("+" & k.ToString, gridfont, gridbrush, P2(0) - 2, 3)
                        If k >= 10 And k < 100 Then GraphicsBGBmp.DrawString("+" & k.ToString, gridfont, gridbrush, P2(0) - 7, 3)
                        If k >= 100 Then GraphicsBGBmp.DrawString("+" & k.ToString, gridfont, gridbrush, P2(0) - 10, 3)
                    End If
                    GraphicsBGBmp.DrawLine(Pens.LightGray, P1(0), P1(1), P2(0), P2(1))
                Next

                ' Parallels span longitude -180 to +180; labels sit at x = 0 and are raised 5 px,
                ' except +90, drawn level with its line, and 0, indented to x = 3.
                For k = -90 To 90 Step gridstep
                    P1 = LonLatToXY(-180, k)
                    P2 = LonLatToXY(180, k)
                    If k = 90 Then
                        GraphicsBGBmp.DrawString("+90", gridfont, gridbrush, 0, P2(1))
                    ElseIf k = -90 Then
                        GraphicsBGBmp.DrawString("-90", gridfont, gridbrush, 0, P2(1) - 5)
                    Else
                        If k > -100 And k <= -10 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, 0, P2(1) - 5)
                        If k > -10 And k < 0 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, 0, P2(1) - 5)
                        If k = 0 Then GraphicsBGBmp.DrawString(k.ToString, gridfont, gridbrush, 3, P2(1) - 5)
                        If k > 0 And k < 10 Then GraphicsBGBmp.DrawString("+" & k.ToString, gridfont, gridbrush, 0, P2(1) - 5)
                        If k >= 10 And k < 100 Then GraphicsBGBmp.DrawString("+" & k.ToString, gridfont, gridbrush, 0, P2(1) - 5)
                    End If
                    GraphicsBGBmp.DrawLine(Pens.LightGray, P1(0), P1(1), P2(0), P2(1))
                Next

            End If
        Catch ex As Exception

        End Try

        ' The frame is drawn even when no grid is chosen or the grid drawing failed, since errors
        ' above are swallowed.
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointUpLeft(0), PointUpLeft(1))
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1), PointDownLeft(0), PointDownLeft(1))
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointDownRight(0), PointDownRight(1))
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointUpLeft(0), PointUpLeft(1), PointDownLeft(0), PointDownLeft(1))
    End Sub

    ''' <summary>
    ''' Writes one legend row just below the frame at y = PointDownRight(1) + 2 (418 by default),
    ''' advancing offsetX by a fixed width per label; entries whose colour is Transparent are
    ''' skipped.
    ''' </summary>
    Private Sub DrawLegend()
        Dim infofont As Font
        Dim statusbrush As SolidBrush
        infofont = New Font("Arial", 8)
        statusbrush = New SolidBrush(Color.Black)

        ' With the colours InitChart sets, the victim labels start at 15, 85, 155, 195 and 295 (No
        ' Visibility skipped), ending at 345; the interferer title then starts at 425 and its two
        ' shown labels at 515 and 585.
        Dim offsetX As Integer = Xoffset - 1

        If VictimTX.Checked Or VictimRX.Checked Then
            statusbrush.Color = Color.Black
            GraphicsBGBmp.DrawString("VICTIM:", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
            offsetX += 70

            If ColorVTVRNo.Color <> Color.Transparent Then
                statusbrush.Color = ColorVTVRNo.Color
                GraphicsBGBmp.DrawString("No Visibility", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 90
            End If

            If ColorVTVRVisible.Color <> Color.Transparent Then
                statusbrush.Color = ColorVTVRVisible.Color
                GraphicsBGBmp.DrawString("Visibility", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 70
            End If

            If ColorVTVRLink.Color <> Color.Transparent Then
                statusbrush.Color = ColorVTVRLink.Color
                GraphicsBGBmp.DrawString("Link", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 40
            End If

            If ColorVTVRINTERF.Color <> Color.Transparent Then
                statusbrush.Color = ColorVTVRINTERF.Color
                GraphicsBGBmp.DrawString("Interference", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 100
            End If

            If ColorVTVRExcess.Color <> Color.Transparent Then
                statusbrush.Color = ColorVTVRExcess.Color
                GraphicsBGBmp.DrawString("Excess", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 50
            End If
        End If

        If InterfTX.Checked Or InterfRX.Checked Then
            ' offsetX only moves from its start when the victim section was drawn (by at least
            ' 70), so this adds an 80 px gap between sections; otherwise the interferer section
            ' starts at 15, equal to Xoffset - 1 with defaults.
            If offsetX <> Xoffset - 1 Then
                offsetX += 80
            Else
                offsetX = 15
            End If

            statusbrush.Color = Color.Black
            GraphicsBGBmp.DrawString("INTERFERER:", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
            offsetX += 90

            If ColorITIRNO.Color <> Color.Transparent Then
                statusbrush.Color = ColorITIRNO.Color
                GraphicsBGBmp.DrawString("No Visibility", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 90
            End If

            If ColorITIRNoTX.Color <> Color.Transparent Then
                statusbrush.Color = ColorITIRNoTX.Color
                GraphicsBGBmp.DrawString("Visibility", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
                offsetX += 70
            End If

            If ColorITIRTX.Color <> Color.Transparent Then
                statusbrush.Color = ColorITIRTX.Color
                GraphicsBGBmp.DrawString("Link", infofont, statusbrush, offsetX, PointDownRight(1) + 2)
            End If
        End If

        ' Boxes the legend from 418 down to Yoffset below the frame (432); the right edge rises to
        ' the frame's corner at 416 while the left edge stops at 418.
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + 2, PointDownRight(0), PointDownRight(1) + 2)
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + Yoffset, PointDownRight(0), PointDownRight(1) + Yoffset)
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointDownLeft(0), PointDownLeft(1) + Yoffset, PointDownLeft(0), PointDownLeft(1) + 2)
        GraphicsBGBmp.DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1) + Yoffset, PointDownRight(0), PointDownRight(1))
        statusbrush.Dispose()
        infofont.Dispose()

    End Sub

    ''' <summary>
    ''' Marks fixed stations on the background with three dark blue circles each (1, 2 and 6 px, the
    ''' two larger centred on the point). The victim receiver is marked for ES, RADAR, FSS and GSO;
    ''' the victim transmitter and each interferer receiver only on two-way links and only for ES or
    ''' GSO. Other player types draw nothing here.
    ''' </summary>
    Public Sub InitFixedPlayers()
        With SimulationObj.SystemObj
            Dim P(1) As Integer
            Dim itiriter As LinkCls

            With .VTVRLink
                Select Case .Receiver.PlayerType
                    Case "ES", "RADAR", "FSS", "GSO"
                        P = LonLatToXY(.Receiver.Longitude, .Receiver.Latitude)
                        GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                        GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                        GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                End Select
                If .isOneWay = False Then
                    Select Case .Transmitter.PlayerType
                        Case "ES"
                            P = LonLatToXY(.Transmitter.Longitude, .Transmitter.Latitude)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                        Case "GSO"
                            P = LonLatToXY(.Transmitter.Longitude, .Transmitter.Latitude)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                    End Select
                End If
            End With

            ' Interferers are read from ITIRLink at indices 0 to NumberofInterferer - 1, so that
            ' list needs at least that many entries.
            For itir = 0 To .NumberofInterferer - 1
                itiriter = .ITIRLink(itir)
                Select Case itiriter.Transmitter.PlayerType
                    Case "ES", "GSO"
                        P = LonLatToXY(itiriter.Transmitter.Longitude, itiriter.Transmitter.Latitude)
                        GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                        GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                        GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                    ' These types mark every entry of MultipleStations instead of the
                    ' transmitter's own position; an empty list marks nothing.
                    Case "FS", "MOBILE", "HAPS"
                        With itiriter.Transmitter.MultipleStations
                            For k = 0 To .Count - 1
                                P = LonLatToXY(itiriter.Transmitter.MultipleStations(k).Longitude, itiriter.Transmitter.MultipleStations(k).Latitude)
                                GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                                GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                                GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                            Next
                        End With
                End Select
                If itiriter.isOneWay = False Then
                    Select Case itiriter.Receiver.PlayerType
                        Case "ES"
                            P = LonLatToXY(itiriter.Receiver.Longitude, itiriter.Receiver.Latitude)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                        Case "GSO"
                            P = LonLatToXY(itiriter.Receiver.Longitude, itiriter.Receiver.Latitude)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0), P(1), 1, 1)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 1, P(1) - 1, 2, 2)
                            GraphicsBGBmp.DrawEllipse(Pens.DarkBlue, P(0) - 3, P(1) - 3, 6, 6)
                    End Select
                End If
            Next
        End With
    End Sub

End Class
