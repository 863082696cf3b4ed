' Shows how long each interference excess lasted, as one to four bar histograms of burst duration
' against occurrences. InitChart must be called first: it stores the simulation, sets up the
' charts, fills a link selector, picks the results to show, creates the series that suit the
' receiver type and sizes each axis. UpdateSeriesPoints turns each stored burst entry of steps and
' count into a bar and records the longest duration for SetView. After that, changing the selector
' swaps SelectedResults and rebuilds the existing series through UpdateAll, while the buttons
' export a titled PNG copy or open a print preview of one chart.
Imports DevExpress.XtraCharts
Imports System.IO
Imports System.Drawing.Imaging

Public Class ExcessInterferenceDisplay
    ''' <summary>
    ''' Graph objects
    ''' </summary>
    ''' <remarks></remarks>
    Private NoIoSeries As Series
    ''' <summary>
    ''' Like NoIoSeries, each series is created only in InitChart and only for receiver types and
    ''' link flags that use it, so it may stay Nothing.
    ''' </summary>
    Private CISeries As Series
    Private EbNoIoSeries As Series
    Private CaNISeries As Series
    Private SimulationObj As SimulationCls
    ''' <summary>
    ''' Longest burst duration in seconds seen per chart: index 0 No/Io, 1 C/I, 2 Eb/(No+Io), 3
    ''' Ca/(N+I). UpdateSeriesPoints only ever raises these values, and SetView reads them.
    ''' </summary>
    Private MaxLength(3) As Double

    Private WithEvents printDoc1 As New System.Drawing.Printing.PrintDocument
    Private WithEvents printDoc2 As New System.Drawing.Printing.PrintDocument
    Private WithEvents printDoc3 As New System.Drawing.Printing.PrintDocument
    Private WithEvents printDoc4 As New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Vertical range controls, one per chart, bound to their chart in InitChart and given its axis
    ''' maximum and step in SetView.
    ''' </summary>
    Public PlotRangeObj1 As New PlotRangeVertical
    Public PlotRangeObj2 As New PlotRangeVertical
    Public PlotRangeObj3 As New PlotRangeVertical
    Public PlotRangeObj4 As New PlotRangeVertical
    ''' <summary>
    ''' Statistics behind every series: aggregated, one link or one subset. It is changed only by
    ''' InitChart and the selector handler.
    ''' </summary>
    Private SelectedResults As ResultsStatisticsCls
    ''' <summary>
    ''' Runs parallel to the ChooseLink items: entry n describes item n as {kind, list index}, with
    ''' kind AGGREGATED, SINGLELINK or SUBSET.
    ''' </summary>
    Private ResultsInfoList As New List(Of String())
    ''' <summary>
    ''' Reused for every export. Each export replaces its Chart with a fresh clone.
    ''' </summary>
    Private ChartPNGObj As New ChartPNG

    ''' <summary>
    ''' Gives the four export buttons and the four print buttons their shared tooltips after the
    ''' designer has built the controls.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Image1.ToolTip = ExportImageTooltip
        Print1.ToolTip = PrintChartTooltip
        Image2.ToolTip = ExportImageTooltip
        Print2.ToolTip = PrintChartTooltip
        Image3.ToolTip = ExportImageTooltip
        Print3.ToolTip = PrintChartTooltip
        Image4.ToolTip = ExportImageTooltip
        Print4.ToolTip = PrintChartTooltip
    End Sub
    ''' <summary>
    ''' Must run before UpdateAll, the selector handler or the buttons, because they all read
    ''' SimulationObj and SelectedResults. Series are filled before SetView so each axis can size
    ''' itself from MaxLength.
    ''' </summary>
    Public Sub InitChart(ByRef SimulationObj_ As SimulationCls)
        SimulationObj = SimulationObj_

        ' Each chart draws from its memory cache instead of re-reading data on every repaint, and
        ' skips hit testing.
        ExcessChart1.RefreshDataOnRepaint = False
        ExcessChart1.CacheToMemory = True
        ExcessChart1.RuntimeHitTesting = False
        ' The crosshair shows only a horizontal value line with no labels. Bar values come from
        ' each series' own CrosshairLabelPattern.
        ExcessChart1.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        ExcessChart1.CrosshairOptions.ShowArgumentLabels = False
        ExcessChart1.CrosshairOptions.ShowValueLabels = False
        ExcessChart1.CrosshairOptions.ShowValueLine = True
        ExcessChart1.CrosshairOptions.ShowArgumentLine = False
        ExcessChart1.CrosshairOptions.ValueLineColor = Color.GreenYellow


        ExcessChart2.RefreshDataOnRepaint = False
        ExcessChart2.CacheToMemory = True
        ExcessChart2.RuntimeHitTesting = False
        ExcessChart2.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        ExcessChart2.CrosshairOptions.ShowArgumentLabels = False
        ExcessChart2.CrosshairOptions.ShowValueLabels = False
        ExcessChart2.CrosshairOptions.ShowValueLine = True
        ExcessChart2.CrosshairOptions.ShowArgumentLine = False
        ExcessChart2.CrosshairOptions.ValueLineColor = Color.GreenYellow

        ExcessChart3.RefreshDataOnRepaint = False
        ExcessChart3.CacheToMemory = True
        ExcessChart3.RuntimeHitTesting = False
        ExcessChart3.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        ExcessChart3.CrosshairOptions.ShowArgumentLabels = False
        ExcessChart3.CrosshairOptions.ShowValueLabels = False
        ExcessChart3.CrosshairOptions.ShowValueLine = True
        ExcessChart3.CrosshairOptions.ShowArgumentLine = False
        ExcessChart3.CrosshairOptions.ValueLineColor = Color.GreenYellow


        ExcessChart4.RefreshDataOnRepaint = False
        ExcessChart4.CacheToMemory = True
        ExcessChart4.RuntimeHitTesting = False

        ExcessChart4.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        ExcessChart4.CrosshairOptions.ShowArgumentLabels = False
        ExcessChart4.CrosshairOptions.ShowValueLabels = False
        ExcessChart4.CrosshairOptions.ShowValueLine = True
        ExcessChart4.CrosshairOptions.ShowArgumentLine = False
        ExcessChart4.CrosshairOptions.ValueLineColor = Color.GreenYellow
        ' Each range control is bound to its chart and then hosted inside its panel. Clearing the
        ' panel first keeps a second call from stacking two controls.
        PlotRangeObj1.InitPlotRange(ExcessChart1)
        PanelPlotRange1.Controls.Clear()
        ' A form can only be added to another control's Controls collection once TopLevel is
        ' False.
        PlotRangeObj1.TopLevel = False
        PlotRangeObj1.Visible = True
        PanelPlotRange1.Controls.Add(PlotRangeObj1)

        PlotRangeObj2.InitPlotRange(ExcessChart2)
        PanelPlotRange2.Controls.Clear()
        PlotRangeObj2.TopLevel = False
        PlotRangeObj2.Visible = True
        PanelPlotRange2.Controls.Add(PlotRangeObj2)

        PlotRangeObj3.InitPlotRange(ExcessChart3)
        PanelPlotRange3.Controls.Clear()
        PlotRangeObj3.TopLevel = False
        PlotRangeObj3.Visible = True
        PanelPlotRange3.Controls.Add(PlotRangeObj3)

        PlotRangeObj4.InitPlotRange(ExcessChart4)
        PanelPlotRange4.Controls.Clear()
        PlotRangeObj4.TopLevel = False
        PlotRangeObj4.Visible = True
        PanelPlotRange4.Controls.Add(PlotRangeObj4)

        ' With several interferers, the aggregated results come first at item 0 and are shown at
        ' start. The complete single links and the subsets follow.
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then
            ChooseLink.Properties.Items.Add("AGGREGATED")
            ChooseLink.SelectedIndex = 0
            SelectedResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            ResultsInfoList.Add({"AGGREGATED", "0"})

            For I As Integer = 0 To SimulationObj.SimulationResults.SingleLinkStatisticsList.Count - 1
                If SimulationObj.SimulationResults.SingleLinkStatisticsList(I).isCompleteTS Then
                    ' The label comes from ITVRLink(I), so this code expects ITVRLink and
                    ' SingleLinkStatisticsList to share the same indexing.
                    ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(I).Transmitter.PlayerID)
                    ResultsInfoList.Add({"SINGLELINK", I.ToString})
                End If
            Next

            ' Each subset gets an item labelled "SUBSET" plus its SubsetID, and its own position
            ' in the subset list is stored.
            If SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count > 0 Then
                For I As Integer = 0 To SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count - 1
                    ChooseLink.Properties.Items.Add("SUBSET " & SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(I).SubsetID.ToString)
                    ResultsInfoList.Add({"SUBSET", I.ToString})
                Next
            End If
        Else
            ' With a single interferer, only link 0 is offered, and its statistics are selected
            ' directly.
            ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(0).Transmitter.PlayerID)
            ChooseLink.SelectedIndex = 0
            SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(0)
            ResultsInfoList.Add({"SINGLELINK", "0"})
        End If

        ' A lone item leaves nothing to choose, so the selector is disabled.
        If ChooseLink.Properties.Items.Count = 1 Then
            ChooseLink.Enabled = False
        End If

        ' Which charts exist depends on the victim receiver type. A type not listed here gets no
        ' series at all, so UpdateAll then does nothing for it.
        Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType
            Case "SAT", "ES", "EXT"

                ' Every branch builds the No/Io series, and its points are filled before it is
                ' added to chart 1.
                NoIoSeries = New Series("No/Io", ViewType.Bar)
                UpdateSeriesPoints("NoIo")
                ExcessChart1.Series.AddRange(New Series() {NoIoSeries})
                CType(ExcessChart1.Titles.Item(0), Title).Text = "No/Io Excess Histogram"
                SetView(1)
                ExcessChart1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
                ' When the receiver's IFICflag is set, only chart 1 is built. When the link is
                ' carrier-only, C/I and Eb/(No+Io) are left out, but Ca/(N+I) is still built.
                If Not SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag Then
                    If Not SimulationObj.SystemObj.VTVRLink.isCarrierOnly Then
                        ' The Eb/(No+Io) series is filled from the BurstEsNoIo data under the
                        ' parameter name "EsNoIo".
                        CISeries = New Series("C/I", ViewType.Bar)
                        EbNoIoSeries = New Series("Eb/(No+Io)", ViewType.Bar)

                        UpdateSeriesPoints("CI")
                        UpdateSeriesPoints("EsNoIo")
                        ExcessChart2.Series.AddRange(New Series() {CISeries})
                        ExcessChart3.Series.AddRange(New Series() {EbNoIoSeries})
                        CType(ExcessChart2.Titles.Item(0), Title).Text = "C/I Excess Histogram"
                        CType(ExcessChart3.Titles.Item(0), Title).Text = "Eb/(No+Io) Excess Histogram"
                        SetView(2)
                        SetView(3)
                        ExcessChart2.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
                        ExcessChart3.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
                    End If
                    ' Chart 4 for Ca/(N+I) is built whenever IFICflag is clear, even on a
                    ' carrier-only link.
                    CaNISeries = New Series("Ca/(N+I)", ViewType.Bar)
                    UpdateSeriesPoints("CaNI")
                    ExcessChart4.Series.AddRange(New Series() {CaNISeries})
                    CType(ExcessChart4.Titles.Item(0), Title).Text = "Ca/(N+I) Excess Histogram"
                    SetView(4)
                    ExcessChart4.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
                End If

            Case "PS"
                ' For PS receivers, the same No/Io data and MaxLength slot are used, but the
                ' series and title read "Io".
                NoIoSeries = New Series("Io", ViewType.Bar)
                UpdateSeriesPoints("NoIo")
                CType(ExcessChart1.Titles.Item(0), Title).Text = "Io Excess Histogram"
                ExcessChart1.Series.AddRange(New Series() {NoIoSeries})

                ' PS receivers show only chart 1, so the layout items and option groups of charts
                ' 2 to 4 are hidden. Their plot range panels are left alone here.
                LCIChart2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIChart3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIChart4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCGOptions2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCGOptions3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCGOptions4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                SetView(1)
                ExcessChart1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

            Case "FSS", "RADAR"
                NoIoSeries = New Series("No/Io", ViewType.Bar)
                UpdateSeriesPoints("NoIo")
                CType(ExcessChart1.Titles.Item(0), Title).Text = "No/Io Excess Histogram"
                ExcessChart1.Series.AddRange(New Series() {NoIoSeries})

                LCIChart2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIChart3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIChart4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCGOptions2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCGOptions3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCGOptions4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                SetView(1)
                ExcessChart1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
        End Select


        ' A one-way link or a set IFICflag hides charts 2 to 4 together with their option groups
        ' and plot range panels, whatever the receiver type.
        If SimulationObj.SystemObj.VTVRLink.isOneWay Or SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag Then
            LCIChart2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIChart3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIChart4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            LCGOptions2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCGOptions3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCGOptions4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            LCIPanelPlotRange2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIPanelPlotRange3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIPanelPlotRange4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Sizes and styles the X and Y axes of the chart numbered 1 to 4. It reads MaxLength, so it
    ''' must run after UpdateSeriesPoints has filled that chart's series. It is called only from
    ''' InitChart.
    ''' </summary>
    Private Sub SetView(ByVal index As Integer)
        Dim diag As XYDiagram
        ' Chart 1 is taken as the default diagram before the index is matched.
        diag = DirectCast(ExcessChart1.Diagram, XYDiagram)
        Select Case index
            Case 1
                diag = DirectCast(ExcessChart1.Diagram, XYDiagram)
            Case 2
                diag = DirectCast(ExcessChart2.Diagram, XYDiagram)
            Case 3
                diag = DirectCast(ExcessChart3.Diagram, XYDiagram)
            Case 4
                diag = DirectCast(ExcessChart4.Diagram, XYDiagram)
        End Select
        If diag IsNot Nothing Then
            ' The axis reaches one step past the longest burst, but never less than eight steps.
            ' For example, with step 0.5 and a longest burst of 10 s, the maximum is Max(10.5, 4)
            ' = 10.5. With step 2 and a longest burst of 6 s, it is Max(8, 16) = 16.
            Dim maxAxisX As Double = Math.Max(MaxLength(index - 1) + SimulationObj.SimulationStep, 8 * SimulationObj.SimulationStep)
            ' With no bursts recorded, the longest duration stays 0, and the axis spans just one
            ' step.
            If MaxLength(index - 1) = 0 Then
                maxAxisX = SimulationObj.SimulationStep
            End If
            ' Custom grid alignment leaves the X grid spacing to the range control's setGrid call
            ' below.
            diag.AxisX.NumericScaleOptions.GridAlignment = NumericGridAlignment.Custom
            ' The matching range control receives the axis maximum and step first, then runs its
            ' range, value and grid routines in this order.
            If index = 1 Then
                PlotRangeObj1.Max = maxAxisX
                PlotRangeObj1.SimStep = SimulationObj.SimulationStep
                PlotRangeObj1.AutoRange()
                PlotRangeObj1.GetValues()
                PlotRangeObj1.setGrid()
            End If
            If index = 2 Then
                PlotRangeObj2.Max = maxAxisX
                PlotRangeObj2.SimStep = SimulationObj.SimulationStep
                PlotRangeObj2.AutoRange()
                PlotRangeObj2.GetValues()
                PlotRangeObj2.setGrid()
            End If
            If index = 3 Then
                PlotRangeObj3.Max = maxAxisX
                PlotRangeObj3.SimStep = SimulationObj.SimulationStep
                PlotRangeObj3.AutoRange()
                PlotRangeObj3.GetValues()
                PlotRangeObj3.setGrid()
            End If
            If index = 4 Then
                PlotRangeObj4.Max = maxAxisX
                PlotRangeObj4.SimStep = SimulationObj.SimulationStep
                PlotRangeObj4.AutoRange()
                PlotRangeObj4.GetValues()
                PlotRangeObj4.setGrid()
            End If
            ' X labels show whole seconds with an "s" suffix, so fractional durations are shown
            ' rounded.
            diag.AxisX.Label.TextPattern = "{V:########0 s}"
            diag.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diag.AxisX.Title.Alignment = StringAlignment.Center
            diag.AxisX.Title.Text = "Duration of Burst"
            diag.AxisX.Title.Font = New Font("Tahoma", 8)
            ' Steps longer than one second get a whole-unit scale, matching the durations that
            ' UpdateSeriesPoints has already rounded.
            If SimulationObj.SimulationStep > 1 Then
                diag.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones
            End If
            diag.AxisX.GridLines.Visible = True
            diag.AxisX.GridLines.MinorVisible = False
            diag.AxisX.Tickmarks.MinorVisible = False
            diag.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True
            ' Vertical labels keep many closely spaced durations readable. Zooming and scrolling
            ' along X let the user inspect long tails.
            diag.AxisX.Label.Angle = 270
            diag.EnableAxisXZooming = True
            diag.EnableAxisXScrolling = True


            diag.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diag.AxisY.Title.Alignment = StringAlignment.Center
            ' Occurrence counts are whole numbers, so the Y axis uses unit spacing and integer
            ' labels.
            diag.AxisY.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones
            diag.AxisY.NumericScaleOptions.GridAlignment = NumericGridAlignment.Ones
            diag.AxisY.GridLines.MinorVisible = False
            diag.AxisY.Tickmarks.MinorVisible = False
            diag.AxisY.Title.Text = "Occurrances"
            diag.AxisY.Title.Font = New Font("Tahoma", 8)
            diag.AxisY.Label.TextPattern = "{V:#######0}"

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds one series from SelectedResults. Parameter is "NoIo", "CI", "EsNoIo" or "CaNI", and
    ''' any other value does nothing. The named series must already exist.
    ''' </summary>
    Public Sub UpdateSeriesPoints(ByVal Parameter As String)
        Dim ValueofCurrent As Double = 0.0

        Dim Occurrances As Integer = 0

        Select Case Parameter
            Case "NoIo"
                ' Old points are cleared on every call, so switching the selected results replaces
                ' the bars instead of adding to them.
                NoIoSeries.Points.Clear()

                ' BeginUpdate and EndUpdate group the point additions into one chart refresh.
                NoIoSeries.Points.BeginUpdate()

                ' With no bursts, the series ends empty and its view styling is left untouched.
                If SelectedResults.BurstNoIo.Count > 0 Then

                    For i As Integer = 0 To SelectedResults.BurstNoIo.Count - 1
                        ' Each burst entry holds a duration in simulation steps at (0) and a count
                        ' at (1). Multiplying by SimulationStep gives seconds: with step 0.1, the
                        ' entry {3, 7} becomes a bar at 0.3 s with a height of 7.
                        ValueofCurrent = SelectedResults.BurstNoIo(i)(0) * SimulationObj.SimulationStep
                        ' For steps above one second, the duration is rounded to a whole number
                        ' with CInt, which rounds halves to even. With step 2.5 and 3 steps, 7.5
                        ' becomes 8.
                        If SimulationObj.SimulationStep > 1 Then
                            ValueofCurrent = CInt(ValueofCurrent)
                        End If
                        Occurrances = SelectedResults.BurstNoIo(i)(1)
                        NoIoSeries.Points.Add(New SeriesPoint(ValueofCurrent, New Double() {Occurrances}))
                        ' The running maximum feeds SetView's axis length. It is never lowered, so
                        ' after a selection change it keeps the largest value seen so far.
                        If ValueofCurrent > MaxLength(0) Then
                            MaxLength(0) = ValueofCurrent
                        End If
                    Next
                    ' Bars are a third of one step wide, which leaves gaps between neighbouring
                    ' durations that lie one step apart.
                    CType(NoIoSeries.View, BarSeriesView).BarWidth = SimulationObj.SimulationStep / 3
                    CType(CType(NoIoSeries.View, BarSeriesView).FillStyle, DevExpress.XtraCharts.FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
                    NoIoSeries.View.Color = ColorNoIo
                    NoIoSeries.CrosshairLabelPattern = "Occurrances: {V}"
                End If
                NoIoSeries.Points.EndUpdate()

            ' Same as the No/Io case, using BurstCI and MaxLength(1).
            Case "CI"
                CISeries.Points.Clear()

                CISeries.Points.BeginUpdate()

                If SelectedResults.BurstCI.Count > 0 Then

                    For i As Integer = 0 To SelectedResults.BurstCI.Count - 1
                        ValueofCurrent = SelectedResults.BurstCI(i)(0) * SimulationObj.SimulationStep
                        If SimulationObj.SimulationStep > 1 Then
                            ValueofCurrent = CInt(ValueofCurrent)
                        End If
                        Occurrances = SelectedResults.BurstCI(i)(1)
                        CISeries.Points.Add(New SeriesPoint(ValueofCurrent, New Double() {Occurrances}))
                        If ValueofCurrent > MaxLength(1) Then
                            MaxLength(1) = ValueofCurrent
                        End If
                    Next
                    CType(CISeries.View, BarSeriesView).BarWidth = SimulationObj.SimulationStep / 3
                    CType(CType(CISeries.View, BarSeriesView).FillStyle, DevExpress.XtraCharts.FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
                    CISeries.View.Color = ColorCI
                    CISeries.CrosshairLabelPattern = "Occurrances: {V}"
                End If
                CISeries.Points.EndUpdate()

            ' Same as the No/Io case, using BurstEsNoIo and MaxLength(2), drawn into the
            ' Eb/(No+Io) series.
            Case "EsNoIo"
                EbNoIoSeries.Points.Clear()

                EbNoIoSeries.Points.BeginUpdate()

                If SelectedResults.BurstEsNoIo.Count > 0 Then

                    For i As Integer = 0 To SelectedResults.BurstEsNoIo.Count - 1
                        ValueofCurrent = SelectedResults.BurstEsNoIo(i)(0) * SimulationObj.SimulationStep
                        If SimulationObj.SimulationStep > 1 Then
                            ValueofCurrent = CInt(ValueofCurrent)
                        End If
                        Occurrances = SelectedResults.BurstEsNoIo(i)(1)
                        EbNoIoSeries.Points.Add(New SeriesPoint(ValueofCurrent, New Double() {Occurrances}))
                        If ValueofCurrent > MaxLength(2) Then
                            MaxLength(2) = ValueofCurrent
                        End If
                    Next
                    CType(EbNoIoSeries.View, BarSeriesView).BarWidth = SimulationObj.SimulationStep / 3
                    CType(CType(EbNoIoSeries.View, BarSeriesView).FillStyle, DevExpress.XtraCharts.FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
                    EbNoIoSeries.View.Color = ColorEbNoIo
                    EbNoIoSeries.CrosshairLabelPattern = "Occurrances: {V}"
                End If
                EbNoIoSeries.Points.EndUpdate()

            ' Same as the No/Io case, using BurstCaNI and MaxLength(3).
            Case "CaNI"
                CaNISeries.Points.Clear()

                CaNISeries.Points.BeginUpdate()

                If SelectedResults.BurstCaNI.Count > 0 Then

                    For i As Integer = 0 To SelectedResults.BurstCaNI.Count - 1
                        ValueofCurrent = SelectedResults.BurstCaNI(i)(0) * SimulationObj.SimulationStep
                        If SimulationObj.SimulationStep > 1 Then
                            ValueofCurrent = CInt(ValueofCurrent)
                        End If
                        Occurrances = SelectedResults.BurstCaNI(i)(1)
                        CaNISeries.Points.Add(New SeriesPoint(ValueofCurrent, New Double() {Occurrances}))
                        If ValueofCurrent > MaxLength(3) Then
                            MaxLength(3) = ValueofCurrent
                        End If
                    Next
                    CType(CaNISeries.View, BarSeriesView).BarWidth = SimulationObj.SimulationStep / 3
                    CType(CType(CaNISeries.View, BarSeriesView).FillStyle, DevExpress.XtraCharts.FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
                    CaNISeries.View.Color = ColorCaNI
                    CaNISeries.CrosshairLabelPattern = "Occurrances: {V}"
                End If
                CaNISeries.Points.EndUpdate()
        End Select
    End Sub

    ''' <summary>
    ''' Refreshes the series for the current SelectedResults. The conditions match the
    ''' series-creation branches in InitChart, so only series that InitChart built are touched. Axes
    ''' are not resized here.
    ''' </summary>
    Public Sub UpdateAll()
        Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType
            Case "SAT", "ES", "EXT"
                UpdateSeriesPoints("NoIo")
                If Not SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag Then
                    If Not SimulationObj.SystemObj.VTVRLink.isCarrierOnly Then
                        UpdateSeriesPoints("CI")
                        UpdateSeriesPoints("EsNoIo")
                    End If
                    UpdateSeriesPoints("CaNI")

                End If
            Case "PS"
                UpdateSeriesPoints("NoIo")
            Case "FSS", "RADAR"
                UpdateSeriesPoints("NoIo")
        End Select

    End Sub

    ''' <summary>
    ''' One handler serves all four export buttons and chooses the chart by the button's Name. It
    ''' needs InitChart to have run, because the path uses SimulationObj and SelectedResults.
    ''' </summary>
    Private Sub IMG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Image1.Click, Image3.Click, Image2.Click, Image4.Click
        Dim fileName As String = ""
        Select Case DirectCast(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "Image1"
                ' The path is the output folder, then the setup name plus the selected results'
                ' file suffix, then a per-chart tag. The suffix keeps exports of different
                ' selections apart.
                fileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & SelectedResults.OutputFileSuffix & "_ExcessHistogram_NoIo.png"
                ExportImage(fileName, ExcessChart1)

            Case "Image2"
                fileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & SelectedResults.OutputFileSuffix & "_ExcessHistogram_CI.png"
                ExportImage(fileName, ExcessChart2)

            Case "Image3"
                ' Chart 3 shows Eb/(No+Io), but its file tag is EsNoIo, matching the data it is
                ' built from.
                fileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & SelectedResults.OutputFileSuffix & "_ExcessHistogram_EsNoIo.png"
                ExportImage(fileName, ExcessChart3)
            Case "Image4"
                fileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & SelectedResults.OutputFileSuffix & "_ExcessHistogram_CaNI.png"
                ExportImage(fileName, ExcessChart4)
        End Select


    End Sub

    ''' <summary>
    ''' Exports a copy of the given chart to filepath through ChartPNGObj. Afterwards it shows
    ''' either the exported file or a failure message.
    ''' </summary>
    Private Sub ExportImage(filepath As String, ExcessChart As DevExpress.XtraCharts.ChartControl)

        Try

            ' The title prefix is applied to a clone, so the chart on screen keeps its original
            ' title.
            ChartPNGObj.Chart = CType(ExcessChart.Clone(), DevExpress.XtraCharts.ChartControl)
            DirectCast(ChartPNGObj.Chart.Titles(0), Title).Text = SimulationObj.SetupName & "   |   " & DirectCast(ChartPNGObj.Chart.Titles(0), Title).Text
            ' A False result and any exception thrown during cloning or export both end in the
            ' same "EXPORT FAILED!" dialog.
            Dim isSuccesful As Boolean = ChartPNGObj.ExportExcessChart(filepath)

            If isSuccesful Then

                ' Each dialog is disposed after ShowDialog returns, because closing a modal form
                ' does not dispose it.
                Dim MsgObject As MsgPopUp_ExportFile = New MsgPopUp_ExportFile()
                MsgObject.addFile(filepath)
                MsgObject.ShowDialog()
                MsgObject.Dispose()
            Else

                Dim MsgObject As MsgPopUp = New MsgPopUp("EXPORT FAILED!")
                MsgObject.ShowDialog()
                MsgObject.Dispose()

            End If

        Catch ex As Exception
            Dim FailObject As MsgPopUp = New MsgPopUp("EXPORT FAILED!")
            FailObject.ShowDialog()
            FailObject.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves all four print buttons and chooses the chart by the button's Name. A
    ''' preview opens only when the chart reports that printing is available.
    ''' </summary>
    Private Sub Print1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print1.Click, Print2.Click, Print3.Click, Print4.Click

        Select Case DirectCast(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "Print1"
                If ExcessChart1.IsPrintingAvailable Then
                    ExcessChart1.ShowRibbonPrintPreview()

                End If
            Case "Print2"
                If ExcessChart2.IsPrintingAvailable Then
                    ExcessChart2.ShowRibbonPrintPreview()

                End If
            Case "Print3"
                If ExcessChart3.IsPrintingAvailable Then
                    ExcessChart3.ShowRibbonPrintPreview()

                End If
            Case "Print4"
                If ExcessChart4.IsPrintingAvailable Then
                    ExcessChart4.ShowRibbonPrintPreview()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Renders the chart as PNG into a memory stream and builds an Image from that stream, which is
    ''' disposed in Finally. Any exception from the export reaches the caller.
    ''' </summary>
    Private Function getImageFromChart(ByVal chartObj As DevExpress.XtraCharts.ChartControl) As System.Drawing.Image
        Dim chartImage As System.Drawing.Image = Nothing
        Dim chartImageData As New System.IO.MemoryStream
        Try
            chartObj.ExportToImage(chartImageData, System.Drawing.Imaging.ImageFormat.Png)
            chartImage = System.Drawing.Image.FromStream(chartImageData)
        Finally
            chartImageData.Dispose()
        End Try
        Return chartImage
    End Function

    ''' <summary>
    ''' Maps the new combo index through ResultsInfoList to its results and redraws. The stored list
    ''' index is used for single links and subsets, not the combo position. Any exception is
    ''' swallowed, leaving the charts as they were.
    ''' </summary>
    Private Sub ChooseLink_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChooseLink.SelectedIndexChanged
        Try
            Dim ResultInfo As String() = ResultsInfoList(ChooseLink.SelectedIndex)
            If ResultInfo(0) = "AGGREGATED" Then
                SelectedResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            End If
            If ResultInfo(0) = "SINGLELINK" Then
                SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(CInt(ResultInfo(1)))
            End If
            If ResultInfo(0) = "SUBSET" Then
                SelectedResults = SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(CInt(ResultInfo(1)))
            End If

            ' Only the series points are rebuilt here. The axis ranges set in InitChart are not
            ' recomputed.
            UpdateAll()

        Catch ex As Exception

        End Try

    End Sub

End Class
