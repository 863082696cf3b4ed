' Shows two DevExpress bar charts of per-day ITU REC. 363 C/I statistics for one chosen result
' set, and writes them out as PNG files. InitChart must be called once with the simulation. It
' builds both charts with placeholder points, fills the ChooseLink combo box, redraws the charts
' and then exports every selectable result set. Choosing a combo entry sets SelectedResults, which
' UpdateCharts reads to replace the chart points and which the export methods read for file names
' and titles. Chart1 holds two percentage series, and the CT and ST buttons keep one of them
' visible; Chart2 holds the excess series.
Imports DevExpress.XtraCharts
Public Class Statistics363Display
    ''' <summary>
    ''' Chart1 bar series for the daily violation percentage with respect to contact time. It is
    ''' visible only in place of Series363PercentageST.
    ''' </summary>
    Dim Series363PercentageCT As DevExpress.XtraCharts.Series
    ''' <summary>
    ''' Chart1 bar series for the plain daily time percentage. It is the one shown after InitChart1.
    ''' </summary>
    Dim Series363PercentageST As DevExpress.XtraCharts.Series
    ''' <summary>
    ''' Chart2 bar series for the daily maximum C/I excess in dB.
    ''' </summary>
    Dim Series363Excess As DevExpress.XtraCharts.Series
    Dim cultureInfo As System.Globalization.CultureInfo
    ''' <summary>
    ''' Set only by InitChart, and read by every other method, so InitChart must run before any of
    ''' them.
    ''' </summary>
    Dim SimulationObj As SimulationCls
    ''' <summary>
    ''' The result set currently shown. ChooseLink_SelectedIndexChanged sets it, and UpdateCharts
    ''' and the export paths read it. It is Nothing until a combo entry has been chosen.
    ''' </summary>
    Dim SelectedResults As ResultsStatisticsCls
    ''' <summary>
    ''' Holds one {kind, index} pair per ChooseLink item, in the same order, so the combo's
    ''' SelectedIndex also indexes this list. The kind is "AGGREGATED", "SINGLELINK" or "SUBSET",
    ''' and the index string points into the matching list of SimulationResults.
    ''' </summary>
    Private ResultsInfoList As New List(Of String())
    ''' <summary>
    ''' One exporter is reused by every export, and each export overwrites its Chart with a fresh
    ''' clone.
    ''' </summary>
    Dim ChartPNGobj As New ChartPNG
    ''' <summary>
    ''' Sets the shared tooltip texts on the two export and two print buttons after the designer has
    ''' created them.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Image1.ToolTip = ExportImageTooltip
        Me.Print1.ToolTip = PrintChartTooltip


        Me.Image2.ToolTip = ExportImageTooltip
        Me.Print2.ToolTip = PrintChartTooltip
    End Sub

    ''' <summary>
    ''' Builds the combo items and ResultsInfoList together. With several interferers it offers the
    ''' aggregate, then each single link with a complete time series, then each subset. With one
    ''' interferer it offers only link 0.
    ''' </summary>
    Private Sub InitializeComboBox()


        If SimulationObj.SystemObj.NumberofInterferer > 1 Then

            ChooseLink.Properties.Items.Add("AGGREGATED")
            ResultsInfoList.Add(New String() {"AGGREGATED", "0"})

            ' The same i indexes both SingleLinkStatisticsList and ITVRLink, so the two lists must
            ' line up by position. Skipped links get no combo item, so the stored index string,
            ' not the combo position, identifies the link.
            For i As Integer = 0 To SimulationObj.SimulationResults.SingleLinkStatisticsList.Count - 1
                ' the selected link report is only created for links with carrier sensing, otherwise the number of statistics entries could vary across links
                ' and the insert of data into statistical counters near null is forbidded
                If (SimulationObj.SimulationResults.SingleLinkStatisticsList(i).isCompleteTS) Then

                    ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerID)
                    ResultsInfoList.Add(New String() {"SINGLELINK", i.ToString})

                End If

            Next

            If SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count > 0 Then

                For i As Integer = 0 To SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count - 1
                    ChooseLink.Properties.Items.Add("SUBSET " + SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(i).SubsetID.ToString)
                    ResultsInfoList.Add(New String() {"SUBSET", i.ToString})
                Next

            End If

        Else

            ' With a single interferer there is no aggregated or subset entry, and the one item
            ' maps to statistics list entry 0.
            ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(0).Transmitter.PlayerID)
            ResultsInfoList.Add(New String() {"SINGLELINK", "0"})

        End If

        ' A single entry leaves nothing to switch to. For example, several interferers with no
        ' complete link and no subset leave only "AGGREGATED".
        If ChooseLink.Properties.Items.Count = 1 Then ChooseLink.Enabled = False
        ' Changing the selection raises SelectedIndexChanged, which loads SelectedResults and
        ' calls UpdateCharts, so both charts' series must already exist when this runs.
        ChooseLink.SelectedIndex = 0
    End Sub
   
#Region "ImageResult"
    ''' <summary>
    ''' Configures Chart1 once: two bar series sharing one XY diagram, crosshair formatting, axis
    ''' titles and a fixed x range. The points added here are placeholders that UpdateCharts clears.
    ''' </summary>
    Private Sub InitChart1()

        Chart1.RefreshDataOnRepaint = True
        Chart1.CacheToMemory = True
        Chart1.RuntimeHitTesting = False

        ' Create empty series.
        Series363PercentageCT = New Series("363 Stats CT", ViewType.Bar)
        Series363PercentageST = New Series("363 Stats ST", ViewType.Bar)


        ' Add the series to the chart.
        Chart1.Series.AddRange(New Series() {Series363PercentageST, Series363PercentageCT})

        ' Adjust the view of the series.

        Series363PercentageST.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series363PercentageST.ArgumentDataMember = "Day"
        Series363PercentageST.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series363PercentageST.ValueDataMembers.AddRange(New String() {"Time Percentage"})

        ' Hide the series in the series legend.
        Series363PercentageST.CheckableInLegend = False

        '' Series for CT
        Series363PercentageCT.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series363PercentageCT.ArgumentDataMember = "Day"
        Series363PercentageCT.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series363PercentageCT.ValueDataMembers.AddRange(New String() {"Percentage wrt CT"})

        ' Hide the series in the series legend.
        Series363PercentageCT.CheckableInLegend = False


        Dim Diagram1 As XYDiagram = TryCast(Chart1.Diagram, XYDiagram)
        Chart1.Titles(0).Text = "ITU REC. 363 C/I Violation percentage per day"

        Chart1.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        Chart1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
        Chart1.CrosshairOptions.ShowArgumentLabels = False
        Chart1.CrosshairOptions.ShowValueLabels = False
        Chart1.CrosshairOptions.ShowValueLine = True
        Chart1.CrosshairOptions.ShowArgumentLine = True

        Chart1.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.GreenYellow
        Chart1.CrosshairOptions.ValueLineColor = System.Drawing.Color.GreenYellow

        Diagram1.AxisX.NumericScaleOptions.GridAlignment = DevExpress.XtraCharts.NumericGridAlignment.Custom
        ' Combined with MeasureUnit Ones set below, this draws one grid line per simulation day.
        Diagram1.AxisX.NumericScaleOptions.CustomGridAlignment = 1 ' the step of the grid


        ' The argument is shown with no decimals, so day 3.0 appears as "Day: 3".
        Chart1.CrosshairOptions.GroupHeaderPattern = "Day: {A:######0}"
        ' The escaped \% is a literal sign, not the format's multiply-by-100 percent, so a stored
        ' 12.5 shows as "12.50 %".
        Series363PercentageST.CrosshairLabelPattern = "Percentage: {V: ###0.00 \%}"
        Series363PercentageCT.CrosshairLabelPattern = "Percentage wrt CT: {V: ###0.00 \%}"

        ' BeginUpdate is called twice on each series, and the two EndUpdate calls per series below
        ' keep the pairs balanced.
        Series363PercentageST.Points.BeginUpdate()
        Series363PercentageCT.Points.BeginUpdate()
        Series363PercentageCT.Points.BeginUpdate()
        Series363PercentageST.Points.BeginUpdate()
        For i As Integer = 0 To 10 Step 1
            Series363PercentageST.Points.Add(New SeriesPoint(i, 2))
            Series363PercentageCT.Points.Add(New SeriesPoint(i, 3))
        Next
        Series363PercentageCT.Points.EndUpdate()
        Series363PercentageST.Points.EndUpdate()
        Series363PercentageCT.Points.EndUpdate()
        Series363PercentageST.Points.EndUpdate()

        Diagram1.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram1.AxisX.Title.Text = "Simulation Day"
        Diagram1.AxisX.Title.Font = New Font("Tahoma", 8)
        Diagram1.AxisX.GridLines.Visible = True

        Diagram1.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram1.AxisY.Title.Font = New Font("Tahoma", 8)
        Diagram1.AxisY.Title.Text = "Time Percentage [%]"


        ' CT bars are dark green and ST bars dark blue, both with solid fill.
        CType(Series363PercentageCT.View, BarSeriesView).Color = Color.FromArgb(0, 100, 0)
        CType(CType(Series363PercentageCT.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = FillMode.Solid

        CType(Series363PercentageST.View, BarSeriesView).Color = Color.FromArgb(0, 0, 100)
        CType(CType(Series363PercentageST.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = FillMode.Solid

        Diagram1.AxisX.WholeRange.AutoSideMargins = True
        Diagram1.AxisX.WholeRange.SideMarginsValue = 0.5
        Diagram1.AxisX.VisualRange.AutoSideMargins = True
        Diagram1.AxisX.VisualRange.SideMarginsValue = 0.5
        ' With Auto off, the x-axis always spans day 0 to the simulation duration, whatever result
        ' set is loaded.
        Diagram1.AxisX.WholeRange.Auto = False
        Diagram1.AxisX.WholeRange.MinValue = 0
        Diagram1.AxisX.WholeRange.MaxValue = CType(SimulationObj.SimulationDuration, Integer)
        Diagram1.AxisY.WholeRange.AutoSideMargins = True
        Diagram1.AxisY.VisualRange.AutoSideMargins = True
        Diagram1.AxisY.WholeRange.Auto = True


        Diagram1.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones
        ' CT starts hidden, which matches the ST title set above and the assumption that exactly
        ' one percentage series is visible.
        Series363PercentageCT.Visible = False

    End Sub

    ''' <summary>
    ''' The charts must be built before the combo is filled, because selecting its first item
    ''' already redraws them. The automatic export then leaves the last combo entry selected with
    ''' the ST series showing.
    ''' </summary>
    Public Sub InitChart(ByRef SimulationObj_ As SimulationCls)
        Me.SimulationObj = SimulationObj_
        InitChart1()
        InitChart2()


        InitializeComboBox()

        UpdateCharts()

        AutoExportPng()
    End Sub


    ''' <summary>
    ''' Configures Chart2 the same way as Chart1, with a single excess series and a dB value axis.
    ''' </summary>
    Private Sub InitChart2()

        Chart2.RefreshDataOnRepaint = True
        Chart2.CacheToMemory = True
        Chart2.RuntimeHitTesting = False


        ' Create empty series.
        Series363Excess = New Series("363 Excess", ViewType.Bar)

        ' Add the series to the chart.
        Chart2.Series.AddRange(New Series() {Series363Excess})

        ' Adjust the view of the series.

        Series363Excess.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series363Excess.ArgumentDataMember = "Day"
        Series363Excess.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series363Excess.ValueDataMembers.AddRange(New String() {"Max Excess"})

        ' Hide the series in the series legend.
        Series363Excess.CheckableInLegend = False

        Dim Diagram1 As XYDiagram = TryCast(Chart2.Diagram, XYDiagram)
        Chart2.Titles(0).Text = "ITU REC. 363 C/I Maximum excess per day"

        Chart2.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        Chart2.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
        Chart2.CrosshairOptions.ShowArgumentLabels = False
        Chart2.CrosshairOptions.ShowValueLabels = False
        Chart2.CrosshairOptions.ShowValueLine = True
        Chart2.CrosshairOptions.ShowArgumentLine = True

        Chart2.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.GreenYellow
        Chart2.CrosshairOptions.ValueLineColor = System.Drawing.Color.GreenYellow
        Chart2.CrosshairOptions.GroupHeaderPattern = "Day: {A:######0}"
        Series363Excess.CrosshairLabelPattern = "C/I Max Excess: {V: ###0.00 dB}"

        ' These are placeholders only: eleven points all at argument 1. UpdateCharts clears them
        ' before adding real data.
        Series363Excess.Points.BeginUpdate()
        For i As Integer = 0 To 10 Step 1
            Series363Excess.Points.Add(New SeriesPoint(1, 2))
        Next
        Series363Excess.Points.EndUpdate()

        Diagram1.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram1.AxisX.Title.Text = "Simulation Day"
        Diagram1.AxisX.Title.Font = New Font("Tahoma", 8)
        Diagram1.AxisX.GridLines.Visible = True

        Diagram1.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram1.AxisY.Title.Font = New Font("Tahoma", 8)
        Diagram1.AxisY.Title.Text = "363 C/I Max Excess [dB]"

        Diagram1.AxisX.NumericScaleOptions.GridAlignment = DevExpress.XtraCharts.NumericGridAlignment.Custom
        Diagram1.AxisX.NumericScaleOptions.CustomGridAlignment = 1 ' the step of the grid


        ' The bar width is in x-axis units, so each bar covers half a day.
        CType(Series363Excess.View, BarSeriesView).BarWidth = 0.5

        CType(Series363Excess.View, BarSeriesView).Color = Color.FromArgb(100, 0, 0)
        CType(CType(Series363Excess.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = FillMode.Solid

        Diagram1.AxisX.WholeRange.AutoSideMargins = True
        Diagram1.AxisX.WholeRange.SideMarginsValue = 0.5
        Diagram1.AxisX.VisualRange.AutoSideMargins = True
        Diagram1.AxisX.VisualRange.SideMarginsValue = 0.5
        Diagram1.AxisX.WholeRange.Auto = False
        Diagram1.AxisX.WholeRange.MinValue = 0
        Diagram1.AxisX.WholeRange.MaxValue = CType(SimulationObj.SimulationDuration, Integer)
        Diagram1.AxisY.WholeRange.AutoSideMargins = True
        Diagram1.AxisY.VisualRange.AutoSideMargins = True
        Diagram1.AxisY.WholeRange.Auto = True
        Diagram1.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones

    End Sub
#End Region

 
    ''' <summary>
    ''' Replaces all points of the three series with those of SelectedResults.Statistics363. It
    ''' fails if SelectedResults is still Nothing.
    ''' </summary>
    Public Sub UpdateCharts()

        ' BeginInit and EndInit bracket every series change, so each chart applies the new data in
        ' one step.
        Chart1.BeginInit()
        Chart2.BeginInit()
        Series363PercentageCT.Points.BeginUpdate()
        Series363PercentageST.Points.BeginUpdate()

        ' Clearing removes the placeholders or the previous selection's points, so result sets
        ' never mix.
        Series363PercentageCT.Points.Clear()
        Series363PercentageST.Points.Clear()
        Dim ResultsPoint(4) As Double
        ' Each entry is read by position: 0 is the day on the x-axis, 2 the time percentage, 3 the
        ' percentage with respect to contact time, and 4 the max excess; index 1 is not used here.
        ' For example, {5, x, 1.2, 3.4, 0.8} puts an ST bar of 1.2, a CT bar of 3.4 and an excess
        ' bar of 0.8 at day 5.
        For i As Integer = 0 To SelectedResults.Statistics363.Count - 1
            ResultsPoint = SelectedResults.Statistics363(i)
            Series363PercentageST.Points.Add(New SeriesPoint(ResultsPoint(0), ResultsPoint(2)))
            Series363PercentageCT.Points.Add(New SeriesPoint(ResultsPoint(0), ResultsPoint(3)))
        Next

        Series363PercentageCT.Points.EndUpdate()
        Series363PercentageST.Points.EndUpdate()


        '' Setting Series for Excess

        Series363Excess.Points.BeginUpdate()
        Series363Excess.Points.Clear()

        For i As Integer = 0 To SelectedResults.Statistics363.Count - 1
            ResultsPoint = SelectedResults.Statistics363(i)
            Series363Excess.Points.Add(New SeriesPoint(ResultsPoint(0), ResultsPoint(4)))
        Next

        Series363Excess.Points.EndUpdate()


        Chart1.EndInit()
        Chart2.EndInit()
    End Sub

#Region "PrintAndExportFunctions"

    ''' <summary>
    ''' Zoom scales the chart to fit the printed page, and the preview opens only when the chart
    ''' reports printing as available.
    ''' </summary>
    Private Sub Print2_Click(sender As Object, e As EventArgs) Handles Print2.Click
        Chart2.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom
        If Chart2.IsPrintingAvailable Then Chart2.ShowRibbonPrintPreview()
    End Sub

    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print1.Click
        Chart1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom
        If Chart1.IsPrintingAvailable Then Chart1.ShowRibbonPrintPreview()
    End Sub

    ''' <summary>
    ''' Exports whichever percentage series is on screen, then reports the written file or a failure
    ''' popup. For example, folder "Out", setup "S1" and suffix "X" with ST showing give
    ''' Out\S1_X_363TimeHistogram_ST.png.
    ''' </summary>
    Private Sub IMG1_Click(sender As Object, e As EventArgs) Handles Image1.Click
        Dim FilePath As String = ""

        Dim ExportSuccesfull As Boolean = False
        ' The CT and ST handlers and AutoExportPng keep exactly one of the two series visible, so
        ' only one of these branches runs.
        If Series363PercentageST.Visible = True Then
            FilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + _
                        SelectedResults.OutputFileSuffix + "_363TimeHistogram_ST" + ".png"
            ExportSuccesfull = ExportTimeHistogram_ST(FilePath)
        End If

        If Series363PercentageCT.Visible = True Then
            FilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + _
                    SelectedResults.OutputFileSuffix + "_363TimeHistogram_CT" + ".png"
            ExportSuccesfull = ExportTimeHistogram_ST(FilePath)
        End If


        ' If neither branch ran, ExportSuccesfull is still False and the failure popup is shown.
        If ExportSuccesfull Then


            Dim MsgPopUpObj As New MsgPopUp_ExportFile
            MsgPopUpObj.addFile(FilePath)
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()

        Else

            Dim MsgPopUpObj As New MsgPopUp("EXPORT FAILED!")
            MsgPopUpObj.ShowDialog()

            MsgPopUpObj.Dispose()


        End If

    End Sub

    ''' <summary>
    ''' Exports Chart2 to a file name ending in _363ExcessHistogram.png and reports the outcome the
    ''' same way as IMG1_Click.
    ''' </summary>
    Private Sub IMG2_Click(sender As Object, e As EventArgs) Handles Image2.Click

        Dim FilePath As String = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + _
                                    SelectedResults.OutputFileSuffix + "_363ExcessHistogram" + ".png"

        If ExportExcessHistogram(FilePath) Then


            Dim MsgPopUpObj As New MsgPopUp_ExportFile
            MsgPopUpObj.addFile(FilePath)
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()

        Else

            Dim MsgPopUpObj As New MsgPopUp("EXPORT FAILED!")
            MsgPopUpObj.ShowDialog()

            MsgPopUpObj.Dispose()


        End If

    End Sub

