' Keeps the chart's axis ranges in step with the four range text boxes, and writes the shown data
' to text files, a PNG image or a print preview. AdjustChartScaleALL and AdjustChartScaleYAxis let
' the chart pick its own ranges and then call GetValues to copy the resulting bounds into the
' boxes. SetRange goes the other way, pushing typed bounds into the axes. ManualScaleFlag links
' the two directions: SetRange sets it, AdjustChartScaleALL clears it, and AdjustChartScaleYAxis
' reads it to decide whether the X range may be reset. Export_Click handles three buttons and uses
' writeChartData, convertSeriesName and getFilename to build files and their names.
Imports DevExpress.XtraCharts
Imports System.IO

Partial Public Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets both axes to a default layout for the current chart kind, refreshes the range boxes,
    ''' and clears ManualScaleFlag so that later Y-only rescaling may again reset X.
    ''' </summary>
    Private Sub AdjustChartScaleALL()
        Dim chartDiagram As XYDiagram

        chartDiagram = Chart.Diagram

        ' Every range method does nothing until the form is initialized and the chart has an XY
        ' diagram.
        If isInitialized And (chartDiagram IsNot Nothing) Then
            If ChartType = "CDF" Then
                ' For a CDF, Y margins are zeroed so the axis starts exactly at YcdfMin and ends
                ' exactly at 100, not at padded values; X stays fully automatic.
                chartDiagram.AxisY.WholeRange.AutoSideMargins = False
                chartDiagram.AxisY.WholeRange.SideMarginsValue = 0.0
                chartDiagram.AxisY.VisualRange.AutoSideMargins = False
                chartDiagram.AxisY.VisualRange.SideMarginsValue = 0.0
                chartDiagram.AxisY.WholeRange.MinValue = YcdfMin
                chartDiagram.AxisY.WholeRange.MaxValue = 100
                chartDiagram.AxisX.WholeRange.AutoSideMargins = True
                chartDiagram.AxisX.VisualRange.AutoSideMargins = True
                chartDiagram.AxisX.WholeRange.Auto = True
                chartDiagram.AxisX.VisualRange.Auto = True
            ElseIf ChartType = "Histogram" Then
                chartDiagram.AxisX.WholeRange.AutoSideMargins = True
                chartDiagram.AxisX.VisualRange.AutoSideMargins = True
                chartDiagram.AxisY.WholeRange.AutoSideMargins = True
                chartDiagram.AxisY.VisualRange.AutoSideMargins = True
                chartDiagram.AxisY.WholeRange.Auto = True
                chartDiagram.AxisX.WholeRange.Auto = True
                chartDiagram.AxisY.VisualRange.Auto = True
                chartDiagram.AxisX.VisualRange.Auto = True
            ElseIf ChartType = "Values" Then
                chartDiagram.AxisX.WholeRange.AutoSideMargins = True
                chartDiagram.AxisX.VisualRange.AutoSideMargins = True
                chartDiagram.AxisY.WholeRange.AutoSideMargins = True
                chartDiagram.AxisY.VisualRange.AutoSideMargins = True
                chartDiagram.AxisY.WholeRange.Auto = True
                chartDiagram.AxisY.VisualRange.Auto = True
                ' For time series, the X whole range is fixed to the StartDay to EndDay span while
                ' the visible window stays automatic, so zooming still works inside that span.
                chartDiagram.AxisX.WholeRange.Auto = False
                chartDiagram.AxisX.VisualRange.Auto = True
                chartDiagram.AxisX.WholeRange.MinValue = StartDay
                chartDiagram.AxisX.WholeRange.MaxValue = EndDay
            End If
            ' Runs after the ranges are set so the boxes show the bounds just applied.
            GetValues()
            ManualScaleFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Lets Y rescale automatically for time series only; other chart kinds just get their boxes
    ''' refreshed.
    ''' </summary>
    Private Sub AdjustChartScaleYAxis()
        Dim chartDiagram As XYDiagram

        chartDiagram = Chart.Diagram

        If isInitialized And (chartDiagram IsNot Nothing) Then
            If ChartType = "Values" Then
                chartDiagram.AxisY.WholeRange.AutoSideMargins = True
                chartDiagram.AxisY.VisualRange.AutoSideMargins = True
                chartDiagram.AxisY.WholeRange.Auto = True
                ' A range the user typed through SetRange is kept on X; the day span is restored
                ' only when no manual range is in force. ManualScaleFlag itself is left unchanged
                ' here.
                If Not ManualScaleFlag Then
                    chartDiagram.AxisX.WholeRange.AutoSideMargins = True
                    chartDiagram.AxisX.VisualRange.AutoSideMargins = True
                    chartDiagram.AxisX.WholeRange.Auto = False
                    chartDiagram.AxisX.VisualRange.Auto = True
                    chartDiagram.AxisX.WholeRange.MinValue = StartDay
                    chartDiagram.AxisX.WholeRange.MaxValue = EndDay
                End If
            End If
            GetValues()
        End If

    End Sub

    ''' <summary>
    ''' Copies the current whole-range bounds of both axes into X1, X2, Y1 and Y2. A bound that is
    ''' Nothing leaves its box unchanged.
    ''' </summary>
    Private Sub GetValues()
        Dim chartDiagram As XYDiagram

        chartDiagram = Chart.Diagram

        If isInitialized And (chartDiagram IsNot Nothing) Then
            If chartDiagram.AxisX.WholeRange.MinValue IsNot Nothing Then
                X1.Text = chartDiagram.AxisX.WholeRange.MinValue.ToString
            End If
            If chartDiagram.AxisX.WholeRange.MaxValue IsNot Nothing Then
                X2.Text = chartDiagram.AxisX.WholeRange.MaxValue.ToString
            End If
            If chartDiagram.AxisY.WholeRange.MinValue IsNot Nothing Then
                Y1.Text = chartDiagram.AxisY.WholeRange.MinValue.ToString
            End If

            ' For a CDF, three known lower bounds are written as fixed decimals, because the
            ' default Double formatting may show small values in exponent form (0.00001 becomes
            ' "1E-05"). Any other YcdfMin keeps the text set above.
            If ChartType = "CDF" Then
                If (YcdfMin = 0.0001) Then
                    Y1.Text = "0.0001"
                End If
                If (YcdfMin = 0.00001) Then
                    Y1.Text = "0.00001"
                End If
                If (YcdfMin = 0.000001) Then
                    Y1.Text = "0.000001"
                End If
            End If

            If chartDiagram.AxisY.WholeRange.MaxValue IsNot Nothing Then
                Y2.Text = chartDiagram.AxisY.WholeRange.MaxValue.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the four box values as fixed axis ranges and marks the scale as manual. This is the
    ''' reverse of GetValues.
    ''' </summary>
    Private Sub SetRange()
        Dim chartDiagram As XYDiagram
        Dim X1value As Double, X2value As Double, Y1value As Double, Y2value As Double

        chartDiagram = Chart.Diagram

        If isInitialized And (chartDiagram IsNot Nothing) Then
            X1value = TextBoxToDouble(X1.Text)
            X2value = TextBoxToDouble(X2.Text)
            Y1value = TextBoxToDouble(Y1.Text)
            Y2value = TextBoxToDouble(Y2.Text)
            ' Margins are zeroed on both axes so the visible bounds match the typed numbers
            ' exactly.
            chartDiagram.AxisX.WholeRange.AutoSideMargins = False
            chartDiagram.AxisX.WholeRange.SideMarginsValue = 0.0
            chartDiagram.AxisX.VisualRange.AutoSideMargins = False
            chartDiagram.AxisX.VisualRange.SideMarginsValue = 0.0
            chartDiagram.AxisX.WholeRange.Auto = False
            chartDiagram.AxisX.WholeRange.MaxValue = X2value
            chartDiagram.AxisX.WholeRange.MinValue = X1value

            chartDiagram.AxisY.WholeRange.AutoSideMargins = False
            chartDiagram.AxisY.WholeRange.SideMarginsValue = 0.0
            chartDiagram.AxisY.VisualRange.AutoSideMargins = False
            chartDiagram.AxisY.VisualRange.SideMarginsValue = 0.0
            chartDiagram.AxisY.WholeRange.Auto = False
            chartDiagram.AxisY.WholeRange.MaxValue = Y2value
            chartDiagram.AxisY.WholeRange.MinValue = Y1value

            ' AdjustChartScaleYAxis reads this flag to keep the user's X range.
            ManualScaleFlag = True
        End If
    End Sub

    ''' <summary>
    ''' A change of series kind redraws the chart through DrawSeries.
    ''' </summary>
    Private Sub BOXTimeSeriesKind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BOXTimeSeriesKind.SelectedIndexChanged
        DrawSeries()
    End Sub

    ''' <summary>
    ''' One handler serves the print, image and text buttons and picks the action from the sending
    ''' control's Name. Renaming a button in the designer would silently stop its action.
    ''' </summary>
    Private Sub Export_Click(sender As Object, e As EventArgs) Handles PrintButton.Click, ImageButton.Click, TXTButton.Click
        Dim ButtonName As String

        ButtonName = CType(sender, Windows.Forms.Control).Name
        If ButtonName = "TXTButton" Then
            Dim LinkChar As String
            Dim ParChar As String
            Dim NumChar As String
            Dim ResultFilename As String


            ' The link label stays a single space for link types other than the three listed.
            ' Interferer links add a one-based index, so LinkIndex 2 with type ITIR gives "ITIR3".
            LinkChar = " "
            ParChar = " "
            If (LinkObj.LinkType = "VTVR") Then LinkChar = "VTVR"
            If (LinkObj.LinkType = "ITIR") Then LinkChar = "ITIR" + (LinkIndex + 1).ToString
            If (LinkObj.LinkType = "ITVR") Then LinkChar = "ITVR" + (LinkIndex + 1).ToString
            If (ChartType = "Values") Then
                ParChar = "TS"
            End If
            If (ChartType = "CDF") Then ParChar = "CDF"
            If (ChartType = "Histogram") Then ParChar = "Histogram"

            NumChar = ""

            ' When ChartType is "Value", all active series go into one file. Each row holds the
            ' Series1 argument and then one value per active series, separated by " , ".
            If ChartType = "Value" Then
                Dim i As Integer

                ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + ParameterToShow + "_" + ParChar + ".txt"
                Dim sw As New StreamWriter(ResultFilename)
                ' The row count comes from Series1. Every other active series must have at least
                ' that many points, or indexing it throws.
                For i = 0 To Series1.Points.Count - 1 Step 1
                    Dim chartPointObj As SeriesPoint
                    Dim Value As Double

                    NumChar = ""
                    If Series1Active Then
                        chartPointObj = Series1.Points(i)
                        Value = CType(chartPointObj.Argument, Double)
                        NumChar = Value.ToString(culture_enUS)
                        NumChar = NumChar + " , " + chartPointObj.Values(0).ToString(culture_enUS)
                    End If
                    If Series2Active Then
                        chartPointObj = Series2.Points(i)
                        NumChar = NumChar + " , " + chartPointObj.Values(0).ToString(culture_enUS)
                    End If
                    If Series3Active Then
                        chartPointObj = Series3.Points(i)
                        NumChar = NumChar + " , " + chartPointObj.Values(0).ToString(culture_enUS)
                    End If
                    If Series4Active Then
                        chartPointObj = Series4.Points(i)
                        NumChar = NumChar + " , " + chartPointObj.Values(0).ToString(culture_enUS)
                    End If
                    If Series5Active Then
                        chartPointObj = Series5.Points(i)
                        NumChar = NumChar + " , " + chartPointObj.Values(0).ToString(culture_enUS)
                    End If
                    If Series6Active Then
                        chartPointObj = Series6.Points(i)
                        NumChar = NumChar + " , " + chartPointObj.Values(0).ToString(culture_enUS)
                    End If
                    sw.WriteLine(NumChar)
                Next
                sw.Close()

                Dim MsgObj As New MsgPopUp_ExportFile()
                MsgObj.addFile(ResultFilename)
                MsgObj.ShowDialog()
                MsgObj.Dispose()

            Else

                ' In this branch each active series is written to its own file. The file name
                ' carries that series' short name from convertSeriesName, and every file is listed
                ' in one popup shown at the end.
                Dim MsgObj As New MsgPopUp_ExportFile()

                If Series1Active Then
                    ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + convertSeriesName(Series1.Name) + "_" + ParChar + ".txt"
                    writeChartData(ResultFilename, Series1)
                    MsgObj.addFile(ResultFilename)
                End If

                If Series2Active Then
                    ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + convertSeriesName(Series2.Name) + "_" + ParChar + ".txt"
                    writeChartData(ResultFilename, Series2)
                    MsgObj.addFile(ResultFilename)
                End If

                If Series3Active Then
                    ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + convertSeriesName(Series3.Name) + "_" + ParChar + ".txt"
                    writeChartData(ResultFilename, Series3)
                    MsgObj.addFile(ResultFilename)
                End If

                If Series4Active Then
                    ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + convertSeriesName(Series4.Name) + "_" + ParChar + ".txt"
                    writeChartData(ResultFilename, Series4)
                    MsgObj.addFile(ResultFilename)
                End If

                If Series5Active Then
                    ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + convertSeriesName(Series5.Name) + "_" + ParChar + ".txt"
                    writeChartData(ResultFilename, Series5)
                    MsgObj.addFile(ResultFilename)
                End If

                If Series6Active Then
                    ResultFilename = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_" + LinkChar + "_" + convertSeriesName(Series6.Name) + "_" + ParChar + ".txt"
                    writeChartData(ResultFilename, Series6)
                    MsgObj.addFile(ResultFilename)
                End If


                MsgObj.ShowDialog()
                MsgObj.Dispose()

            End If

        ElseIf ButtonName = "ImageButton" Then
            Dim filename As String
            Dim resultOK As Boolean

            ' The image name comes from getFilename, which labels interferer links differently
            ' from the text export above.
            filename = SimulationObj.OutputFolderPath + "\" + getFilename() + ".png"

            Try
                ' The chart is cloned so that adding the setup name to the title changes only the
                ' exported copy, not the chart on screen.
                ChartPNGobj.Chart = DirectCast(Chart.Clone(), ChartControl)
                ChartPNGobj.Chart.Titles(0).Text = SimulationObj.SetupName + "   |   " + ChartPNGobj.Chart.Titles(0).Text
                ' A false result and an exception both end in the same failure popup, so the user
                ' cannot tell them apart.
                resultOK = ChartPNGobj.ExportLinkChart(ChartType, filename)
                If resultOK Then
                    Dim MsgObj As New MsgPopUp_ExportFile()
                    MsgObj.addFile(filename)
                    MsgObj.ShowDialog()
                    MsgObj.Dispose()
                Else
                    Dim MsgObj As New MsgPopUp("EXPORT FAILED!")
                    MsgObj.ShowDialog()
                    MsgObj.Dispose()
                End If
            Catch ex As Exception
                Dim MsgObj As New MsgPopUp("EXPORT FAILED!")
                MsgObj.ShowDialog()
                MsgObj.Dispose()
            End Try
        ElseIf ButtonName = "PrintButton" Then
            ' The print preview opens only when the chart reports that printing is available;
            ' otherwise the click does nothing.
            If Chart.IsPrintingAvailable Then
                Chart.ShowRibbonPrintPreview()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes one line per point of a single series, as "argument , value" formatted with the en-US
    ''' culture so decimal points are consistent.
    ''' </summary>
    Private Sub writeChartData(filepath As String, seriesObj As Series)
        Dim i As Integer, resolution As Double
        Dim sw As New StreamWriter(filepath)
        Dim chartPointObj As SeriesPoint

        resolution = 1.0
        If (ChartType = "Histogram") Then
            ' The histogram bin width is read from ResolutionBox and rounded to single precision
            ' by CSng before widening back to Double. Other chart kinds keep 1.0, which they do
            ' not use.
            resolution = CSng(TextBoxToDouble(ResolutionBox.Text))
        End If
        For i = 0 To seriesObj.Points.Count - 1 Step 1
            chartPointObj = seriesObj.Points(i)
            If (ChartType = "Histogram") Then
                ' Each histogram point is written as the bin it covers, centred on its argument.
                ' For example, argument 10 with resolution 2 gives "9 - 11 , count".
                sw.WriteLine((CType(chartPointObj.Argument, Double) - resolution / 2).ToString(culture_enUS) + " - " + (CType(chartPointObj.Argument, Double) + resolution / 2).ToString(culture_enUS) + " , " + chartPointObj.Values(0).ToString(culture_enUS))
            Else
                sw.WriteLine(CType(chartPointObj.Argument, Double).ToString(culture_enUS) + " , " + chartPointObj.Values(0).ToString(culture_enUS))
            End If

        Next
        sw.Close()

    End Sub

    ''' <summary>
    ''' Maps a series display name to the short token used in export file names. A name that is not
    ''' listed keeps the initial value, so matching is exact and case-sensitive.
    ''' </summary>
    Private Function convertSeriesName(name As String) As String
        Dim LinkChar As String

        LinkChar = "aaa"

        Select Case name
            Case "TX Gain"
                LinkChar = "TXGain"
            Case "RX Gain"
                LinkChar = "RXGain"
            Case "TX Angle"
                LinkChar = "TXAngle"
            Case "RX Angle"
                LinkChar = "RXAngle"
            Case "Elevation"
                LinkChar = "Elevation"
            Case "Not active Link"
                LinkChar = "Discarded"
            Case "Active Link"
                LinkChar = "Elevation"
            Case "Space Loss"
                LinkChar = "FSL"
            Case "Received Power"
                LinkChar = "RXPower"
            Case "Received Carrier Power"
                LinkChar = "RXPowerC"
            Case "Received Data Power"
                LinkChar = "RXPowerD"
            Case "Range"
                LinkChar = "Range"
            Case "Doppler"
                LinkChar = "Doppler"
            Case "Carrier Fraction"
                LinkChar = "Cfrac"
            Case "Data Fraction"
                LinkChar = "Dfrac"
            Case "Transmitter X"
                LinkChar = "TransmX"
            Case "Transmitter Y"
                LinkChar = "TransmY"
            Case "Transmitter Z"
                LinkChar = "TransmZ"
            Case "Receiver X"
                LinkChar = "ReceivX"
            Case "Receiver Y"
                LinkChar = "ReceivY"
            Case "Receiver Z"
                LinkChar = "ReceivZ"
            Case "PFD"
                LinkChar = "PFD"
            Case "PFD Excess"
                LinkChar = "PFDExcess"
        End Select

        Return LinkChar

    End Function

    ''' <summary>
    ''' Builds the base name for the image export from the setup name, a link label, ParameterToShow
    ''' and a chart-kind suffix.
    ''' </summary>
    Private Function getFilename() As String
        Dim LinkChar As String

        ' If ChartType matches none of the three kinds, the function returns this initial value.
        getFilename = "aa"

        LinkChar = ""
        If LinkObj.LinkType = "VTVR" Then LinkChar = "VTVR"
        ' The interferer index goes between IT and the receiver letters only when there is more
        ' than one interferer. For example, LinkIndex 0 with ITIR gives "IT1IR"; with a single
        ' interferer the plain link type is used.
        If (SimulationObj.SystemObj.NumberofInterferer > 1) Then
            If (LinkObj.LinkType = "ITIR") Then LinkChar = "IT" + (LinkIndex + 1).ToString + "IR"
            If (LinkObj.LinkType = "ITVR") Then LinkChar = "IT" + (LinkIndex + 1).ToString + "VR"
        Else
            If (LinkObj.LinkType = "ITIR") Then LinkChar = LinkObj.LinkType
            If (LinkObj.LinkType = "ITVR") Then LinkChar = LinkObj.LinkType
        End If
        If (ChartType = "Values") Then
            getFilename = SimulationObj.SetupName + "_" + LinkChar + "_" + ParameterToShow + "_" + "TS"
        End If
        If (ChartType = "CDF") Then getFilename = SimulationObj.SetupName + "_" + LinkChar + "_" + ParameterToShow + "_" + "CDF"
        If (ChartType = "Histogram") Then getFilename = SimulationObj.SetupName + "_" + LinkChar + "_" + ParameterToShow + "_" + "Hist"


    End Function


End Class
