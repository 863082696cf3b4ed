' Draws the fixed background of a world-map chart onto one off-screen bitmap, using a linear
' longitude/latitude projection in LonLatToXY. DrawEarth adds the coastline, DrawGrid adds
' optional meridians, parallels and the map frame, DrawLegend adds a strip below the map, and
' InitFixedPlayers marks link stations. Every method draws through the shared GraphicsBmp bound to
' Bmp, so later calls paint over earlier ones. InitChart stores SimulationObj and sets the legend
' colors and grid choice, which the drawing methods read afterwards.
Imports System.Globalization
Imports System.Drawing.Printing
Partial Public Class SubtrackDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents printDoc As New Drawing.Printing.PrintDocument

    ''' <summary>
    ''' The plot area is 840 by 420 pixels, a 2:1 ratio that matches 360 by 180 degrees, surrounded
    ''' by a 16 pixel margin on every side.
    ''' </summary>
    Private Xrange As Integer = 840
    Private Yrange As Integer = 420
    Private Xoffset As Integer = 16
    Private Yoffset As Integer = 16
    ''' <summary>
    ''' These initializers run in declaration order, so they see the range and offset values above:
    ''' 840 + 2*16 + 1 = 873 wide and 420 + 2*16 + 1 = 453 high.
    ''' </summary>
    Private ImgWidth As Integer = Xrange + Xoffset * 2 + 1
    Private ImgHeight As Integer = Yrange + Yoffset * 2 + 1
    ''' <summary>
    ''' The frame corners sit one pixel outside the plot area: up-left (15,15), up-right (856,15),
    ''' down-left (15,436) and down-right (856,436).
    ''' </summary>
    Private PointUpLeft As Integer() = {Xoffset - 1, Yoffset - 1}
    Private PointUpRight As Integer() = {Xrange + Xoffset, Yoffset - 1}
    Private PointDownLeft As Integer() = {Xoffset - 1, Yrange + Yoffset}
    Private PointDownRight As Integer() = {Xrange + Xoffset, Yrange + Yoffset}
    Public Bmp As Bitmap = New Bitmap(ImgWidth, ImgHeight, Imaging.PixelFormat.Format32bppArgb)
    ''' <summary>
    ''' One Graphics object wraps Bmp for the form's lifetime, and all the Draw methods in this
    ''' class share it.
    ''' </summary>
    Private GraphicsBmp As Graphics = Graphics.FromImage(Bmp)

    Public Sub New()
        InitializeComponent()
        Me.Image.ToolTip = ExportImageTooltip
        Me.Print.ToolTip = PrintChartTooltip
    End Sub

    ''' <summary>
    ''' The simulation object is kept in SimulationObj, and InitFixedPlayers and the interferer list
    ''' below read their links from it.
    ''' </summary>
    Public Sub InitChart(ByRef _SimulationObj As SimulationCls)
        SimulationObj = _SimulationObj

        ' A Transparent color makes DrawLegend leave that category out of the legend, so both "No
        ' Visibility" entries are hidden by default.
        ColorVTVRNo.Color = Color.Transparent
        ColorVTVRVisible.Color = Color.LightGreen
        ColorVTVRLink.Color = Color.DarkGreen
        ColorVTVRExcess.Color = Color.Red
        ColorVTVRINTERF.Color = Color.DarkOrange

        ColorITIRNO.Color = Color.Transparent
        ColorITIRNoTX.Color = Color.DarkBlue
        ColorITIRTX.Color = Color.Violet

        ' "SHOW ALL" always sits at index 0, so the entry for interferer i is at index i + 1.
        ChooseInterferer.Properties.Items.AddRange(New Object() {"SHOW ALL"})
        ' With one interferer or none, only "SHOW ALL" is added and its layout item is hidden.
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then
            For i As Integer = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
                Dim ITFpopup As String = "IT" & (i + 1).ToString & "  " & SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerID
                ChooseInterferer.Properties.Items.AddRange(New Object() {ITFpopup})
            Next
        Else
            LCIChooseInterferer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ChooseInterferer.SelectedIndex = 0

        ' Index 3 makes DrawGrid use a 30 degree grid.
        ChooseGrid.SelectedIndex = 3

        DaysToPlot.Text = SimulationObj.SimulationDuration.ToString

        VictimRX.Checked = True
        VictimTX.Checked = True
        InterfTX.Checked = True
        InterfRX.Checked = True

        SetFormat(DaysToPlot, "###0.0")
        LCIProgressBar.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

    End Sub

    Public Sub DrawEarth()
        Dim Lon As Double, Lat As Double
        Dim XY As Integer() = New Integer(1) {}
        Dim XYprec As Integer() = New Integer(1) {}
        Dim LineStr As String()

        Dim NewRegion As Boolean = True

        Try
            ' Each line holds "longitude,latitude" in degrees, parsed with the en-US culture. A
            ' line whose first field is "200" starts a new coastline segment. Any read or parse
            ' exception ends the drawing and shows a message.
            Using fs As New System.IO.StreamReader(MapsFolder & "\SHORES3.dat")
            ' Exactly 8363 lines are read, whatever the file length.
            For ir As Integer = 1 To 8363 'Data Points
                LineStr = Split(fs.ReadLine, ",")
                If LineStr(0) = "200" Then
                    NewRegion = True
                Else
                    ' If parsing fails, TryParse leaves the value at 0, so the point lands on that
                    ' meridian or on the equator.
                    Double.TryParse(LineStr(0), NumberStyles.Any, culture_enUS, Lon)
                    Double.TryParse(LineStr(1), NumberStyles.Any, culture_enUS, Lat)
                    XY = LonLatToXY(Lon, Lat)

                    ' The first point of a segment is plotted as a single pixel. Each later point
                    ' is joined by a line to the point before it, so separate segments are never
                    ' connected.
                    If NewRegion Then
                        Bmp.SetPixel(XY(0), XY(1), Color.DarkGreen)
                        NewRegion = False
                    Else
                        GraphicsBmp.DrawLine(Pens.DarkGreen, XYprec(0), XYprec(1), XY(0), XY(1))
                    End If
                    ' LonLatToXY returns a new array on each call, so keeping the reference does
                    ' not alias the next point.
                    XYprec = XY
                End If
            Next
            End Using
        Catch ex As Exception
            MsgBox("Earth Drawing failed.")
        End Try
    End Sub

    Public Sub DrawGrid()
        'Draw Meridians / Parallals:
        Try
            ' Index 0 draws no grid, but the frame below is still drawn because it lies outside
            ' the Try block.
            If ChooseGrid.SelectedIndex > 0 Then

                Dim XY As Integer() = New Integer(1) {}
                Dim XY2 As Integer() = New Integer(1) {}
                Dim GridFont As Font = New Font("Arial", 6)
                Dim GridBrush As SolidBrush = New SolidBrush(Color.DarkGray)
                Dim Granularity As Double = 30 'in degrees

                ' Indices 1, 2 and 3 select 10, 20 and 30 degree spacing, and any other index
                ' keeps 30. At 30 degrees each loop draws 13 lines.
                If ChooseGrid.SelectedIndex = 1 Then Granularity = 10
                If ChooseGrid.SelectedIndex = 2 Then Granularity = 20
                If ChooseGrid.SelectedIndex = 3 Then Granularity = 30 'Deg

                ' Meridian labels go in the top margin at y = 3. They are shifted left by about
                ' the text width (2, 7 or 10 pixels for 1, 2 or 3 digits) so they stay near their
                ' line, and positive values get a "+" sign.
                For I As Double = -180 To 180 Step Granularity
                    XY = LonLatToXY(I, 90)
                    ' Only the X value of the south end is used for the label. At longitude 180 it
                    ' is 856, which is why "+180" is pulled 10 pixels left.
                    XY2 = LonLatToXY(I, -90)
                    If I = -180 Then
                        GraphicsBmp.DrawString("-180", GridFont, GridBrush, XY2(0), 3)
                    ElseIf I = 180 Then
                        GraphicsBmp.DrawString("+180", GridFont, GridBrush, XY2(0) - 10, 3)
                    Else
                        If I <= -100 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, XY2(0) - 10, 3)
                        If I > -100 And I <= -10 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, XY2(0) - 7, 3)
                        If I > -10 And I < 0 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, XY2(0) - 2, 3)
                        If I = 0 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, XY2(0) - 2, 3)
                        If I > 0 And I < 10 Then GraphicsBmp.DrawString("+" & I.ToString(), GridFont, GridBrush, XY2(0) - 2, 3)
                        If I >= 10 And I < 100 Then GraphicsBmp.DrawString("+" & I.ToString(), GridFont, GridBrush, XY2(0) - 7, 3)
                        If I >= 100 Then GraphicsBmp.DrawString("+" & I.ToString(), GridFont, GridBrush, XY2(0) - 10, 3)
                    End If

                    GraphicsBmp.DrawLine(Pens.LightGray, XY(0), XY(1), XY2(0), XY2(1))

                Next

                ' Parallel labels go in the left margin at x = 0 and are raised 5 pixels to line
                ' up with their line. "+90" is not raised, because the top line is at y = 16 and
                ' raising it would clip the text.
                For I As Double = -90 To 90 Step Granularity
                    XY = LonLatToXY(-180, I)
                    XY2 = LonLatToXY(180, I)
                    If I = 90 Then
                        GraphicsBmp.DrawString("+90", GridFont, GridBrush, 0, XY2(1))
                    ElseIf I = -90 Then
                        GraphicsBmp.DrawString("-90", GridFont, GridBrush, 0, XY2(1) - 5)
                    Else
                        ' There is no three-digit case here because latitudes stay within plus or
                        ' minus 90.
                        If I > -100 And I <= -10 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, 0, XY2(1) - 5)
                        If I > -10 And I < 0 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, 0, XY2(1) - 5)
                        If I = 0 Then GraphicsBmp.DrawString(I.ToString(), GridFont, GridBrush, 3, XY2(1) - 5)
                        If I > 0 And I < 10 Then GraphicsBmp.DrawString("+" & I.ToString(), GridFont, GridBrush, 0, XY2(1) - 5)
                        If I >= 10 And I < 100 Then GraphicsBmp.DrawString("+" & I.ToString(), GridFont, GridBrush, 0, XY2(1) - 5)
                    End If

                    GraphicsBmp.DrawLine(Pens.LightGray, XY(0), XY(1), XY2(0), XY2(1))
                Next
            End If

        Catch ex As Exception
        End Try

        GraphicsBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointUpLeft(0), PointUpLeft(1))
        GraphicsBmp.DrawLine(Pens.DarkGray, PointDownRight(0), PointDownRight(1), PointDownLeft(0), PointDownLeft(1))
        GraphicsBmp.DrawLine(Pens.DarkGray, PointUpRight(0), PointUpRight(1), PointDownRight(0), PointDownRight(1))
        GraphicsBmp.DrawLine(Pens.DarkGray, PointUpLeft(0), PointUpLeft(1), PointDownLeft(0), PointDownLeft(1))

    End Sub

    Private Sub DrawLegend()
        Dim LegendFont As Font = New Font("Arial", 8)
        Dim LegendBrush As SolidBrush = New SolidBrush(Color.Black)
        ' RN is a running x cursor that starts at the frame's left edge (15). Each drawn label
        ' moves it right by a fixed pixel width that roughly fits that text.
        Dim RN As Integer = Xoffset - 1

        If VictimTX.Checked Or VictimRX.Checked Then

            LegendBrush.Color = Color.Black
            ' All legend text is drawn at y = 438, two pixels below the bottom frame line at 436,
            ' inside the bottom margin.
            GraphicsBmp.DrawString("VICTIM:", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
            RN += 70

            If ColorVTVRNo.Color <> Color.Transparent Then
                LegendBrush.Color = ColorVTVRNo.Color
                GraphicsBmp.DrawString("No Visibility", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 90
            End If

            If ColorVTVRVisible.Color <> Color.Transparent Then
                LegendBrush.Color = ColorVTVRVisible.Color
                GraphicsBmp.DrawString("Visibility", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 70
            End If

            If ColorVTVRLink.Color <> Color.Transparent Then
                LegendBrush.Color = ColorVTVRLink.Color
                GraphicsBmp.DrawString("Link", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 40
            End If

            If ColorVTVRINTERF.Color <> Color.Transparent Then
                LegendBrush.Color = ColorVTVRINTERF.Color
                GraphicsBmp.DrawString("Interference", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 100
            End If

            If ColorVTVRExcess.Color <> Color.Transparent Then
                LegendBrush.Color = ColorVTVRExcess.Color
                GraphicsBmp.DrawString("Excess", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 50
            End If

        End If

        If InterfTX.Checked Or InterfRX.Checked Then
            ' If the victim block drew anything, an 80 pixel gap separates the two blocks.
            ' Otherwise the interferer block starts back at 15, which equals Xoffset - 1.
            If RN <> Xoffset - 1 Then
                RN += 80
            Else
                RN = 15
            End If

            LegendBrush.Color = Color.Black
            GraphicsBmp.DrawString("INTERFERER:", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
            RN += 90

            ' The same Transparent check as the victim entries applies. With the InitChart
            ' defaults, the interferer "No Visibility" label is skipped.
            If ColorITIRNO.Color <> Color.Transparent Then
                LegendBrush.Color = ColorITIRNO.Color
                GraphicsBmp.DrawString("No Visibility", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 90
            End If

            If ColorITIRNoTX.Color <> Color.Transparent Then
                LegendBrush.Color = ColorITIRNoTX.Color
                GraphicsBmp.DrawString("Visibility", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
                RN += 70
            End If

            If ColorITIRTX.Color <> Color.Transparent Then
                LegendBrush.Color = ColorITIRTX.Color
                GraphicsBmp.DrawString("Link", LegendFont, LegendBrush, RN, PointDownRight(1) + 2)
            End If

        End If

        ' Pens.DarkGray is a shared system pen and must not be disposed. The brush and font
        ' created in this method are disposed below.
        Dim myPen As Pen = Pens.DarkGray
        ' These lines outline the legend strip from y = 438 down to y = 452 (436 + 16), the last
        ' row of the 453 pixel bitmap.
        GraphicsBmp.DrawLine(myPen, PointDownLeft(0), PointDownLeft(1) + 2, PointDownRight(0), PointDownRight(1) + 2)
        GraphicsBmp.DrawLine(myPen, PointDownLeft(0), PointDownLeft(1) + Yoffset, PointDownRight(0), PointDownRight(1) + Yoffset)
        GraphicsBmp.DrawLine(myPen, PointDownLeft(0), PointDownLeft(1) + Yoffset, PointDownLeft(0), PointDownLeft(1) + 2)
        GraphicsBmp.DrawLine(myPen, PointDownRight(0), PointDownRight(1) + Yoffset, PointDownRight(0), PointDownRight(1))
        LegendBrush.Dispose()
        LegendFont.Dispose()

    End Sub

    Public Sub InitFixedPlayers()
        Dim VTVRLink As LinkCls = SimulationObj.SystemObj.VTVRLink
        ' VictimPosition is reused for every station, interferer stations included. Its initial
        ' array is replaced by each LonLatToXY result.
        Dim VictimPosition(1) As Integer
        Dim ITIRLink As LinkCls
        'Draw Earth Stations of the Victim Link:

        Select Case VTVRLink.Receiver.PlayerType
            ' Each station gets the same marker of three DarkBlue ellipses: boxes of 1, 2 and 6
            ' pixels, the last two starting 1 and 3 pixels up and left, forming a small target
            ' around the point.
            Case "ES", "RADAR", "FSS", "GSO"
                VictimPosition = LonLatToXY(VTVRLink.Receiver.Longitude, VTVRLink.Receiver.Latitude)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
        End Select

        ' A victim transmitter is marked only on a two-way link, and only for type "ES" or "GSO".
        If VTVRLink.isOneWay = False And VTVRLink.Transmitter.PlayerType = "ES" Then
            VictimPosition = LonLatToXY(VTVRLink.Transmitter.Longitude, VTVRLink.Transmitter.Latitude)
            GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
            GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
            GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
        End If
        If VTVRLink.isOneWay = False And VTVRLink.Transmitter.PlayerType = "GSO" Then
            VictimPosition = LonLatToXY(VTVRLink.Transmitter.Longitude, VTVRLink.Transmitter.Latitude)
            GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
            GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
            GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
        End If


        ' The loop runs from 0 to NumberofInterferer - 1 and indexes ITIRLink with that count.
        For NI As Integer = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
            ITIRLink = SimulationObj.SystemObj.ITIRLink(NI)

            Select Case ITIRLink.Transmitter.PlayerType
                Case "ES", "GSO"
                    VictimPosition = LonLatToXY(ITIRLink.Transmitter.Longitude, ITIRLink.Transmitter.Latitude)
                    GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
                    GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
                    GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
                ' These transmitter types carry a list of stations, and every entry in
                ' MultipleStations gets its own marker.
                Case "FS", "MOBILE", "HAPS"
                    For imp As Integer = 0 To ITIRLink.Transmitter.MultipleStations.Count - 1
                        VictimPosition = LonLatToXY(ITIRLink.Transmitter.MultipleStations(imp).Longitude, ITIRLink.Transmitter.MultipleStations(imp).Latitude)
                        GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
                        GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
                        GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
                    Next
            End Select

            ' An interferer receiver is marked only on a two-way link, and only for type "ES" or
            ' "GSO".
            If ITIRLink.isOneWay = False And ITIRLink.Receiver.PlayerType = "ES" Then
                VictimPosition = LonLatToXY(ITIRLink.Receiver.Longitude, ITIRLink.Receiver.Latitude)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
            End If
            If ITIRLink.isOneWay = False And ITIRLink.Receiver.PlayerType = "GSO" Then
                VictimPosition = LonLatToXY(ITIRLink.Receiver.Longitude, ITIRLink.Receiver.Latitude)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0), VictimPosition(1), 1, 1)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 1, VictimPosition(1) - 1, 2, 2)
                GraphicsBmp.DrawEllipse(Pens.DarkBlue, VictimPosition(0) - 3, VictimPosition(1) - 3, 6, 6)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Maps degrees to bitmap pixels linearly: longitude -180..180 becomes 0..839 and latitude
    ''' 90..-90 becomes 0..419, with north at the top, before the 16 pixel offsets are added. CInt
    ''' rounds halves to even. For example, (0,0) gives (420+16, 210+16) = (436,226), and (-180,90)
    ''' gives CInt(0.5) = 0 on both axes, so (16,16).
    ''' </summary>
    Public Function LonLatToXY(Longitude As Double, Latitude As Double) As Integer()
        Dim XY As Integer() = New Integer(1) {}
        XY(0) = CInt(Longitude * (Xrange - 1) / 360 + Xrange / 2)
        XY(1) = CInt(-Latitude * (Yrange - 1) / 180 + Yrange / 2)

        XY(0) += Xoffset
        XY(1) += Yoffset
        ' With (180,-90), Y = CInt(419.5) = 420, plus 16, which equals the bottom frame row 436.
        ' It is moved up to 435, so southern points stay inside the frame and do not overdraw it.
        If XY(1) = PointDownLeft(1) Then XY(1) -= 1
        Return XY
    End Function

End Class
