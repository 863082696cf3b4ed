' Renders the chart control `Chart` into PNG files. Each Export method first applies the same
' borderless, zero-padding style at `PngWidth` by `PngHeight` with fixed Tahoma fonts. It then
' restyles series and the x-axis grid for its kind of chart, writes the PNG, and returns False if
' any step throws. Two event handlers run while the chart draws: one puts marker-form label texts
' on the series named "Mark 1" to "Mark 3", and the other paints legend markers for line series.
' `SetBottomLegend` and `SetOnlyLegend` resize the chart to make room for a legend.
' `ExportPFDvsElevation` and `ExportEpfdCDF` build their series, titles and axes from a
' `ResultsStatisticsCls` object.
Imports DevExpress.XtraCharts
Imports System.Drawing.Imaging

Public Class ChartPNG
    ''' <summary>
    ''' Source of the three marker label texts. The handler reads them each time a point is drawn,
    ''' so the texts on the form at export time are the ones that appear in the PNG.
    ''' </summary>
    Public MarkerFormObj As New InterferenceMarker

    ''' <summary>
    ''' Reassigned from `Chart.Diagram` by every export method. The assignment converts to
    ''' `XYDiagram`, so a chart with another diagram kind throws, and that export returns False.
    ''' </summary>
    Private diagram As XYDiagram

    ''' <summary>
    ''' Keeps the reference it is given, so later label edits on that form show up in the next
    ''' export; until it is called, the form created with this class is used.
    ''' </summary>
    Public Sub init(ByRef _MarkerFormObj As InterferenceMarker)
        MarkerFormObj = _MarkerFormObj
    End Sub

    ''' <summary>
    ''' Matches only the exact series names "Mark 1", "Mark 2" and "Mark 3". Points of any other
    ''' series keep the label text the chart produced.
    ''' </summary>
    Private Sub ChartPNG_CustomDrawSeriesPoint(sender As Object, e As CustomDrawSeriesPointEventArgs) Handles Chart.CustomDrawSeriesPoint
        If e.Series.Name = "Mark 1" Then
            e.LabelText = MarkerFormObj.Label1.Text
        End If
        If e.Series.Name = "Mark 2" Then
            e.LabelText = MarkerFormObj.Label2.Text
        End If
        If e.Series.Name = "Mark 3" Then
            e.LabelText = MarkerFormObj.Label3.Text
        End If
    End Sub

    ''' <summary>
    ''' Assumes the last three series are point-marker series and every earlier series is a line
    ''' series. With fewer than three series the index goes negative, and a view of the wrong kind
    ''' fails the `DirectCast`; both cases end in a False return with no file written.
    ''' </summary>
    Public Function ExportImportStatisticsChart(ByVal Filepath As String, ByVal LegendBelow As Boolean, ByVal NumberOfFiles As Integer) As Boolean
        Dim AxisRange As Double
        Try
            ' This styling block repeats in every export method so all PNGs share one look.
            ' `Chart.Titles(0)` throws when the chart has no title, which also yields False.
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            ' The three marker series are found by position from the end, not by name, so series
            ' added after them would shift which series get the 19-point labels and size-15
            ' markers.
            Dim NumberOfSeries As Integer = Chart.Series.Count
            Chart.Series(NumberOfSeries - 3).Label.Font = New Font("Tahoma", 19)
            Chart.Series(NumberOfSeries - 2).Label.Font = New Font("Tahoma", 19)
            Chart.Series(NumberOfSeries - 1).Label.Font = New Font("Tahoma", 19)
            DirectCast(Chart.Series(NumberOfSeries - 3).View, PointSeriesView).PointMarkerOptions.Size = 15
            DirectCast(Chart.Series(NumberOfSeries - 2).View, PointSeriesView).PointMarkerOptions.Size = 15
            DirectCast(Chart.Series(NumberOfSeries - 1).View, PointSeriesView).PointMarkerOptions.Size = 15
            ' Only a legend docked outside on the right gets the 16-pixel top margin; a bottom
            ' legend is laid out later by `SetBottomLegend`.
            If Chart.Legend.AlignmentHorizontal = LegendAlignmentHorizontal.RightOutside Then
                Chart.Legend.Margins.Top = 16
            End If

            ' The span of the currently visible x-axis range chooses the grid spacing below. The
            ' range bounds must convert to Double, so a non-numeric axis throws and the method
            ' returns False.
            AxisRange = CDbl(diagram.AxisX.VisualRange.MaxValue) - CDbl(diagram.AxisX.VisualRange.MinValue)
            ' Covers indexes 0 to Count-4, which is every series except the last three marker
            ' series.
            For j = 0 To Chart.Series.Count - 4
                DirectCast(Chart.Series(j).View, LineSeriesView).LineStyle.Thickness = 4
            Next
            ' Automatic grid is switched on before the checks, so a range that matches none of
            ' them is left on automatic spacing.
            diagram.AxisX.NumericScaleOptions.AutoGrid = True
            ' Up to seven series uses one set of range thresholds; more series use smaller
            ' thresholds, so wider ranges already get coarser steps.
            If Chart.Series.Count <= 7 Then
                If AxisRange < 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 1
                If AxisRange < 110 And AxisRange >= 22 Then
                    ' The rounded quotient times the step equals the range only for exact
                    ' multiples. For example, a range of 75 gives 15 * 5 = 75, so the spacing is
                    ' 5. A range of 73 gives CInt(14.6) = 15 and 75 ≠ 73, so the grid stays
                    ' automatic.
                    If CInt(AxisRange / 5) * 5 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 5
                    End If
                End If
                If AxisRange < 220 And AxisRange >= 110 Then
                    If CInt(AxisRange / 10) * 10 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 10
                    End If
                End If
                If AxisRange >= 220 Then
                    If CInt(AxisRange / 20) * 20 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                    End If
                    ' When both checks pass, 25 wins because it is assigned last. For example, 300
                    ' sets 20 and then 25, while 240 keeps 20 because CInt(9.6) * 25 = 250.
                    If CInt(AxisRange / 25) * 25 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 25
                    End If
                End If
            Else
                ' Same scheme for more than seven series, with cut-offs at 12, 60 and 120 instead
                ' of 22, 110 and 220.
                If AxisRange < 12 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 1
                If AxisRange < 60 And AxisRange >= 12 Then
                    If CInt(AxisRange / 5) * 5 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 5
                    End If
                End If
                If AxisRange < 120 And AxisRange >= 60 Then
                    If CInt(AxisRange / 5) * 5 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 10
                    End If
                End If
                If AxisRange >= 120 Then
                    If CInt(AxisRange / 20) * 20 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                    End If
                    If CInt(AxisRange / 25) * 25 = AxisRange Then
                        diagram.AxisX.NumericScaleOptions.GridSpacing = 25
                    End If
                End If
            End If
            ' `SetBottomLegend` makes the chart taller than `PngHeight`, so it has to run after
            ' the size set above and before the export.
            If LegendBelow = True Then
                'change the size of the chart, set the legend on the bottom
                SetBottomLegend(NumberOfFiles)
            End If
            ' The PNG is written at the chart's current size. Any earlier failure skips the write
            ' entirely.
            Chart.ExportToImage(Filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Expects series 0 to hold the data and series 1 to 3 to be point-marker series. A `Type`
    ''' other than "CDF" or "Values" gets only the common styling.
    ''' </summary>
    Public Function ExportInterferenceChart(ByVal Type As String, ByVal filepath As String) As Boolean
        Dim AxisRange As Double

        Try
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            ' Fixed indexes 1 to 3, unlike the end-relative indexes in
            ' `ExportImportStatisticsChart`, so the chart needs at least four series or the method
            ' returns False.
            Chart.Series(1).Label.Font = New Font("Tahoma", 19)
            Chart.Series(2).Label.Font = New Font("Tahoma", 19)
            Chart.Series(3).Label.Font = New Font("Tahoma", 19)
            DirectCast(Chart.Series(1).View, PointSeriesView).PointMarkerOptions.Size = 15
            DirectCast(Chart.Series(2).View, PointSeriesView).PointMarkerOptions.Size = 15
            DirectCast(Chart.Series(3).View, PointSeriesView).PointMarkerOptions.Size = 15

            Select Case Type
                Case "CDF"
                    DirectCast(Chart.Series(0).View, LineSeriesView).LineStyle.Thickness = 4
                    ' Unlike the statistics chart, the 5 and 10 steps here are set without a
                    ' divisibility check. For example, a range of 47 gets spacing 5. Only ranges
                    ' of 220 or more still need an exact multiple of 20 or 25.
                    AxisRange = CDbl(diagram.AxisX.VisualRange.MaxValue) - CDbl(diagram.AxisX.VisualRange.MinValue)
                    If AxisRange < 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 1
                    If AxisRange < 110 And AxisRange >= 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 5
                    If AxisRange < 220 And AxisRange >= 110 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 10
                    If AxisRange >= 220 Then
                        If CInt(AxisRange / 20) * 20 = AxisRange Then diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                        If CInt(AxisRange / 25) * 25 = AxisRange Then diagram.AxisX.NumericScaleOptions.GridSpacing = 25
                    End If
                Case "Values"
                    ' The view's string form is compared with "Point", so a line view in series 0
                    ' keeps its markers untouched.
                    If Chart.Series(0).View.ToString() = "Point" Then DirectCast(Chart.Series(0).View, PointSeriesView).PointMarkerOptions.Size = 8
            End Select
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Applies only the shared styling; series and axis grid are exported exactly as currently set.
    ''' </summary>
    Public Function ExportExcessChart(ByVal filepath As String) As Boolean
        Try
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' `Type` "CDF" treats every series as a line series; "Values" resizes markers only on point
    ''' series, and any other value skips series styling.
    ''' </summary>
    Public Function ExportLinkChart(ByVal Type As String, ByVal filepath As String) As Boolean
        Try
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            Dim AxisRange As Double
            Select Case Type
                Case "CDF"

                    ' Casts every series to `LineSeriesView`, so a CDF chart containing a series
                    ' that is not a line view throws and the method returns False.
                    For j = 0 To Chart.Series.Count - 1
                        DirectCast(Chart.Series(j).View, LineSeriesView).LineStyle.Thickness = 4
                    Next
                    AxisRange = CDbl(diagram.AxisX.VisualRange.MaxValue) - CDbl(diagram.AxisX.VisualRange.MinValue)
                    If AxisRange < 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 1
                    If AxisRange < 110 And AxisRange >= 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 5
                    If AxisRange < 220 And AxisRange >= 110 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 10
                    If AxisRange >= 220 Then
                        If CInt(AxisRange / 20) * 20 = AxisRange Then diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                        If CInt(AxisRange / 25) * 25 = AxisRange Then diagram.AxisX.NumericScaleOptions.GridSpacing = 25
                    End If
                Case "Values"
                    For j = 0 To Chart.Series.Count - 1
                        If Chart.Series(j).View.ToString() = "Point" Then DirectCast(Chart.Series(j).View, PointSeriesView).PointMarkerOptions.Size = 8
                    Next
            End Select
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' `isBG` additionally forces every line series to a solid dash style. The custom legend
    ''' handler then draws those series as a solid bar instead of dashes or dots.
    ''' </summary>
    Public Function ExportAntenna(ByVal filepath As String, ByVal isBG As Boolean) As Boolean
        Try
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            For j = 0 To Chart.Series.Count - 1
                If Chart.Series(j).View.ToString() = "Line" Then DirectCast(Chart.Series(j).View, LineSeriesView).LineStyle.Thickness = 4
                ' `And` evaluates both sides, so the view's string form is computed even when
                ' `isBG` is False.
                If isBG And Chart.Series(j).View.ToString() = "Line" Then DirectCast(Chart.Series(j).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Solid
                ' Point series get size-20 markers, larger than the 15 or 8 used by the other
                ' exports.
                If Chart.Series(j).View.ToString() = "Point" Then DirectCast(Chart.Series(j).View, PointSeriesView).PointMarkerOptions.Size = 20
            Next
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Applies only the shared styling before exporting, like `ExportExcessChart`.
    ''' </summary>
    Public Function Export363(ByVal filepath As String) As Boolean
        Try
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Replaces legend markers of line series with a 30 by 8 bitmap that mimics the line's dash
    ''' style. Any exception is swallowed, so a failing series falls back to the chart's own legend
    ''' marker.
    ''' </summary>
    Protected Sub ChartControl_CustomDrawSeries(ByVal sender As Object, ByVal e As CustomDrawSeriesEventArgs) Handles Chart.CustomDrawSeries
        Try
            ' The three marker series are skipped and keep their default point legend markers.
            If e.Series.Name <> "Mark 1" And e.Series.Name <> "Mark 2" And e.Series.Name <> "Mark 3" Then
                If e.Series.View.ToString() = "Line" Then
                    ' A new 30 by 8 bitmap starts fully transparent. A dash style other than
                    ' Solid, Dash or Dot leaves it blank, yet it is still assigned below.
                    Dim bitmap As Bitmap = New Bitmap(30, 8)
                    ' Solid: white background across the whole bitmap with a 4-pixel colored band
                    ' at rows 2 to 5.
                    If DirectCast(e.Series.View, LineSeriesView).LineStyle.DashStyle = DashStyle.Solid Then
                        Dim rectDash = New Rectangle(0, 2, 30, 4)
                        Dim rectWhite = New Rectangle(0, 0, 30, 8)
                        Using g As Graphics = Graphics.FromImage(bitmap)
                            Using brushDash As Brush = New SolidBrush(e.LegendDrawOptions.Color), brushWhite As Brush = New SolidBrush(Drawing.Color.White)
                                g.FillRectangle(brushWhite, rectWhite)
                                g.FillRectangle(brushDash, rectDash)
                            End Using
                        End Using
                    End If
                    ' Dash: white background with three 8-pixel-wide blocks starting at x = 0, 11
                    ' and 22, leaving 3-pixel gaps.
                    If DirectCast(e.Series.View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dash Then
                        Dim rect1 = New Rectangle(0, 0, 8, 5)
                        Dim rect2 = New Rectangle(11, 0, 8, 5)
                        Dim rect3 = New Rectangle(22, 0, 8, 5)
                        Dim rectWhite = New Rectangle(0, 0, 30, 8)
                        Using g As Graphics = Graphics.FromImage(bitmap)
                            Using brushDash As Brush = New SolidBrush(e.LegendDrawOptions.Color), brushWhite As Brush = New SolidBrush(Drawing.Color.White)
                                g.FillRectangle(brushWhite, rectWhite)
                                g.FillRectangle(brushDash, rect1)
                                g.FillRectangle(brushDash, rect2)
                                g.FillRectangle(brushDash, rect3)
                            End Using
                        End Using
                    End If
                    ' Dot: four 5 by 5 circles starting at x = 0, 7, 15 and 23, with no white
                    ' fill, so the gaps stay transparent.
                    If DirectCast(e.Series.View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dot Then
                        Using g As Graphics = Graphics.FromImage(bitmap)
                            Using brushDot As Brush = New SolidBrush(e.LegendDrawOptions.Color)
                                Dim rect1 = New Rectangle(0, 0, 5, 5)
                                Dim rect2 = New Rectangle(7, 0, 5, 5)
                                Dim rect3 = New Rectangle(15, 0, 5, 5)
                                Dim rect4 = New Rectangle(23, 0, 5, 5)
                                g.FillEllipse(brushDot, rect1)
                                g.FillEllipse(brushDot, rect2)
                                g.FillEllipse(brushDot, rect3)
                                g.FillEllipse(brushDot, rect4)
                            End Using
                        End Using
                    End If
                    ' The same bitmap is handed to the chart for this series' legend entry.
                    e.LegendMarkerImage = bitmap
                    ' Tells the chart to dispose the bitmap once it is done with it, since no
                    ' `Using` block covers it here.
                    e.DisposeLegendMarkerImage = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Produces a legend-only image: the pane and title are hidden, and the height follows the file
    ''' count. For example, 6 files give 500 * 6 / 12 = 250, and 18 files give 500 * 18 / 24 = 375.
    ''' From 25 to 250 files, CInt(NumberOfFiles / 500) is 0, so 30 files give 625. A count of 0 or
    ''' less leaves ChartHeight at 0.
    ''' </summary>
    Public Sub SetOnlyLegend(ByVal NumberOfFiles As Integer)

        ' Has no `Try`, so a chart with fewer than three series or a non-point marker series
        ' throws to the caller.
        Chart.Legend.Font = New Font("Tahoma", 20)
        Chart.Legend.Padding.All = 0
        Chart.Legend.Margins.All = 0
        Chart.Legend.MaxHorizontalPercentage = 100

        ' As in the statistics export, the last three series are styled as the point-marker
        ' series.
        Dim NumberOfSeries As Integer = Chart.Series.Count
        Chart.Series(NumberOfSeries - 3).Label.Font = New Font("Tahoma", 20)
        Chart.Series(NumberOfSeries - 2).Label.Font = New Font("Tahoma", 20)
        Chart.Series(NumberOfSeries - 1).Label.Font = New Font("Tahoma", 20)
        Chart.Legend.MaxHorizontalPercentage = 100
        DirectCast(Chart.Series(NumberOfSeries - 3).View, PointSeriesView).PointMarkerOptions.Size = 15
        DirectCast(Chart.Series(NumberOfSeries - 2).View, PointSeriesView).PointMarkerOptions.Size = 15
        DirectCast(Chart.Series(NumberOfSeries - 1).View, PointSeriesView).PointMarkerOptions.Size = 15
        Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False

        Chart.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Center
        Chart.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True

        ' This stays in effect only for 25 or more files. Up to 24 files it is replaced with
        ' LeftToRight.
        Chart.Legend.Direction = LegendDirection.TopToBottom

        Dim ChartHeight As Integer
        ' A count of 12 or less gives 500/12 pixels per file. For example, 5 files give 208.33,
        ' which the `Integer` assignment rounds to 208.
        If NumberOfFiles <= 12 Then
            Chart.Legend.Direction = LegendDirection.LeftToRight
            ChartHeight = 500 * NumberOfFiles / 12
        ElseIf NumberOfFiles > 12 And NumberOfFiles <= 24 Then
            Chart.Legend.Direction = LegendDirection.LeftToRight
            ' Thirteen to 24 files assume the entries wrap onto two rows per height step, which
            ' halves the height per file.
            ChartHeight = 500 * NumberOfFiles / 2 / 12
        ElseIf NumberOfFiles > 24 Then
            'margin between rows
            ChartHeight = CInt(NumberOfFiles / 500) + 500 * NumberOfFiles / 2 / 12
        End If

        ' Hiding the pane and title leaves only the legend to fill the resized chart.
        DirectCast(Chart.Diagram, XYDiagram).DefaultPane.Visible = False

        DirectCast(Chart.Titles(0), DockableTitle).Visibility = DevExpress.Utils.DefaultBoolean.False

        ' Only the height depends on the file count; the width stays `PngWidth`.
        Chart.Size = New Size(PngWidth, ChartHeight)

    End Sub


    ''' <summary>
    ''' Makes the chart taller by a legend strip below the plot, so the plot itself keeps its
    ''' `PngHeight`. Exceptions are swallowed, so a failure here still lets the caller export.
    ''' </summary>
    Public Sub SetBottomLegend(ByVal NumberOfFiles As Integer)
        Try
            Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
            Chart.Legend.MaxHorizontalPercentage = 100
            Chart.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Center
            Chart.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.BottomOutside
            ' Only the last of the two direction assignments takes effect, so the legend flows
            ' `LeftToRight`.
            Chart.Legend.Direction = LegendDirection.TopToBottom

            Chart.Legend.Direction = LegendDirection.LeftToRight

            Chart.Legend.Padding.All = 0
            Chart.Legend.Margins.All = 0

            Chart.Legend.Margins.Top = 4
            DirectCast(Chart.Titles(0), DockableTitle).Indent = 4
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Dim fontHeigth = 34
            ' Two legend entries per row are assumed. For example, 5 files give Ceiling(2.5) = 3
            ' rows and a strip of 34 * 3 + 40 = 142 pixels; 0 files still leave a 40-pixel strip.
            Dim ColNumber As Integer = Math.Ceiling(NumberOfFiles / 2)
            Dim ChartHeight As Integer = fontHeigth * ColNumber + 40
            ' The strip is added on top of `PngHeight` rather than taken from it.
            Chart.Size = New Size(PngWidth, ChartHeight + PngHeight)
            ' Limits the legend to the strip's share of the total height, so a long legend cannot
            ' squeeze the plot below its original size.
            Chart.Legend.MaxVerticalPercentage = ChartHeight / (ChartHeight + PngHeight) * 100
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the chart from nothing: it adds a series and a title, then addresses them as index 0.
    ''' The chart must therefore start with no series and no titles, or data and title text land on
    ''' the earlier ones.
    ''' </summary>
    Public Function ExportPFDvsElevation(ByVal filepath As String, ByVal resultsObj As ResultsStatisticsCls, ByVal type As String) As Boolean
        Try
            Chart.RefreshDataOnRepaint = True
            Chart.CacheToMemory = True
            Chart.RuntimeHitTesting = False

            'create a series
            Chart.Series.Add(New Series("Series1", ViewType.Point))

            'visualization options
            diagram = Chart.Diagram
            diagram.AxisX.GridLines.Visible = True
            diagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True

            'tooltip options
            Chart.CrosshairOptions.ShowArgumentLabels = False
            Chart.CrosshairOptions.ShowValueLabels = False
            Chart.CrosshairOptions.ShowValueLine = False
            Chart.CrosshairOptions.ShowArgumentLine = False

            'size of chart
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)

            'axes and legend options
            Chart.Padding.All = 0

            diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diagram.AxisX.Title.Alignment = StringAlignment.Center
            DirectCast(diagram.AxisX.Title, Title).Text = "Elevation [deg]"
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)

            diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diagram.AxisY.Title.Alignment = StringAlignment.Center
            DirectCast(diagram.AxisY.Title, Title).Text = "Power Flux Density " & resultsObj.PFDunitmeasure
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)

            Chart.Titles.Add(New ChartTitle())
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)

            Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

            ' Despite its name, `MinPFD` tracks the largest PFD value, starting at -1000 as a
            ' floor. With no points, or all points below -1000, it stays -1000.
            Dim MinPFD As Double = -1000
            Dim seriesPoint As SeriesPoint
            ' Each plot row holds elevation at index 0 and PFD at index 1. Only "VTVR" and "ITVR"
            ' fill the series; any other `type` exports an empty, untitled plot.
            If type = "VTVR" Then
                DirectCast(Chart.Titles(0), Title).Text = resultsObj.SetupName & "   |  PFD vs Elevation  | VICTIM LINK"
                For j = 0 To resultsObj.PFDvsElevationPlotVTVR.Count - 1
                    seriesPoint = New SeriesPoint(resultsObj.PFDvsElevationPlotVTVR(j)(0), New Double() {resultsObj.PFDvsElevationPlotVTVR(j)(1)})
                    Chart.Series(0).Points.Add(seriesPoint)
                    If resultsObj.PFDvsElevationPlotVTVR(j)(1) > MinPFD Then MinPFD = resultsObj.PFDvsElevationPlotVTVR(j)(1)
                Next
                Chart.Series(0).View.Color = Color.DarkGreen
                DirectCast(Chart.Series(0).View, PointSeriesView).PointMarkerOptions.Size = 8
            End If
            ' The interferer variant differs only in title suffix, data source and dark red color.
            If type = "ITVR" Then
                DirectCast(Chart.Titles(0), Title).Text = resultsObj.SetupName & "   |  PFD vs Elevation  |  " & resultsObj.InterfererID
                For j = 0 To resultsObj.PFDvsElevationPlotITVR.Count - 1
                    seriesPoint = New SeriesPoint(resultsObj.PFDvsElevationPlotITVR(j)(0), New Double() {resultsObj.PFDvsElevationPlotITVR(j)(1)})
                    Chart.Series(0).Points.Add(seriesPoint)
                    If resultsObj.PFDvsElevationPlotITVR(j)(1) > MinPFD Then MinPFD = resultsObj.PFDvsElevationPlotITVR(j)(1)
                Next
                Chart.Series(0).View.Color = Color.DarkRed
                DirectCast(Chart.Series(0).View, PointSeriesView).PointMarkerOptions.Size = 8
            End If
            ' Zero side margins let the points reach the axis edges.
            DirectCast(diagram.AxisY.WholeRange, Range).SideMarginsValue = 0
            DirectCast(diagram.AxisX.WholeRange, Range).SideMarginsValue = 0
            DirectCast(diagram.AxisY.WholeRange, Range).Auto = True
            DirectCast(diagram.AxisY.VisualRange, Range).Auto = True
            ' The y-axis top sits about one unit above the largest value. For example, -152.6
            ' rounds to -153, so the top is -152; -152.4 rounds to -152, so the top is -151.
            DirectCast(diagram.AxisY.VisualRange, Range).MaxValue = CInt(MinPFD) + 1
            ' Elevation is always shown from 0 to 90 degrees, whatever range the data covers.
            DirectCast(diagram.AxisX.VisualRange, Range).MaxValue = 90
            DirectCast(diagram.AxisX.VisualRange, Range).MinValue = 0
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' `epfdCDF` row 0 holds EPFD values on the x-axis and row 1 the counts. Each count becomes a
    ''' percentage of `resultsObj.VTVRContact` on a logarithmic y-axis. As in
    ''' `ExportPFDvsElevation`, the chart must start without series or titles.
    ''' </summary>
    Public Function ExportEpfdCDF(ByVal filepath As String, ByVal resultsObj As ResultsStatisticsCls, ByVal epfdCDF(,) As Double) As Boolean
        Dim AxisRange As Double
        Try
            Chart.RefreshDataOnRepaint = True
            Chart.CacheToMemory = True
            Chart.RuntimeHitTesting = False

            'create a series
            Chart.Series.Add(New Series("Series1", ViewType.Line))

            'visualization options
            diagram = Chart.Diagram
            diagram.AxisX.GridLines.Visible = True
            diagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True

            'tooltip options
            Chart.CrosshairOptions.ShowArgumentLabels = False
            Chart.CrosshairOptions.ShowValueLabels = False
            Chart.CrosshairOptions.ShowValueLine = False
            Chart.CrosshairOptions.ShowArgumentLine = False

            'size of chart
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)

            'axes and legend options
            Chart.Padding.All = 0

            diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diagram.AxisX.Title.Alignment = StringAlignment.Center
            DirectCast(diagram.AxisX.Title, Title).Text = "Equivalent Power Flux Density " & resultsObj.epfdUnitMeasure
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)

            diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diagram.AxisY.Title.Alignment = StringAlignment.Center
            DirectCast(diagram.AxisY.Title, Title).Text = "Probability [%]"
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)

            Chart.Titles.Add(New ChartTitle())
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)

            Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            ' The three title rules are applied in order, so a subset that is not aggregated ends
            ' up with the interferer title from the last line.
            If resultsObj.isSubset Then DirectCast(Chart.Titles(0), Title).Text = resultsObj.SetupName & "   |  EPFD  |  " & resultsObj.SubsetID
            If resultsObj.isAggregated = True And resultsObj.isSubset = False Then DirectCast(Chart.Titles(0), Title).Text = resultsObj.SetupName & "   |  EPFD  "
            If resultsObj.isAggregated = False Then DirectCast(Chart.Titles(0), Title).Text = resultsObj.SetupName & "   |  EPFD  |  " & resultsObj.InterfererID

            Dim seriesPoint As SeriesPoint
            ' One point per column of the 2 by N array.
            For j = 0 To epfdCDF.GetUpperBound(1)
                ' For example, a count of 5 with `VTVRContact` 1000 plots 5 / 1000 * 100 = 0.5
                ' percent.
                If epfdCDF(1, j) > 0 Then
                    seriesPoint = New SeriesPoint(epfdCDF(0, j), New Double() {epfdCDF(1, j) / resultsObj.VTVRContact * 100})
                Else
                    ' Zero or negative counts are plotted at 1E-14 instead of 0, because a
                    ' logarithmic axis cannot show zero.
                    seriesPoint = New SeriesPoint(epfdCDF(0, j), New Double() {0.00000000000001})
                End If
                Chart.Series(0).Points.Add(seriesPoint)
            Next
            DirectCast(Chart.Series(0).View, LineSeriesView).LineStyle.Thickness = 4
            ' The grid spacing is chosen from the x-axis visible range as it stands at this point,
            ' before the ranges are switched to automatic further down.
            AxisRange = CDbl(diagram.AxisX.VisualRange.MaxValue) - CDbl(diagram.AxisX.VisualRange.MinValue)
            If AxisRange < 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 1
            If AxisRange < 110 And AxisRange >= 22 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 5
            If AxisRange < 220 And AxisRange >= 110 Then diagram.AxisX.NumericScaleOptions.GridSpacing = 10
            If AxisRange >= 220 Then
                If CInt(AxisRange / 20) * 20 = AxisRange Then diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                If CInt(AxisRange / 25) * 25 = AxisRange Then diagram.AxisX.NumericScaleOptions.GridSpacing = 25
            End If

            ' The log axis bottom follows the resolution of `100 / NumberOfStep`. For example,
            ' 2,000,000 steps give 5E-5, which is below 1E-4, so the bottom is 1E-5; above
            ' 10,000,000 steps it drops to 1E-6.
            Dim GridMinValue As Double = 0.0001
            If 100 / resultsObj.NumberOfStep < 0.0001 Then GridMinValue = 0.00001
            If 100 / resultsObj.NumberOfStep < 0.00001 Then GridMinValue = 0.000001

            Chart.Series(0).View.Color = Color.DarkBlue
            ' Logarithmic scaling is why the 1E-14 placeholder and the positive `GridMinValue` are
            ' needed.
            DirectCast(diagram.AxisY, AxisY2D).Logarithmic = True
            DirectCast(diagram.AxisY.WholeRange, Range).AutoSideMargins = False
            DirectCast(diagram.AxisY.WholeRange, Range).SideMarginsValue = 0
            DirectCast(diagram.AxisY.VisualRange, Range).AutoSideMargins = False
            DirectCast(diagram.AxisY.VisualRange, Range).SideMarginsValue = 0
            ' The y-axis spans `GridMinValue` to 100 percent with no side margins. Points plotted
            ' at 1E-14 therefore fall below the shown range.
            DirectCast(diagram.AxisY.WholeRange, Range).MinValue = GridMinValue
            DirectCast(diagram.AxisY.WholeRange, Range).MaxValue = 100
            DirectCast(diagram.AxisX.WholeRange, Range).AutoSideMargins = True
            DirectCast(diagram.AxisX.VisualRange, Range).AutoSideMargins = True
            DirectCast(diagram.AxisX.WholeRange, Range).Auto = True
            DirectCast(diagram.AxisX.VisualRange, Range).Auto = True
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
End Class
