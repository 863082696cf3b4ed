' Builds and redraws a single-series interference statistics chart on a DevExpress form. InitAll
' stores the simulation object, sets the default modes (absolute interference, CDF, Io, total
' probability) and then calls InitChart. InitChart configures the series, axes and crosshair,
' hides parameter controls the link setup cannot use, embeds the marker form and fills the link
' chooser. It then sets isInitialized and draws for the first time. DrawSeries uses the mode
' strings (ChartType, ParameterToShow, InterferenceType) to pick the view, the formats and the
' visible option groups before refilling the points.
Imports System.Drawing.Printing
Imports DevExpress.XtraCharts
Imports DevExpress.Map.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Export
Imports DevExpress.XtraPrintingLinks

Partial Public Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

#Region "PRIVATE PROPERTIES"
    ''' <summary>
    ''' Declared WithEvents so handlers in the class can attach to the print document's events
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents printDoc As New PrintDocument

#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because the buttons whose tooltips are set below are
    ''' created there.
    ''' </summary>
    Sub New()
        InitializeComponent()

        ImageButton.ToolTip = FormatAndConstantModule.ExportImageTooltip
        PrintButton.ToolTip = FormatAndConstantModule.PrintChartTooltip
        TXTButton.ToolTip = FormatAndConstantModule.ExportTXTTooltip
    End Sub

    ''' <summary>
    ''' The mode strings and buttons are set before InitChart because InitChart ends by calling
    ''' DrawSeries, which branches on them.
    ''' </summary>
    Public Sub InitAll(ByRef SimulationObj_ As SimulationCls)
        SimulationObj = SimulationObj_

        FormatAndConstantModule.SetFormat(ResolutionBox, "#0.00")
        ResolutionBox.Text = "1.00"
        FormatAndConstantModule.SetFormat(ResolutionExport, "#0.00")
        ResolutionExport.Text = "1.00"
        InterferenceType = "Absolute"
        PressedBtn(AbsoluteBtn, True)
        ChartType = "CDF"
        PressedBtn(CDF, True)
        ParameterToShow = "Io"
        PressedBtn(IoBtn, True)
        ProbabilityType = "Total"
        ' Index 1 selects the second entry of the reference-time box as the default.
        BOXReferenceTime.SelectedIndex = 1
        InitChart()
        ChartPNGobj.Visible = False
        ' Runs after InitChart because InitChart calls MarkerFormObj.InitMarker(Chart) first.
        ChartPNGobj.init(MarkerFormObj)

        ' ComputeMarginCDF runs each time the marker form raises MarginEvent; the handler is added
        ' once per InitAll call.
        AddHandler MarkerFormObj.MarginEvent, AddressOf ComputeMarginCDF
    End Sub

