' Builds and redraws a six-series DevExpress chart for the link statistics popup. InitAll must be
' called with the simulation object before anything else, because InitChart reads its step count
' to set the lower bound for CDF values. DrawSeries redraws only once a chart type and a parameter
' have both been chosen. Each redraw clears every series, then calls the type, visibility, value
' and axis-title helpers in that order inside one batched chart update. SetDotStyle and
' SetLineStyle switch a single series between point markers and solid bars.
Imports DevExpress.XtraCharts
Imports ALRILIX_RFIATnet.FormatAndConstantModule
Imports ALRILIX_RFIATnet.ScenarioModule
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraScheduler
Imports DevExpress.RichEdit.Export.Rtf
Imports DevExpress.XtraExport.Xls

Partial Public Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm
    ' Purpose: to manage the Link Statistic Display PopUp Form

    Private WithEvents printDoc As New System.Drawing.Printing.PrintDocument()

    Private ElevationFlag As Boolean = False
    Private AngleAndGainFlag As Boolean = False
    Private RangeDopplerFlag As Boolean = False
    Private LinkBudgetFlag As Boolean = False
    Private PositionTXFlag As Boolean = False
    Private PositionRXFlag As Boolean = False

    ' If the Series The Series must be displayed
    Private Series1Active As Boolean = True
    Private Series2Active As Boolean = True
    Private Series3Active As Boolean = True
    Private Series4Active As Boolean = True
    Private Series5Active As Boolean = True
    Private Series6Active As Boolean = True

    ''' <summary>
    ''' A single space means "nothing chosen yet"; DrawSeries compares against exactly this value,
    ''' so an empty string would count as a real choice.
    ''' </summary>
    Private ParameterToShow As String = " "
    Private ChartType As String = " "
    Private ProbabilityType As String = "Total"
    Private SelectedIndex As Integer = 0
    ''' <summary>
    ''' DrawSeries clears this after its first full draw, so the automatic rescale runs once and
    ''' later redraws keep the user's zoom.
    ''' </summary>
    Private FirstRendering As Boolean = True
    Private PreviousProbabilityType As String = " "
    Private isInitialized As Boolean = False

    Private isAggregated As Boolean = False
    Private isSubset As Boolean = False

    Private StartDay As Integer = 0
    Private EndDay As Integer = 0
    Private LinkIndex As Integer = 0

    ''' <summary>
    ''' Lower bound for CDF values, reduced in InitChart when the simulation has many steps.
    ''' </summary>
    Private YcdfMin As Double = 0.0001

    Private ChartPNGobj As New ChartPNG
    Private ManualScaleFlag As Boolean = False

    Public Sub New()


        InitializeComponent()

        ' Do not remove: to put the export image in the tooltip form of the button
        Me.ImageButton.ToolTip = ExportImageTooltip
        Me.PrintButton.ToolTip = PrintChartTooltip
        Me.TXTButton.ToolTip = ExportTXTTooltip
    End Sub

    ''' <summary>
    ''' SimulationObj has to be assigned first, because InitChart divides by its NumberOfStep.
    ''' </summary>
    Public Sub InitAll(ByRef SimulationObj_ As SimulationCls)

        ' 1) Initializes all chart properties and add the series
        ' 2) Initializes the ComboBoxes
        ' 3) Initializes the ResolutionBox
        ' 4) Sets the style "value" version
        SimulationObj = SimulationObj_

        InitChart()
        InitComboBox()

        SetFormat(ResolutionBox, "###0.00")
        ResolutionBox.Text = CStr(1)

        ' Called after InitChart, because Diagram is only assigned inside it.
        Diagram.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones

        ' Button pressed "Values"
        ChartType = "Values"
        PressedBtn(Values, True)
        ' InitChart hides both layout items, so "Values" mode shows the time-series kind box again
        ' and keeps the reference-time box hidden.
        LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ChartPNGobj.Visible = False
    End Sub

    Private Sub InitChart()
        'Initializes all chart properties and add the series

        Chart.RefreshDataOnRepaint = True
        Chart.CacheToMemory = True
        Chart.RuntimeHitTesting = False

        Series1 = New Series("Series1", ViewType.Line)
        Series2 = New Series("Series2", ViewType.Line)
        Series3 = New Series("Series3", ViewType.Line)
        Series4 = New Series("Series4", ViewType.Line)
        Series5 = New Series("Series5", ViewType.Line)
        Series6 = New Series("Series6", ViewType.Line)

        ' The series are added in this order, so DrawSeries can hide Series1 to Series6 by index 0
        ' to 5.
        Chart.Series.AddRange(New Series() {Series1, Series2, Series3, Series4, Series5, Series6})


        SetScaleNumeric(Series1)
        SetScaleNumeric(Series2)
        SetScaleNumeric(Series3)
        SetScaleNumeric(Series4)
        SetScaleNumeric(Series5)
        SetScaleNumeric(Series6)

        ' Lets the user switch each series on or off from the legend.
        Series1.CheckableInLegend = True
        Series2.CheckableInLegend = True
        Series3.CheckableInLegend = True
        Series4.CheckableInLegend = True
        Series5.CheckableInLegend = True
        Series6.CheckableInLegend = True

        'Chart Title initialization
        Diagram = Chart.Diagram
        Chart.Titles(0).Text = ""

        'Axis X Title initialization
        Diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram.AxisX.Title.Alignment = StringAlignment.Center
        Diagram.AxisX.Title.Text = ""
        Diagram.AxisX.Title.Font = New Font("Tahoma", 8)
        Diagram.EnableAxisXZooming = True
        Diagram.EnableAxisXScrolling = True
        Diagram.AxisX.GridLines.Visible = True
        Diagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True
        'Axis Y Title initialization
        Diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram.AxisY.Title.Alignment = StringAlignment.Center
        Diagram.AxisY.Title.Text = " "
        Diagram.AxisY.Title.Font = New Font("Tahoma", 8)

        Chart.CrosshairOptions.ShowArgumentLabels = False
        Chart.CrosshairOptions.ShowValueLabels = False
        Chart.CrosshairOptions.ShowValueLine = True
        Chart.CrosshairOptions.ShowArgumentLine = True

        Diagram.AxisX.CrosshairAxisLabelOptions.BackColor = Color.Orange
        Chart.CrosshairOptions.ArgumentLineColor = Color.GreenYellow
        Chart.CrosshairOptions.ValueLineColor = Color.GreenYellow

        ' Runs before isInitialized becomes True, so the series start in a known visibility state.
        UpdateSeriesVisibility()

        SetFormat(X1, "#######0.000####")
        SetFormat(X2, "#######0.000####")
        SetFormat(Y1, "#######0.000####")
        SetFormat(Y2, "#######0.000####")
        isInitialized = True

        LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        Chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom

        LabelUnderChart.Text = ""

        ' Both checks run in order, so the second one can lower the bound again: 2,000,000 steps
        ' gives 0.00005 and a bound of 0.00001, while 20,000,000 steps gives 0.000005 and a bound
        ' of 0.000001.
        If (100 / SimulationObj.NumberOfStep) < 0.0001 Then
            YcdfMin = 0.00001
        End If

        If (100 / SimulationObj.NumberOfStep) < 0.00001 Then
            YcdfMin = 0.000001
        End If


    End Sub

    Public Sub DrawSeries()

        ' Nothing is plotted until both the chart type and the parameter are set.
        If ChartType <> " " And ParameterToShow <> " " Then

            Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.None
            Diagram.AxisX.NumericScaleOptions.ScaleMode = ScaleMode.Continuous

            ' Position data supports only the time-series view, so CDF and Histogram are disabled
            ' and "Values" is forced as the pressed button.
            If ParameterToShow = "Position" Then
                CDF.Enabled = False
                Histogram.Enabled = False
                BOXReferenceTime.Enabled = False
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ChartType = "Values"
                PressedBtn(Values, True)
                PressedBtn(CDF, False)
                PressedBtn(Histogram, False)
            Else
                CDF.Enabled = True
                Histogram.Enabled = True
                BOXReferenceTime.Enabled = True
            End If

            ' Batching the changes stops the chart from repainting after each point or view change
            ' made by the helpers.
            Chart.BeginInit()
            Chart.Series.BeginUpdate()

            ' The helpers below fill the series again from scratch, so old points from the
            ' previous parameter or chart type would otherwise remain.
            Series1.Points.Clear()
            Series2.Points.Clear()
            Series3.Points.Clear()
            Series4.Points.Clear()
            Series5.Points.Clear()
            Series6.Points.Clear()

            ' The view type is set before the values are added, so each series already has its
            ' final style when it gets its points.
            UpdateSeriesType()
            UpdateSeriesVisibility()
            UpdateSeriesValues()
            UpdateAxisTitle()

            Chart.Series.EndUpdate()
            Chart.EndInit()

            If FirstRendering Then
                AdjustChartScaleALL()
                FirstRendering = False
            End If
        Else
            ' With nothing selected, the title is cleared and all six series are hidden rather
            ' than removed, so a later DrawSeries can reuse them.
            Chart.Titles(0).Text = ""
            Chart.Series.Item(0).Visible = False
            Chart.Series.Item(1).Visible = False
            Chart.Series.Item(2).Visible = False
            Chart.Series.Item(3).Visible = False
            Chart.Series.Item(4).Visible = False
            Chart.Series.Item(5).Visible = False
        End If
    End Sub

    Private Sub SetDotStyle(ByVal seriesObj As Series)

        ' The 4-pixel marker size and solid fill are set after ChangeView, because ChangeView
        ' replaces the view object.
        seriesObj.ChangeView(ViewType.Point)
        DirectCast(seriesObj.View, PointSeriesView).PointMarkerOptions.Size = 4
        CType(CType(seriesObj.View, PointSeriesView).PointMarkerOptions.FillStyle, FillStyle2D).FillMode = FillMode.Solid
    End Sub

    Private Sub SetLineStyle(ByVal seriesObj As Series)

        ' The bar width is the simulation step divided by 86,400, the number of seconds in a day;
        ' a step of 3600 gives a width of about 0.0417 axis units.
        seriesObj.ChangeView(ViewType.Bar)
        DirectCast(seriesObj.View, BarSeriesView).FillStyle.FillMode = FillMode.Solid
        DirectCast(seriesObj.View, BarSeriesView).BarWidth = SimulationObj.SimulationStep / (3600 * 24)
    End Sub


End Class
