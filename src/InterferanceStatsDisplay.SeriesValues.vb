' Turns one selected simulation result into points on the DevExpress chart as a time history, a
' histogram or a CDF, and sets the titles and crosshair text to match. UpdateSeriesValues picks
' the data list and the X start from ChartType, InterferenceType and ParameterToShow, then hands
' them to one of three point builders. The fields isAggregated, isSubset, StartDay and EndDay are
' set in the "Values" branch and read by UpdateTimeSeriesValues, so that branch must run before
' it. The three builders only append to SeriesObj.Points. UpdateAxisTitle relies on getParameter
' and getUnitMeasure for its labels.
Imports DevExpress.XtraCharts
Partial Public Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the crosshair patterns, axis titles and chart title from ChartType and ProbabilityType.
    ''' Later assignments override earlier ones, so the order of the If lines decides the final
    ''' text.
    ''' </summary>
    Private Sub UpdateAxisTitle()
        Dim diagram As XYDiagram
        diagram = Chart.Diagram
        Dim CrosshariLabel As String = ""
        Dim ChartTitle As String = ""

        'crosshair pattern depend from parameter to show (io, no/io, etc..)
        CrosshariLabel = getParameter() + ": {A:  ###0.00 " + getUnitMeasure() + "}"
        If ChartType = "Values" Then SeriesObj.CrosshairLabelPattern = getParameter() + " : {V: ###0.00 " + getUnitMeasure() + "}"
        If ChartType <> "Values" And ProbabilityType = "Absolute" Then SeriesObj.CrosshairLabelPattern = "Occurrancies: {V}"
        If ChartType = "Histogram" And ProbabilityType <> "Absolute" Then SeriesObj.CrosshairLabelPattern = "Probability: {V:##0.0000  \%}"
        ' This line comes after the "Absolute" line, so a CDF always shows the probability
        ' pattern, with more decimals than the histogram, even when ProbabilityType is "Absolute".
        If ChartType = "CDF" Then SeriesObj.CrosshairLabelPattern = "Probability: {V:##0.0000### \%}"

        'X and Y axis title
        If ChartType <> "Values" Then DirectCast(diagram.AxisX, Axis2D).Title.Text = getUnitMeasure()
        ' For a time history the parameter sits on Y, while histogram and CDF charts put it on X;
        ' the other axis gets its title in the block below.
        If ChartType = "Values" Then DirectCast(diagram.AxisY, Axis2D).Title.Text = getUnitMeasure()

        'Chart title
        If ChartType = "Values" Then ChartTitle = getParameter() + " History"
        If ChartType = "Histogram" And ProbabilityType = "Absolute" Then ChartTitle = getParameter() + " Histogram"
        If ChartType = "Histogram" And ProbabilityType = "Total" Then ChartTitle = getParameter() + " Probability wrt Total Simulation Time"
        If ChartType = "Histogram" And ProbabilityType = "Contact" Then ChartTitle = getParameter() + " Probability wrt Contact Time"
        If ChartType = "CDF" And ProbabilityType = "Total" Then ChartTitle = getParameter() + " Cumulative Probability wrt Total Simulation Time"
        If ChartType = "CDF" And ProbabilityType = "Contact" Then ChartTitle = getParameter() + " Cumulative Probability wrt Contact Time"

        'Set crosshair text and chart title
        If ChartType = "Values" Then
            ' Time history X values are in days because UpdateTimeSeriesValues divides seconds by
            ' 86400.
            CrosshariLabel = "Time: {A:#####0.000 day}"
            DirectCast(diagram.AxisX, Axis2D).Title.Text = "Time [day]"
        ElseIf ChartType = "Histogram" Then
            If ProbabilityType = "Absolute" Then DirectCast(diagram.AxisY, Axis2D).Title.Text = "Occurrances"
            If ProbabilityType = "Total" Then DirectCast(diagram.AxisY, Axis2D).Title.Text = "Probability [%]"
            If ProbabilityType = "Contact" Then DirectCast(diagram.AxisY, Axis2D).Title.Text = "Probability [%]"
        ElseIf ChartType = "CDF" Then
            DirectCast(diagram.AxisY, Axis2D).Title.Text = "Probability [%]"
        End If

        ' Chart.Titles(0) must already exist; the title stays empty for any
        ' ChartType/ProbabilityType pair not matched above.
        Chart.CrosshairOptions.GroupHeaderPattern = CrosshariLabel
        Chart.Titles(0).Text = ChartTitle
    End Sub


    ''' <summary>
    ''' Returns the time of each sample whose link status is 2 or higher, as index times
    ''' SimulationStep; other samples are skipped. For example, statuses [0,2,3,1] with a step of 10
    ''' give [10,20]. The result is paired by index with the selected result lists in
    ''' UpdateTimeSeriesValues.
    ''' </summary>
    Private Function getTransmissionTime(LinkStatus As List(Of Byte)) As List(Of Single)
        Dim ListObj As New List(Of Single)
        For i = 0 To LinkStatus.Count - 1
            If LinkStatus(i) >= 2 Then
                ListObj.Add(i * CSng(SimulationObj.SimulationStep))
            End If
        Next
        Return ListObj
    End Function
    ''' <summary>
    ''' Rebuilds the series data for the current ChartType, setting axis scale and aggregation
    ''' first. Each branch chooses the Y list (Absolute values or Margin values) and, for histogram
    ''' and CDF, the X origin, then calls the matching builder.
    ''' </summary>
    Private Sub UpdateSeriesValues()
        Dim diagram As XYDiagram
        diagram = Chart.Diagram

        ' BinSize and BinNumber only matter for histogram and CDF, where both come from
        ' ResolutionBox and SelectedResults.xRange.
        Dim BinSize As Single = 1.0
        Dim BinNumber As Integer
        Dim startX As Single
        Dim ArrayX As New List(Of Single)
        Dim Arrayy As New List(Of Single)

        LabelUnderChart.Text = ""
        If ChartType = "Values" Then 'appago gli eventi del vlink
            diagram.AxisY.Logarithmic = False
            diagram.AxisY.GridLines.MinorVisible = False
            ArrayX = getTransmissionTime(SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus)

            ' The shared flags are reset on every redraw so a choice made in an earlier dialog
            ' does not carry over to a smaller series.
            isAggregated = False
            isSubset = False
            StartDay = 0
            EndDay = CInt(SimulationObj.SimulationDuration)
            ' Above 75000 points the user is asked how to reduce them: DialogResult.Yes turns on
            ' chart aggregation, and OK restricts the plot to the StartDay–EndDay window typed in
            ' the dialog. Any other result plots everything.
            If ArrayX.Count > 75000 Then
                Dim PopUpAggregationObj As New PopUpAggregation
                PopUpAggregationObj.EndDay.Text = SimulationObj.SimulationDuration.ToString
                PopUpAggregationObj.ShowDialog()
                If PopUpAggregationObj.DialogResult = DialogResult.Yes Then
                    isAggregated = True
                End If
                If PopUpAggregationObj.DialogResult = DialogResult.OK Then
                    isSubset = True
                    StartDay = TextBoxToDouble(PopUpAggregationObj.StartDay.Text)
                    EndDay = TextBoxToDouble(PopUpAggregationObj.EndDay.Text)
                End If
                PopUpAggregationObj.Dispose()
            End If

            If isAggregated = True Then
                ' With a simulation step above 1 the X scale is set manually with a custom measure
                ' unit of 0.1; otherwise the chart picks the scale.
                If SimulationObj.SimulationStep > 1.0 Then
                    diagram.AxisX.NumericScaleOptions.ScaleMode = ScaleMode.Manual
                    diagram.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Custom
                    diagram.AxisX.NumericScaleOptions.CustomMeasureUnit = 0.1
                Else
                    diagram.AxisX.NumericScaleOptions.ScaleMode = ScaleMode.Automatic
                End If
                ' Io is aggregated by its maximum and every other parameter by its minimum.
                If ParameterToShow = "Io" Then
                    diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Maximum
                    LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Maximum."
                Else
                    diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Minimum
                    LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Minimum."
                End If
            Else
                diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.None
                diagram.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones
            End If

            '----- res absolute - margin value computing------
            If InterferenceType = "Absolute" Then
                ' Absolute Io is shifted by ReferenceBW - 30. For example, ReferenceBW 40 adds 10
                ' to every value. The other parameters are plotted as stored.
                If ParameterToShow = "Io" Then Arrayy = ListAddValue(SelectedResults.IoList, ReferenceBW - 30.0F)
                If ParameterToShow = "No/Io" Then Arrayy = SelectedResults.NoIoList
                If ParameterToShow = "C/I" Then Arrayy = SelectedResults.CIList
                If ParameterToShow = "Es/(No+Io)" Then Arrayy = SelectedResults.EsNoIoList
                If ParameterToShow = "Ca/(N+I)" Then Arrayy = SelectedResults.CaNIList
            ElseIf InterferenceType = "Margin" Then
                ' The Io margin is IoCrit minus Io, because the values are negated and then
                ' -IoCrit is subtracted. For example, Io -120 with IoCrit -110 gives 120 - 110 =
                ' 10. The other margins are value minus Criterion(0..3), in the order No/Io, C/I,
                ' Es/(No+Io), Ca/(N+I).
                If ParameterToShow = "Io" Then Arrayy = ListMargin(ListReverse(SelectedResults.IoList), -SelectedResults.IoCrit)
                If ParameterToShow = "No/Io" Then Arrayy = ListMargin(SelectedResults.NoIoList, SelectedResults.Criterion(0))
                If ParameterToShow = "C/I" Then Arrayy = ListMargin(SelectedResults.CIList, SelectedResults.Criterion(1))
                If ParameterToShow = "Es/(No+Io)" Then Arrayy = ListMargin(SelectedResults.EsNoIoList, SelectedResults.Criterion(2))
                If ParameterToShow = "Ca/(N+I)" Then Arrayy = ListMargin(SelectedResults.CaNIList, SelectedResults.Criterion(3))
            End If
            UpdateTimeSeriesValues(ArrayX, Arrayy)
        End If
        If ChartType = "CDF" Then 'CDF
            ' The CDF uses a logarithmic Y axis with 8 minor gridlines, which is why
            ' UpdateCDFSeriesValues never plots a zero.
            diagram.AxisY.Logarithmic = True
            diagram.AxisY.GridLines.MinorVisible = True
            diagram.AxisY.MinorCount = 8
            diagram.AxisX.NumericScaleOptions.ScaleMode = ScaleMode.Continuous
            diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.None
            BinSize = TextBoxToDouble(ResolutionBox.Text)
            ' The Single quotient is rounded to the nearest Integer. For example, xRange 50 and
            ' BinSize 0.3 give 166.67, so 167 bins.
            BinNumber = SelectedResults.xRange / BinSize
            '' le osservazioni vengono classificate all'inizio del sampling, ma una era ripetuta per ogni indice del campionamento
            If InterferenceType = "Absolute" Then
                If ParameterToShow = "Io" Then
                    ' The X origin gets the same ReferenceBW - 30 shift as the Io values, so the
                    ' bins stay aligned with the shifted data.
                    startX = SelectedResults.getStartX("Io", False) + (ReferenceBW - 30.0F)
                    Arrayy = ListAddValue(SelectedResults.IoList, ReferenceBW - 30.0F)
                End If
                If ParameterToShow = "No/Io" Then
                    startX = SelectedResults.getStartX("NoIo", False)
                    Arrayy = SelectedResults.NoIoList
                End If
                If ParameterToShow = "C/I" Then
                    startX = SelectedResults.getStartX("CI", False)
                    Arrayy = SelectedResults.CIList
                End If
                If ParameterToShow = "Es/(No+Io)" Then
                    startX = SelectedResults.getStartX("EsNoIo", False)
                    Arrayy = SelectedResults.EsNoIoList
                End If
                If ParameterToShow = "Ca/(N+I)" Then
                    startX = SelectedResults.getStartX("CaNI", False)
                    Arrayy = SelectedResults.CaNIList
                End If
            Else 'Margin
                If ParameterToShow = "Io" Then
                    ' Margin mode asks getStartX for the margin-based origin by passing True; the
                    ' key strings "NoIo", "CI", "EsNoIo" and "CaNI" differ from the
                    ' ParameterToShow labels.
                    startX = SelectedResults.getStartX("Io", True)
                    Arrayy = ListMargin(ListReverse(SelectedResults.IoList), -SelectedResults.IoCrit)
                End If
                If ParameterToShow = "No/Io" Then
                    startX = SelectedResults.getStartX("NoIo", True)
                    Arrayy = ListMargin(SelectedResults.NoIoList, SelectedResults.Criterion(0))
                End If
                If ParameterToShow = "C/I" Then
                    startX = SelectedResults.getStartX("CI", True)
                    Arrayy = ListMargin(SelectedResults.CIList, SelectedResults.Criterion(1))
                End If
                If ParameterToShow = "Es/(No+Io)" Then
                    startX = SelectedResults.getStartX("EsNoIo", True)
                    Arrayy = ListMargin(SelectedResults.EsNoIoList, SelectedResults.Criterion(2))
                End If
                If ParameterToShow = "Ca/(N+I)" Then
                    startX = SelectedResults.getStartX("CaNI", True)
                    Arrayy = ListMargin(SelectedResults.CaNIList, SelectedResults.Criterion(3))
                End If
            End If
            UpdateCDFSeriesValues(Arrayy, BinSize, BinNumber, startX)
        End If
        ' The histogram uses the same X bins and data selection as the CDF, but on a linear Y
        ' axis.
        If ChartType = "Histogram" Then  'cdf e hist sulle stesse x - res absolute - margin value computing------
            diagram.AxisY.Logarithmic = False
            diagram.AxisY.GridLines.MinorVisible = False
            diagram.AxisX.NumericScaleOptions.ScaleMode = ScaleMode.Continuous
            diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.None
            BinSize = TextBoxToDouble(ResolutionBox.Text)
            BinNumber = SelectedResults.xRange / BinSize
            If InterferenceType = "Absolute" Then
                If ParameterToShow = "Io" Then
                    startX = SelectedResults.getStartX("Io", False) + (ReferenceBW - 30.0F)
                    Arrayy = ListAddValue(SelectedResults.IoList, ReferenceBW - 30.0F)
                End If
                If ParameterToShow = "No/Io" Then
                    startX = SelectedResults.getStartX("NoIo", False)
                    Arrayy = SelectedResults.NoIoList
                End If
                If ParameterToShow = "C/I" Then
                    startX = SelectedResults.getStartX("CI", False)
                    Arrayy = SelectedResults.CIList
                End If
                If ParameterToShow = "Es/(No+Io)" Then
                    startX = SelectedResults.getStartX("EsNoIo", False)
                    Arrayy = SelectedResults.EsNoIoList
                End If
                If ParameterToShow = "Ca/(N+I)" Then
                    startX = SelectedResults.getStartX("CaNI", False)
                    Arrayy = SelectedResults.CaNIList
                End If
            Else 'Margin
                If ParameterToShow = "Io" Then
                    startX = SelectedResults.getStartX("Io", True)
                    Arrayy = ListMargin(ListReverse(SelectedResults.IoList), -SelectedResults.IoCrit)
                End If
                If ParameterToShow = "No/Io" Then
                    startX = SelectedResults.getStartX("NoIo", True)
                    Arrayy = ListMargin(SelectedResults.NoIoList, SelectedResults.Criterion(0))
                End If
                If ParameterToShow = "C/I" Then
                    startX = SelectedResults.getStartX("CI", True)
                    Arrayy = ListMargin(SelectedResults.CIList, SelectedResults.Criterion(1))
                End If
                If ParameterToShow = "Es/(No+Io)" Then
                    startX = SelectedResults.getStartX("EsNoIo", True)
                    Arrayy = ListMargin(SelectedResults.EsNoIoList, SelectedResults.Criterion(2))
                End If
                If ParameterToShow = "Ca/(N+I)" Then
                    startX = SelectedResults.getStartX("CaNI", True)
                    Arrayy = ListMargin(SelectedResults.CaNIList, SelectedResults.Criterion(3))
                End If
            End If
            UpdateHISTSeriesValues(Arrayy, BinSize, BinNumber, startX)
        End If
    End Sub

    ''' <summary>
    ''' Adds one point per index only when both lists have the same length; otherwise nothing is
    ''' added. X is converted from seconds to days.
    ''' </summary>
    Private Sub UpdateTimeSeriesValues(ByVal arrayx As List(Of Single), ByVal arrayy As List(Of Single))
        ' A window that is reversed, starts before day 0 or ends after the simulation duration
        ' disables the subset, so every point is plotted instead.
        If StartDay > EndDay Then isSubset = False
        If StartDay < 0 Then isSubset = False
        If EndDay > SimulationObj.SimulationDuration Then isSubset = False
        If arrayx.Count = arrayy.Count Then
            Dim NewPoint As SeriesPoint
            For i = 0 To arrayx.Count - 1
                NewPoint = New SeriesPoint(arrayx(i) / (86400), arrayy(i)) 'da secondi a giorni
                If isSubset = True Then
                    If arrayx(i) / (86400) >= StartDay And arrayx(i) / (86400) <= EndDay Then
                        ' Only Y values strictly between -300 and 180 are plotted; values outside
                        ' that range are skipped in both modes.
                        If arrayy(i) > -300.0 And arrayy(i) < 180.0 Then
                            SeriesObj.Points.Add(NewPoint)
                        End If
                    End If
                Else
                    If arrayy(i) > -300.0 And arrayy(i) < 180.0 Then
                        SeriesObj.Points.Add(NewPoint)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Fills binNumber CDF points from GenerateCDF and plots them in percent. It needs more than
    ''' one bin, a positive bin size and more than one raw value; otherwise nothing is added.
    ''' </summary>
    Private Sub UpdateCDFSeriesValues(ByVal rawData As List(Of Single), ByVal binsize As Single, ByVal binNumber As Integer, ByVal startX As Single)
        If binNumber > 1 And binsize > 0.0 Then
            Dim CDFx(1) As Single
            Dim CDFy(1) As Single
            ' ReDim sizes the arrays to exactly binNumber elements, indices 0 to binNumber-1,
            ' replacing the two-element arrays declared above.
            ReDim CDFx(binNumber - 1)
            ReDim CDFy(binNumber - 1) 'y assume x la probabilità
            If rawData.Count > 1 Then
                If ProbabilityType = "Total" Then
                    ' The normaliser is NumberOfStep for "Total" and VTVRContact for "Contact".
                    ' Absolute Io passes False as the last GenerateCDF argument, and every other
                    ' case passes True.
                    If ParameterToShow = "Io" And InterferenceType = "Absolute" Then 'io accumulo le 1/2 osservazioni, non so quante sono
                        GenerateCDF(rawData, CDFx, CDFy, binsize, binNumber, startX, SimulationObj.NumberOfStep, False)
                    Else
                        GenerateCDF(rawData, CDFx, CDFy, binsize, binNumber, startX, SimulationObj.NumberOfStep, True)
                    End If
                ElseIf ProbabilityType = "Contact" Then 'solo con significative di probabilità
                    If ParameterToShow = "Io" And InterferenceType = "Absolute" Then 'io accumulo le 1/2 osservazioni, non so quante sono
                        GenerateCDF(rawData, CDFx, CDFy, binsize, binNumber, startX, SelectedResults.VTVRContact, False)
                    Else
                        GenerateCDF(rawData, CDFx, CDFy, binsize, binNumber, startX, SelectedResults.VTVRContact, True)
                    End If
                End If

                For i = 0 To CDFy.Count - 1
                    Dim newpoint As SeriesPoint
                    ' Zero or negative probabilities are replaced by 1e-14 because the logarithmic
                    ' Y axis cannot plot zero; positive values are scaled to percent.
                    If CDFy(i) > 0 Then
                        newpoint = New SeriesPoint(CDFx(i), CDFy(i) * 100.0F) 'plot in %
                    Else
                        newpoint = New SeriesPoint(CDFx(i), 0.00000000000001) 'plot in %
                    End If
                    SeriesObj.Points.Add(newpoint)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds histogram bars from GenerateHistogram counts, either normalised to a percentage or
    ''' left as raw occurrences. It has the same bin and data-size preconditions as the CDF builder.
    ''' </summary>
    Private Sub UpdateHISTSeriesValues(ByVal rawData As List(Of Single), ByVal binsize As Single, ByVal binNumber As Integer, ByVal startX As Single)
        If binNumber > 1 And binsize > 0.0 Then
            Dim HISTx(1) As Single
            Dim HISTy(1) As Single
            ReDim HISTx(binNumber - 1)
            ReDim HISTy(binNumber - 1) 'y contiene la probabilità
            Dim newpoint As SeriesPoint
            If rawData.Count > 1 Then
                GenerateHistogram(rawData, HISTx, HISTy, binsize, binNumber, startX)
                If ProbabilityType = "Total" Then
                    For i = 0 To HISTy.Count - 1
                        ' The count becomes a percentage of all simulation steps. For example, 36
                        ' hits over 3600 steps gives 1%.
                        HISTy(i) = (HISTy(i) / SimulationObj.NumberOfStep) * 100.0F
                        ' Bins below 1e-6 are left out, which also drops every empty bin.
                        If HISTy(i) >= 0.000001 Then
                            newpoint = New SeriesPoint(HISTx(i), HISTy(i))
                            SeriesObj.Points.Add(newpoint)
                        End If
                    Next
                ElseIf ProbabilityType = "Contact" Then
                    For i = 0 To HISTy.Count - 1
                        ' The same percentage is taken over VTVRContact instead of the total step
                        ' count.
                        HISTy(i) = (HISTy(i) / SelectedResults.VTVRContact) * 100.0F
                        If HISTy(i) >= 0.000001 Then
                            newpoint = New SeriesPoint(HISTx(i), HISTy(i))
                            SeriesObj.Points.Add(newpoint)
                        End If
                    Next
                ElseIf ProbabilityType = "Absolute" Then
                    For i = 0 To HISTy.Count - 1
                        If HISTy(i) >= 0.000001 Then
                            newpoint = New SeriesPoint(HISTx(i), HISTy(i))
                            SeriesObj.Points.Add(newpoint)
                        End If
                    Next
                End If
            End If
            ' Setting the bar width to the bin size makes adjacent bars touch; other view types
            ' are left unchanged.
            Dim barSeriesView = TryCast(SeriesObj.View, BarSeriesView)
            If barSeriesView IsNot Nothing Then
                barSeriesView.BarWidth = binsize 'da settare pari al bin
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns a new list with each value negated, keeping the original order.
    ''' </summary>
    Private Function ListReverse(ByVal ListObj As List(Of Single)) As List(Of Single)
        Dim NewListObj As New List(Of Single)
        For i = 0 To ListObj.Count - 1
            NewListObj.Add(-ListObj(i))
        Next
        Return NewListObj
    End Function
    ''' <summary>
    ''' Returns a new list with CriticValue subtracted from each element.
    ''' </summary>
    Private Function ListMargin(ByVal ListObj As List(Of Single), ByVal CriticValue As Single) As List(Of Single)
        Dim NewListObj As New List(Of Single)
        For i = 0 To ListObj.Count - 1
            NewListObj.Add(ListObj(i) - CriticValue)
        Next
        Return NewListObj
    End Function
    ''' <summary>
    ''' When ValueToAdd is zero the input list itself is returned, not a copy, so the caller shares
    ''' it with SelectedResults.
    ''' </summary>
    Private Function ListAddValue(ByVal ListObj As List(Of Single), ByVal ValueToAdd As Single) As List(Of Single)
        Dim NewListObj As New List(Of Single)
        If ValueToAdd <> 0.0 Then
            For i = 0 To ListObj.Count - 1
                NewListObj.Add(ListObj(i) + ValueToAdd)
            Next
        Else
            NewListObj = ListObj
        End If
        Return NewListObj
    End Function

    ''' <summary>
    ''' Only plain "Io" takes its unit from the selected reference bandwidth. In Margin mode
    ''' getParameter returns "Io Margin", so the unit becomes "dB".
    ''' </summary>
    Private Function getUnitMeasure() As String
        Dim unitmeasure As String = ""
        If getParameter() = "Io" Then
            unitmeasure = getIoRefBW_unitmeasure(DisplayReferenceBW.SelectedIndex)
        Else
            unitmeasure = "dB"
        End If
        Return unitmeasure
    End Function
    ''' <summary>
    ''' In Margin mode " Margin" is appended, for example "C/I Margin", and this text feeds both the
    ''' titles and the unit lookup.
    ''' </summary>
    Private Function getParameter() As String
        Dim parameter As String = ParameterToShow
        If InterferenceType = "Margin" Then parameter = ParameterToShow + " Margin"
        Return parameter
    End Function
End Class