#Region "INITIALIZATION"
    ''' <summary>
    ''' Builds the chart and the link list, and sets YcdfMin and ReferenceBW; it must run after
    ''' SimulationObj is assigned.
    ''' </summary>
    Private Sub InitChart()
        IoColorPick.Color = ColorIo
        NoIoColorPick.Color = ColorNoIo
        CIColorPick.Color = ColorCI
        EsNoIoColorPick.Color = ColorEbNoIo
        CaNIColorPick.Color = ColorCaNI

        Chart.RefreshDataOnRepaint = True

        'Pixelated fix:
        Chart.CacheToMemory = True

        ' Turns off runtime hit testing on the chart.
        Chart.RuntimeHitTesting = False

        ' Only one series is created here, and every redraw reuses it, changing its view and
        ' points rather than replacing it.
        SeriesObj = New DevExpress.XtraCharts.Series("Series", DevExpress.XtraCharts.ViewType.Line)
        Chart.Series.AddRange(New DevExpress.XtraCharts.Series() {SeriesObj})
        SeriesObj.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        ' When bound, the argument axis is read from the field named "Y" and the value from the
        ' field named "X".
        SeriesObj.ArgumentDataMember = "Y"
        SeriesObj.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        SeriesObj.ValueDataMembers.AddRange(New String() {"X"})

        diagram = Chart.Diagram

        ' Requires the chart to already hold at least one title from the designer; otherwise
        ' Titles(0) throws.
        Chart.Titles(0).Text = ""

        diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        diagram.AxisX.Title.Alignment = System.Drawing.StringAlignment.Center
        ' A single space keeps the title area visible and blank until UpdateAxisTitle writes the
        ' real text.
        diagram.AxisX.Title.Text = " "
        diagram.AxisX.Title.Font = New Font("Tahoma", 8)

        'Allows user to visualize a range of data in detail.
        'To do this, scroll or use the mouse wheel to browse the data range.
        'The scrollbar updates automatically when the data range is scrolled.
        diagram.EnableAxisXZooming = True
        diagram.EnableAxisXScrolling = True

        diagram.AxisX.GridLines.Visible = True

        diagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True

        diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        diagram.AxisY.Title.Alignment = System.Drawing.StringAlignment.Center
        diagram.AxisY.Title.Text = " "
        diagram.AxisY.Title.Font = New Font("Tahoma", 8)

        'Avoid Labels to be too close to the chart borders
        diagram.AxisX.VisualRange.AutoSideMargins = True
        diagram.AxisY.VisualRange.AutoSideMargins = True

        SeriesObj.ShowInLegend = False

        Chart.CrosshairOptions.ShowArgumentLabels = False
        Chart.CrosshairOptions.ShowValueLabels = False
        Chart.CrosshairOptions.ShowValueLine = True
        Chart.CrosshairOptions.ShowArgumentLine = True
        diagram.AxisX.CrosshairAxisLabelOptions.BackColor = System.Drawing.Color.Orange
        Chart.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.GreenYellow
        Chart.CrosshairOptions.ValueLineColor = System.Drawing.Color.GreenYellow

        LCIIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ' "And" does not short-circuit, so Receiver is read even for one-way links. Two-way
        ' non-IFIC links show No/Io and Ca/(N+I), and also C/I and Es/(No+Io) unless the link is
        ' carrier-only. One-way links hide everything but Io. IFIC links hide C/I, Es/(No+Io) and
        ' Ca/(N+I) but leave No/Io as designed.
        If SimulationObj.SystemObj.VTVRLink.isOneWay = False And SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False Then

            LCINoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            If SimulationObj.SystemObj.VTVRLink.isCarrierOnly = False Then
                LCICI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIColorCI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIColorEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Else
                LCIColorCI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCICI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIColorEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            LCICaNI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        ElseIf SimulationObj.SystemObj.VTVRLink.isOneWay = True Then
            ' In the one-way branch the color pickers are hidden together with their items.
            LCIColorNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCINoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIColorCI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCICI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIColorEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIColorCaNI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCICaNI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        ElseIf SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = True Then
            LCIColorCI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCICI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIColorEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIColorCaNI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCICaNI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        MarkerFormObj.InitMarker(Chart)

        MarkerPanel.Controls.Clear()
        ' A Form must have TopLevel set to False before it can be added to another control's
        ' Controls collection, or WinForms throws.
        MarkerFormObj.TopLevel = False
        MarkerFormObj.Visible = True
        MarkerPanel.Controls.Add(MarkerFormObj)

        FormatAndConstantModule.SetFormat(X1, "#######0.000####")
        FormatAndConstantModule.SetFormat(X2, "#######0.000####")
        FormatAndConstantModule.SetFormat(Y1, "#######0.000####")
        FormatAndConstantModule.SetFormat(Y2, "#######0.000####")

        ' The lowest CDF probability depends on the step count N. If N exceeds 1,000,000, then
        ' 100/N is below 1e-4 and the floor becomes 1e-5. If N exceeds 10,000,000, the second test
        ' lowers it to 1e-6. With N = 2,000,000, 100/N = 5e-5, so the floor is 1e-5. Smaller N
        ' keeps YcdfMin's existing value.
        If 100 / SimulationObj.NumberOfStep < 1 / 10000 Then
            YcdfMin = 1 / 10 ^ 5 'min cdf prob 0.00001
        End If

        If 100 / SimulationObj.NumberOfStep < 1 / 10 ^ 5 Then
            YcdfMin = 1 / 10 ^ 6 'min cdf prob 0.000001
        End If

        ' Both combos are filled the same way, but only the display combo's index sets the
        ' starting ReferenceBW.
        ReferenceBWmodule.InitIoRefBW_combo(DisplayReferenceBW)
        ReferenceBWmodule.InitIoRefBW_combo(ExportRefBW)

        ReferenceBW = ReferenceBWmodule.getIoRefBW_value(DisplayReferenceBW.SelectedIndex)

        'initialize options on ChooseLink Combo
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then
            ' ChooseLink items and ResultsInfoList entries are appended in step, so combo index i
            ' maps to ResultsInfoList(i), which holds {kind, index into that kind's list}.
            ChooseLink.Properties.Items.Add("AGGREGATED")
            ChooseLink.SelectedIndex = 0
            SelectedResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            ResultsInfoList.Add(New String() {"AGGREGATED", "0"})

            'INITIALIZE SINGLE LINKS TO BE DISPLAYED
            'only complete time series without any problem
            For I = 0 To SimulationObj.SimulationResults.SingleLinkStatisticsList.Count - 1
                ' Links whose time series is incomplete are skipped, so combo positions can differ
                ' from link indexes. For example, if only links 0 and 2 are complete, the combo
                ' holds AGGREGATED, link 0, link 2, and the stored indexes are "0", "0", "2".
                If SimulationObj.SimulationResults.SingleLinkStatisticsList.Item(I).isCompleteTS Then
                    ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(I).Transmitter.PlayerID)
                    ResultsInfoList.Add(New String() {"SINGLELINK", CStr(I)})
                End If
            Next

            'Initialize subset to be displayed
            If SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count > 0 Then
                For I = 0 To SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count - 1
                    ChooseLink.Properties.Items.Add("SUBSET " + SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Item(I).SubsetID.ToString)
                    ResultsInfoList.Add(New String() {"SUBSET", CStr(I)})
                Next
            End If
        Else
            ' With one interferer, link 0 is used whether or not its isCompleteTS flag is set.
            ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(0).Transmitter.PlayerID)
            ChooseLink.SelectedIndex = 0
            SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(0)
            ResultsInfoList.Add(New String() {"SINGLELINK", "0"})
        End If

        ' A single entry leaves nothing to choose, so the combo is disabled. With several
        ' interferers this still happens if no link is complete and no subsets exist.
        If ChooseLink.Properties.Items.Count = 1 Then
            ChooseLink.Enabled = False
        End If

        ' Must be set before DrawSeries, which otherwise skips all drawing.
        isInitialized = True

        'Display the chart
        DrawSeries()

        Chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom

        ' Called after DrawSeries has filled the points, then GetValues.
        AdjustChartScaleALL()

        GetValues()

        ' Hidden because the start mode is CDF. DrawSeries reads BOXTimeSeriesKind.SelectedItem in
        ' "Values" mode, so it needs a selection there.
        LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        LabelUnderChart.Text = ""
    End Sub