#End Region

    ''' <summary>
    ''' Acts only when ST is showing, so repeated clicks on CT change nothing. It swaps the series,
    ''' the button colours and the title.
    ''' </summary>
    Private Sub CT_Click(sender As Object, e As EventArgs) Handles CT.Click
        If Series363PercentageST.Visible = True Then
            Series363PercentageST.Visible = False
            Series363PercentageCT.Visible = True

            CT.Appearance.BackColor = System.Drawing.Color.SlateGray
            CT.Appearance.ForeColor = System.Drawing.Color.White

            ST.Appearance.BackColor = System.Drawing.Color.White
            ST.Appearance.ForeColor = System.Drawing.Color.SlateGray

            Chart1.Titles(0).Text = "ITU REC. 363 C/I Violation percentage wrt contact time per day"
        End If
    End Sub

    ''' <summary>
    ''' This is the mirror of CT_Click, and it acts only when CT is showing.
    ''' </summary>
    Private Sub ST_Click(sender As Object, e As EventArgs) Handles ST.Click
        If Series363PercentageST.Visible = False Then
            Series363PercentageST.Visible = True
            Series363PercentageCT.Visible = False

            ST.Appearance.BackColor = System.Drawing.Color.SlateGray
            ST.Appearance.ForeColor = System.Drawing.Color.White

            CT.Appearance.BackColor = System.Drawing.Color.White
            CT.Appearance.ForeColor = System.Drawing.Color.SlateGray

            Chart1.Titles(0).Text = "ITU REC. 363 C/I Violation percentage per day"
        End If
    End Sub

    ''' <summary>
    ''' Maps the selected combo position through ResultsInfoList to the matching statistics object,
    ''' then redraws.
    ''' </summary>
    Private Sub ChooseLink_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChooseLink.SelectedIndexChanged
        Try


            ' Any exception, such as the one from index -1 when nothing is selected, is swallowed.
            ' SelectedResults then keeps its previous value, and UpdateCharts below redraws from
            ' it.
            Dim SelectedResultsInfo As String() = ResultsInfoList.Item(ChooseLink.SelectedIndex)
            If SelectedResultsInfo(0) = "AGGREGATED" Then
                SelectedResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            End If

            If SelectedResultsInfo(0) = "SINGLELINK" Then
                ' The stored index string is parsed back into the list position recorded in
                ' InitializeComboBox.
                SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(CInt(SelectedResultsInfo(1)))
            End If

            If SelectedResultsInfo(0) = "SUBSET" Then
                SelectedResults = SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(CInt(SelectedResultsInfo(1)))
            End If


        Catch ex As Exception

        End Try
        UpdateCharts()
    End Sub

#Region "EXPORTING AUTOMATIC"
    ''' <summary>
    ''' For every combo entry, writes three PNGs: the CT percentage chart, the ST percentage chart
    ''' and the excess chart. Each file is named after that entry's OutputFileSuffix.
    ''' </summary>
    Private Sub AutoExportPng()

        Dim FilePath As String = ""

        For i As Integer = 0 To ResultsInfoList.Count - 1

            ' Selecting the entry is what loads its SelectedResults and redraws the charts through
            ' ChooseLink_SelectedIndexChanged.
            ChooseLink.SelectedIndex = i
            '363 CT
            Series363PercentageST.Visible = False
            ' This repeats CT_Click unconditionally, because the export clones Chart1 as it
            ' stands, so visibility and title must be set before exporting.
            Series363PercentageCT.Visible = True

            CT.Appearance.BackColor = System.Drawing.Color.SlateGray
            CT.Appearance.ForeColor = System.Drawing.Color.White

            ST.Appearance.BackColor = System.Drawing.Color.White
            ST.Appearance.ForeColor = System.Drawing.Color.SlateGray

            Chart1.Titles(0).Text = "ITU REC. 363 C/I Violation percentage wrt contact time per day"
            FilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + _
                            SelectedResults.OutputFileSuffix + "_363TimeHistogram_CT" + ".png"
            ExportTimeHistogram_CT(FilePath)

            '363 ST
            Series363PercentageST.Visible = True
            ' Switches back to ST, which is also the state left on screen after the last entry.
            Series363PercentageCT.Visible = False

            ST.Appearance.BackColor = System.Drawing.Color.SlateGray
            ST.Appearance.ForeColor = System.Drawing.Color.White

            CT.Appearance.BackColor = System.Drawing.Color.White
            CT.Appearance.ForeColor = System.Drawing.Color.SlateGray

            Chart1.Titles(0).Text = "ITU REC. 363 C/I Violation percentage per day"
            FilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + _
                        SelectedResults.OutputFileSuffix + "_363TimeHistogram_ST" + ".png"
            ExportTimeHistogram_CT(FilePath)

            'Excess
            FilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + _
                        SelectedResults.OutputFileSuffix + "_363ExcessHistogram" + ".png"
            ' Chart2 needs no toggling, since it has a single series.
            ExportExcessHistogram(FilePath)

        Next


    End Sub

    ''' <summary>
    ''' Clones Chart1 so that prefixing the title does not change the on-screen chart. The clone's
    ''' title then starts with the setup name and suffix. For example, "S1", "X" and "ITU REC. 363
    ''' ..." give "S1 X   |   ITU REC. 363 ...".
    ''' </summary>
    Private Function ExportTimeHistogram_CT(ByVal filepath As String) As Boolean
        ChartPNGobj.Chart = CType(Chart1.Clone, ChartControl)
        ChartPNGobj.Chart.Titles(0).Text = SimulationObj.SetupName + " " + SelectedResults.OutputFileSuffix + "   |   " + ChartPNGobj.Chart.Titles(0).Text
        Return ChartPNGobj.Export363(filepath)
    End Function

    ''' <summary>
    ''' Has the same body as ExportTimeHistogram_CT, so the resulting file depends only on which
    ''' series is visible and on the path passed in.
    ''' </summary>
    Private Function ExportTimeHistogram_ST(ByVal filepath As String) As Boolean
        ChartPNGobj.Chart = CType(Chart1.Clone, ChartControl)
        ChartPNGobj.Chart.Titles(0).Text = SimulationObj.SetupName + " " + SelectedResults.OutputFileSuffix + "   |   " + ChartPNGobj.Chart.Titles(0).Text
        Return ChartPNGobj.Export363(filepath)
    End Function

    ''' <summary>
    ''' Does the same for Chart2. It returns the Boolean from Export363, which the click handler
    ''' uses to choose its popup.
    ''' </summary>
    Private Function ExportExcessHistogram(ByVal filepath As String) As Boolean
        ChartPNGobj.Chart = CType(Chart2.Clone, ChartControl)
        ChartPNGobj.Chart.Titles(0).Text = SimulationObj.SetupName + " " + SelectedResults.OutputFileSuffix + "   |   " + ChartPNGobj.Chart.Titles(0).Text
        Return ChartPNGobj.Export363(filepath)
    End Function
#End Region

End Class
