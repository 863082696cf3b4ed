' Plots the average interference at the receiver over azimuth, in dB relative to the receiver
' noise density, for one results set picked in a combo box. InitChart keeps the simulation object
' and sets up the chart. It then fills the combo, and selecting index 0 raises the selection
' handler, which sets SelectedResults before the points are built from its IoFDP array.
' SelectedResults is shared state: the CSV export and later combo changes read it, so both follow
' the current selection. The CSV and PNG exports write into the simulation's output folder under
' the setup name, and Print opens a preview.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Globalization
Imports System.IO

Public Class FDPDisplay

    'EXTERNAL DECLARATIONS
    Private FDPseries As DevExpress.XtraCharts.Series
    ''' <summary>
    ''' Assigned in InitChart and dereferenced by every click and selection handler, so InitChart
    ''' has to run before the user can use the form.
    ''' </summary>
    Private SimulationObj As SimulationCls

    Private chartCultureInfo As CultureInfo
    ''' <summary>
    ''' The results set whose IoFDP array, one entry per azimuth step, feeds the chart and the CSV.
    ''' It is assigned only by ChooseLink_SelectedIndexChanged.
    ''' </summary>
    Private SelectedResults As ResultsStatisticsCls

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Image.ToolTip = ExportImageTooltip
        Me.Print.ToolTip = PrintChartTooltip


    End Sub

    ''' <summary>
    ''' The series points are added only here, from the entry selected at index 0. Later combo
    ''' selections give these points the selected entry's values and change what the CSV export
    ''' writes; the axis ranges stay as set here. Calling this again appends combo entries and chart
    ''' points a second time.
    ''' </summary>
    Public Sub InitChart(ByRef SimulationObj_ As SimulationCls)

        SimulationObj = SimulationObj_

        'SETTING DISPLAY PROPERTIES
        Chart.RefreshDataOnRepaint = True
        Chart.CacheToMemory = True
        Chart.RuntimeHitTesting = False

        'SETTING SERIES PROPERTIES
        FDPseries = Chart.Series(0)

        FDPseries.ArgumentScaleType = ScaleType.Numerical
        FDPseries.ArgumentDataMember = "Io/No"
        FDPseries.ValueScaleType = ScaleType.Numerical
        FDPseries.ValueDataMembers.AddRange(New String() {"Azimuth Angle"})
        FDPseries.CheckableInLegend = False

        'setting diagram properties
        Dim diagram As DevExpress.XtraCharts.XYDiagram = TryCast(Chart.Diagram, DevExpress.XtraCharts.XYDiagram)
        Chart.Titles(0).Text = "Fractional Degradation"

        Chart.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
        diagram.AxisX.Label.Visible = True
        diagram.AxisX.Title.Font = New System.Drawing.Font("Tahoma", 8)
        diagram.AxisY.Title.Font = New System.Drawing.Font("Tahoma", 8)

        diagram.AxisX.Title.Text = "Azimuth Angle [deg]"
        diagram.AxisX.GridLines.Visible = True
        diagram.AxisY.Title.Text = "Io/No [db]"
        diagram.AxisY.VisualRange.Auto = True
        diagram.AxisX.VisualRange.Auto = True
        ' Whole ranges are switched off auto so that the explicit limits set after the points are
        ' drawn take effect. Zero side margins keep the X axis starting exactly at
        ' FDPAzimuthStart.
        diagram.AxisY.WholeRange.Auto = False
        diagram.AxisX.WholeRange.Auto = False
        diagram.AxisX.VisualRange.AutoSideMargins = True
        diagram.AxisY.VisualRange.AutoSideMargins = True
        diagram.AxisY.WholeRange.SideMarginsValue = 0
        diagram.AxisX.WholeRange.SideMarginsValue = 0

        ' Set chart crosshair properties.
        Chart.CrosshairOptions.ShowArgumentLabels = False
        Chart.CrosshairOptions.ShowValueLabels = False
        Chart.CrosshairOptions.ShowValueLine = True
        Chart.CrosshairOptions.ShowArgumentLine = True
        Chart.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.GreenYellow
        Chart.CrosshairOptions.ValueLineColor = System.Drawing.Color.GreenYellow
        ' {A} is the point argument (azimuth), shown rounded to whole degrees; {V} in the series
        ' pattern below is the Io/No value.
        Chart.CrosshairOptions.GroupHeaderPattern = "Azimuth: {A:###0 deg}"

        FDPseries.CrosshairLabelPattern = "Io/No: {V: ###0.00 dB}"

        'set data for combobox
        If SimulationObj.SimulationResults.AggregatedStatisticsObj IsNot Nothing Then
            ChooseLink.Properties.Items.Add("AGGREGATED")
        End If

        For ii = 0 To SimulationObj.SimulationResults.SingleLinkStatisticsList.Count - 1
            ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink.Item(ii).Transmitter.PlayerID)
        Next

        If SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count > 0 Then
            For ii = 0 To SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count - 1
                ChooseLink.Properties.Items.Add("SUBSET " + SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(ii).SubsetID.ToString)
            Next
        End If

        ' With a single entry there is nothing else to choose, so the combo is disabled.
        If ChooseLink.Properties.Items.Count = 1 Then ChooseLink.Enabled = False
        ' Setting the index raises SelectedIndexChanged, which assigns SelectedResults; the loop
        ' below reads it, so this must stay before the drawing.
        ChooseLink.SelectedIndex = 0


        'draw series
        Dim s2Point As SeriesPoint

        ' BeginUpdate and EndUpdate batch the additions so the chart redraws once.
        FDPseries.Points.BeginUpdate()
        Dim minvalue As Double
        Dim maxvalue As Double
        Dim azimuth As Double
        Dim iono As Double

        minvalue = 0
        maxvalue = 0
        Dim StartAzimuth As Double = SimulationObj.SystemObj.VTVRLink.Receiver.FDPAzimuthStart
        Dim AzimuthStep As Double = SimulationObj.SystemObj.VTVRLink.Receiver.FDPStep
        Dim NoiseDensity As Double = SimulationObj.SystemObj.VTVRLink.Receiver.NoiseDensity
        ' Example: start -180, step 1 and 361 steps give azimuths -180, -179 … 180.
        For iaz = 0 To SimulationObj.SystemObj.VTVRLink.Receiver.FDPStepNumber - 1
            azimuth = StartAzimuth + iaz * AzimuthStep

            ' IoFDP is divided by NumberOfStep for a per-step average and converted to dB, then
            ' NoiseDensity and 30 are subtracted. Example: IoFDP 0.01 over 100 steps gives -40,
            ' and with NoiseDensity -140 this becomes -40 + 140 - 30 = 70. A zero IoFDP gives
            ' negative infinity.
            iono = 10 * System.Math.Log10(SelectedResults.IoFDP(iaz) / SimulationObj.NumberOfStep) - NoiseDensity - 30

            s2Point = New SeriesPoint(azimuth, New Double() {iono})
            FDPseries.Points.Add(s2Point)
            ' Infinite points are still added, but they are kept out of the axis limits.
            If iono < minvalue AndAlso Not Double.IsInfinity(iono) Then minvalue = iono
            If iono > maxvalue AndAlso Not Double.IsInfinity(iono) Then maxvalue = iono
        Next

        FDPseries.Points.EndUpdate()

        ' The X range comes from FDPAzimuthStart and FDPAzimuthEnd, not from the step count used
        ' for the points.
        diagram.AxisX.WholeRange.MinValue = SimulationObj.SystemObj.VTVRLink.Receiver.FDPAzimuthStart
        diagram.AxisX.WholeRange.MaxValue = SimulationObj.SystemObj.VTVRLink.Receiver.FDPAzimuthEnd

        diagram.AxisX.VisualRange.MinValue = SimulationObj.SystemObj.VTVRLink.Receiver.FDPAzimuthStart
        diagram.AxisX.VisualRange.MaxValue = SimulationObj.SystemObj.VTVRLink.Receiver.FDPAzimuthEnd

        ' CInt rounds to the nearest integer, so a lowest point of -23.6 gives an axis minimum of
        ' -34. Because minvalue and maxvalue start at 0, the top is never below 0 and the bottom is never above -10.
        diagram.AxisY.WholeRange.MinValue = CInt(minvalue) - 10
        ' Ceiling rounds the top up, for example a highest point of 12.3 gives 13.
        diagram.AxisY.WholeRange.MaxValue = System.Math.Ceiling(maxvalue)

        diagram.AxisY.VisualRange.MinValue = CInt(minvalue) - 10
        diagram.AxisY.VisualRange.MaxValue = System.Math.Ceiling(maxvalue)

        Chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom

    End Sub

    ''' <summary>
    ''' Writes one line per azimuth step for the current selection to
    ''' &lt;OutputFolder&gt;\&lt;SetupName&gt;_FDP.csv, replacing any earlier file. Each line holds
    ''' the azimuth, Io/No computed as in InitChart, and the raw IoFDP value.
    ''' </summary>
    Private Sub Excel_Click(sender As Object, e As EventArgs) Handles Excel.Click ' EXPORTING VALUES IN A .CSV FILE

        'DECLARATIONS
        Dim SetupName As String = SimulationObj.SetupName
        ' The writer opens the file before the Try, so the Finally below closes it even when a
        ' line inside the loop throws.
        Dim objWriter As New System.IO.StreamWriter(SimulationObj.OutputFolderPath + "\" + SetupName + "_FDP.csv")

        Dim azimuth As Double
        Dim IoNo As Double

        Dim StartAzimuth As Double = SimulationObj.SystemObj.VTVRLink.Receiver.FDPAzimuthStart
        Dim AzimuthStep As Double = SimulationObj.SystemObj.VTVRLink.Receiver.FDPStep
        Dim NoiseDensity As Double = SimulationObj.SystemObj.VTVRLink.Receiver.NoiseDensity


        'FILLING CSV FILE
        Try
        For iaz = 0 To SimulationObj.SystemObj.VTVRLink.Receiver.FDPStepNumber - 1
            azimuth = StartAzimuth + iaz * AzimuthStep

            IoNo = 10 * System.Math.Log10(SelectedResults.IoFDP(iaz) / SimulationObj.NumberOfStep) - NoiseDensity - 30

            ' "###0.0" keeps at least one digit, so 5 becomes "5.0". "####.00" has no forced
            ' integer digit, so 0.5 becomes ".50" and -3.456 becomes "-3.46".
            objWriter.WriteLine(azimuth.ToString("###0.0", culture_enUS) + " , " + IoNo.ToString("####.00", culture_enUS) + " , " + SelectedResults.IoFDP(iaz).ToString("##0.00 dB", culture_enUS))

        Next

        Finally
            objWriter.Close()
        End Try

    End Sub

    Private Sub IMG_Click(sender As Object, e As EventArgs) Handles Image.Click 'EXPORT AS IMAGE

        ' EXPORTING CHART AS PNG
        Dim stream As New MemoryStream()

        Try
            ' The PNG goes to the same folder and name stem as the CSV, with suffix _FDP.png.
            SaveChartImageToFile(Chart, System.Drawing.Imaging.ImageFormat.Png, SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_FDP.png")
        Finally
            stream.Dispose()
        End Try

    End Sub

    Private Sub SaveChartImageToFile(ByVal Chart As DevExpress.XtraCharts.ChartControl, ByVal Format As System.Drawing.Imaging.ImageFormat, ByVal FileName As String)
        Chart.ExportToImage(FileName, Format)
    End Sub

    Private Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click 'PRINT CHART

        ' When printing is not available the click does nothing.
        If (Chart.IsPrintingAvailable) Then
            Chart.ShowRibbonPrintPreview()
        End If
    End Sub

    ''' <summary>
    ''' Maps the combo index to a results set and refills the chart values. Example with 3
    ''' interferers: index 0 is aggregated, 1 to 3 are single links 0 to 2, and 4 is subset 0. With
    ''' exactly one interferer, the first single link is used whatever the index. The mapping relies
    ''' on NumberofInterferer matching the number of single-link combo entries.
    ''' </summary>
    Private Sub ChooseLink_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChooseLink.SelectedIndexChanged

        Try
            Dim NumberOfLinks As Integer = SimulationObj.SystemObj.NumberofInterferer

            If NumberOfLinks = 1 Then
                SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(0)
            Else
                If ChooseLink.SelectedIndex = 0 Then
                    SelectedResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
                End If
                If ChooseLink.SelectedIndex >= 1 And ChooseLink.SelectedIndex <= NumberOfLinks Then
                    SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(ChooseLink.SelectedIndex - 1)
                End If
                If ChooseLink.SelectedIndex > NumberOfLinks Then
                    SelectedResults = SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(ChooseLink.SelectedIndex - NumberOfLinks - 1)
                End If
            End If

            ' Only the point values are refilled, with the formula InitChart uses; the axis ranges stay
            ' as InitChart set them. On the first call from InitChart there are no points yet.
            FDPseries.Points.BeginUpdate()
            For iaz = 0 To FDPseries.Points.Count - 1
                ' Points were added in azimuth-step order, so the point index is also the IoFDP
                ' index.
                FDPseries.Points(iaz).Values = New Double() {10 * System.Math.Log10(SelectedResults.IoFDP(iaz) / SimulationObj.NumberOfStep) - SimulationObj.SystemObj.VTVRLink.Receiver.NoiseDensity - 30}
            Next
            FDPseries.Points.EndUpdate()

        Catch ex As Exception
            Dim frm As New MsgPopUp("WARNING!" & vbCrLf & "Results could not be selected")
            frm.ShowDialog()
            frm.Dispose()
        End Try

    End Sub
End Class