#End Region

#Region "FUNCTIONS"
    ''' <summary>
    ''' Runs for each point drawn. Points of the series named "Mark 1" to "Mark 3" take their label
    ''' from the matching marker form label, and other series keep the default label.
    ''' </summary>
    Private Sub chartControl1_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles Chart.CustomDrawSeriesPoint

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
    ''' BeginInit and EndInit always bracket the call, but before InitChart sets isInitialized, only
    ''' the layout refit takes effect.
    ''' </summary>
    Public Sub DrawSeries()

        Chart.BeginInit()
        If isInitialized Then
            'COLOR SERIES
            If ParameterToShow = "Io" Then
                SeriesObj.View.Color = IoColorPick.Color
            End If

            If ParameterToShow = "No/Io" Then
                SeriesObj.View.Color = NoIoColorPick.Color
            End If

            If ParameterToShow = "C/I" Then
                SeriesObj.View.Color = CIColorPick.Color
            End If

            If ParameterToShow = "Es/(No+Io)" Then
                SeriesObj.View.Color = EsNoIoColorPick.Color
            End If

            If ParameterToShow = "Ca/(N+I)" Then
                SeriesObj.View.Color = CaNIColorPick.Color
            End If

            'RESOLUTION SETTING
            If ChartType = "Values" Then
                LCGResolution.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            If ChartType <> "Values" Then
                LCGResolution.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If


            'REFERENCE BANDWIDHT SETTING
            If ParameterToShow = "Io" And InterferenceType = "Absolute" Then
                LCGReferenceBW.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Else
                LCGReferenceBW.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If

            'DRAW SERIES
            SeriesObj.Points.BeginUpdate()
            SeriesObj.Points.Clear()

            Select Case ChartType
                Case "Values"
                    ' If the kind is neither "Dot" nor "Line", the current view is kept.
                    If BOXTimeSeriesKind.SelectedItem.ToString = "Dot" Then
                        SeriesObj.ChangeView(DevExpress.XtraCharts.ViewType.Point)
                        CType(SeriesObj.View, PointSeriesView).PointMarkerOptions.Size = 4
                        CType(SeriesObj.View, PointSeriesView).PointMarkerOptions.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid
                    ElseIf BOXTimeSeriesKind.SelectedItem.ToString = "Line" Then
                        SeriesObj.ChangeView(DevExpress.XtraCharts.ViewType.Bar)
                        CType(SeriesObj.View, BarSeriesView).FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid
                        ' The bar width is the simulation step divided by 86400, so a step of 3600
                        ' gives about 0.0417 on the argument axis.
                        CType(SeriesObj.View, BarSeriesView).BarWidth = SimulationObj.SimulationStep / 86400
                    End If

                    FormatAndConstantModule.SetFormat(X1, "####0.0000")
                    FormatAndConstantModule.SetFormat(X2, "####0.0000")
                    FormatAndConstantModule.SetFormat(Y1, "######0.00")
                    FormatAndConstantModule.SetFormat(Y2, "######0.00")


                    diagram.AxisY.Label.TextPattern = "{V:##0.0000}"

                    LCIIoCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                Case "CDF"
                    SeriesObj.ChangeView(DevExpress.XtraCharts.ViewType.Line)

                    ' E1 shows one-decimal scientific notation, which keeps small probabilities
                    ' near YcdfMin, such as 1e-5, readable.
                    diagram.AxisY.Label.TextPattern = "{V:E1}"
                    FormatAndConstantModule.SetFormat(X1, "####0.00")
                    FormatAndConstantModule.SetFormat(X2, "####0.00")
                    FormatAndConstantModule.SetFormat(Y1, "###0.0000###")
                    FormatAndConstantModule.SetFormat(Y2, "###0.0000###")

                    ' The Io criteria item is shown only for a CDF of Io.
                    If ParameterToShow = "Io" Then
                        LCIIoCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    Else
                        LCIIoCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    End If

                Case "Histogram"
                    SeriesObj.ChangeView(DevExpress.XtraCharts.ViewType.Bar)

                    CType(SeriesObj.View, BarSeriesView).FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid

                    FormatAndConstantModule.SetFormat(X1, "####0.00")
                    FormatAndConstantModule.SetFormat(X2, "####0.00")
                    FormatAndConstantModule.SetFormat(Y1, "###0.0000##")
                    FormatAndConstantModule.SetFormat(Y2, "###0.0000##")
                    diagram.AxisY.Label.TextPattern = "{V:##0.0000##}"

                    LCIIoCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            End Select

            ' Points are rebuilt and axis titles are set while updates are suspended; EndUpdate
            ' then redraws once.
            UpdateSeriesValues()
            UpdateAxisTitle()
            SeriesObj.Points.EndUpdate()
        End If

        Chart.EndInit()

        ' Refits the layout after the group and item visibility changes above.
        LayoutControl1.BestFit()
    End Sub
#End Region

End Class
