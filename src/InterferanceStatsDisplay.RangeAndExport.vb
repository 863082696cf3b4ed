' Manages the interference statistics chart's axis ranges, its text and PNG export, printing, and
' the choice of which results set is drawn. AdjustChartScaleYAxis makes Y automatic for "Values"
' charts and, unless the user fixed the scale, pins X to StartDay..EndDay. It then calls
' GetValues, which copies the diagram's whole-range limits into the X1, X2, Y1 and Y2 text boxes.
' SetRange works the other way: it reads those boxes into fixed ranges and sets ManualScaleFlag,
' so later automatic adjustments leave X alone. getFilename builds the base name that both exports
' share, and the three range methods do nothing until isInitialized is set.
Imports System.IO
Imports DevExpress.XtraCharts


Partial Public Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub AdjustChartScaleYAxis()
        Dim Diagram As XYDiagram = Chart.Diagram

        If Not isInitialized Then Exit Sub
        If Diagram Is Nothing Then Exit Sub

        ' Only "Values" charts get automatic Y scaling here; for CDF and Histogram the ranges stay
        ' as they are, but the text boxes are still refreshed below.
        If ChartType = "Values" Then
            Diagram.AxisY.WholeRange.AutoSideMargins = True
            Diagram.AxisY.VisualRange.AutoSideMargins = True
            'adjust x whole range to avoid to show 0 values
            Diagram.AxisY.WholeRange.Auto = True

            ' ManualScaleFlag is set by SetRange, so once the user applies a range the X limits
            ' typed in survive later calls to this method.
            If Not ManualScaleFlag Then
                Diagram.AxisX.WholeRange.AutoSideMargins = True
                Diagram.AxisX.VisualRange.AutoSideMargins = True

                ' The whole X range is fixed to StartDay..EndDay while the visual range stays
                ' automatic, so the view is bounded by the simulation days.
                Diagram.AxisX.WholeRange.Auto = False
                Diagram.AxisX.VisualRange.Auto = True

                Diagram.AxisX.WholeRange.MinValue = StartDay
                Diagram.AxisX.WholeRange.MaxValue = EndDay
            End If

        End If

        ' This runs for every chart type, so the range boxes always reflect the diagram after any
        ' adjustment.
        GetValues()

    End Sub 'AdjustChartScaleYAxis
    ''' <summary>
    ''' Copies the current whole-range limits into the four range boxes; a limit that is Nothing
    ''' leaves that box's previous text unchanged.
    ''' </summary>
    Private Sub GetValues()
        Dim Diagram As XYDiagram = Chart.Diagram
        If Not isInitialized Then Exit Sub
        If Diagram Is Nothing Then Exit Sub


        If Diagram.AxisX.WholeRange.MinValue IsNot Nothing Then
            X1.Text = Diagram.AxisX.WholeRange.MinValue.ToString
        End If

        If Diagram.AxisX.WholeRange.MaxValue IsNot Nothing Then
            X2.Text = Diagram.AxisX.WholeRange.MaxValue.ToString
        End If

        If Diagram.AxisY.WholeRange.MinValue IsNot Nothing Then
            Y1.Text = Diagram.AxisY.WholeRange.MinValue.ToString
        End If

        ' Double.ToString writes 1E-05 and 1E-06 in exponential form, so for CDF charts Y1 is
        ' replaced by fixed decimal text when YcdfMin exactly equals one of the three listed
        ' powers of ten; other values keep the axis text.
        If ChartType = "CDF" Then
            If YcdfMin = 10 ^ -4 Then
                Y1.Text = "0.0001"
            End If

            If YcdfMin = 10 ^ -5 Then
                Y1.Text = "0.00001"
            End If

            If YcdfMin = 10 ^ -6 Then
                Y1.Text = "0.000001"
            End If
        End If

        If Diagram.AxisY.WholeRange.MaxValue IsNot Nothing Then
            Y2.Text = Diagram.AxisY.WholeRange.MaxValue.ToString
        End If

    End Sub
    ''' <summary>
    ''' Applies the four range boxes as fixed axis limits; side margins are set to zero so the axes
    ''' start and end exactly at the values entered.
    ''' </summary>
    Private Sub SetRange()
        Dim Diagram As XYDiagram = Chart.Diagram
        If Not isInitialized Then Exit Sub
        If Diagram Is Nothing Then Exit Sub

        Dim XMIN As Double = TextBoxToDouble(X1.Text)
        Dim XMAX As Double = TextBoxToDouble(X2.Text)
        Dim YMIN As Double = TextBoxToDouble(Y1.Text)
        Dim YMAX As Double = TextBoxToDouble(Y2.Text)

        Diagram.AxisX.WholeRange.AutoSideMargins = False
        Diagram.AxisX.WholeRange.SideMarginsValue = 0
        Diagram.AxisX.VisualRange.AutoSideMargins = False
        Diagram.AxisX.VisualRange.SideMarginsValue = 0
        Diagram.AxisX.WholeRange.Auto = False
        Diagram.AxisX.WholeRange.MaxValue = XMAX
        Diagram.AxisX.WholeRange.MinValue = XMIN

        Diagram.AxisY.WholeRange.AutoSideMargins = False
        Diagram.AxisY.WholeRange.SideMarginsValue = 0
        Diagram.AxisY.VisualRange.AutoSideMargins = False
        Diagram.AxisY.VisualRange.SideMarginsValue = 0
        Diagram.AxisY.WholeRange.Auto = False
        Diagram.AxisY.WholeRange.MaxValue = YMAX
        Diagram.AxisY.WholeRange.MinValue = YMIN

        ' Marks the scale as user-defined, which makes AdjustChartScaleYAxis skip its X range
        ' reset.
        ManualScaleFlag = True

    End Sub


    ''' <summary>
    ''' Any change of time series kind redraws the chart through DrawSeries.
    ''' </summary>
    Private Sub BOXTimeSeriesKind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BOXTimeSeriesKind.SelectedIndexChanged

        DrawSeries()

    End Sub

    ''' <summary>
    ''' Builds the export file name without a folder or extension, for example SetupName "S1",
    ''' ParameterToShow "I/N", InterferenceType "Margin", ChartType "CDF" and ProbabilityType
    ''' "Total" give "S1_IN_Margin_CDF_ST".
    ''' </summary>
    Private Function getFilename() As String

        ' If no chart and probability combination below matches,
        ' the name stays a single space.
        Dim FILENAME As String = " "

        ' Slash, plus and parentheses are removed from the parameter text so it can form part of a
        ' file name.
        Dim ParameterText As String = ParameterToShow
        ParameterText = ParameterText.Replace("/", "")
        ParameterText = ParameterText.Replace("+", "")
        ParameterText = ParameterText.Replace("(", "")
        ParameterText = ParameterText.Replace(")", "")

        If InterferenceType = "Margin" Then
            ParameterText = ParameterText & "_Margin"
        End If

        If ChartType = "Values" Then
            FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_TS"
        End If

        If ChartType = "CDF" Then
            If ProbabilityType = "Contact" Then
                FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_CDF_CT"
            End If

            If ProbabilityType = "Total" Then
                FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_CDF_ST"
            End If

            If ProbabilityType = "Absolute" Then
                FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_CDF"
            End If
        End If

        If ChartType = "Histogram" Then

            If ProbabilityType = "Contact" Then
                FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_Hist_CT"
            End If

            If ProbabilityType = "Total" Then
                FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_Hist_ST"
            End If

            If ProbabilityType = "Absolute" Then
                FILENAME = SimulationObj.SetupName + "_" + ParameterText + "_Hist"
            End If

        End If


        Return FILENAME
    End Function

    ''' <summary>
    ''' One handler serves three buttons and chooses the action by the sender's control Name, so
    ''' these case strings must match the designer names.
    ''' </summary>
    Private Sub ChartExportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click, ImageButton.Click, TXTButton.Click

        Dim ClickedButtonName As String

        ClickedButtonName = CType(sender, DevExpress.XtraEditors.SimpleButton).Name


        Select Case ClickedButtonName

            Case "TXTButton"      'export txt file
                Dim FILENAMEtxt As String = SimulationObj.OutputFolderPath & "\" & getFilename() & ".txt"

                ' StreamWriter opened with only a path replaces any existing file of the same
                ' name.
                Dim file As New StreamWriter(FILENAMEtxt)
                Dim binsize As Double = 1
                If ChartType = "Histogram" Then
                    ' For histograms each point is written as a bin interval centred on its
                    ' argument, for example argument 10 with bin size 2 gives "9 - 11 , value".
                    binsize = CType(TextBoxToDouble(ResolutionBox.Text), Single)
                End If
                For x As Integer = 0 To SeriesObj.Points.Count - 1
                    Dim SerieePoint As DevExpress.XtraCharts.SeriesPoint = SeriesObj.Points(x)
                    If ChartType = "Histogram" Then
                        ' All numbers use culture_enUS, so the file does not depend on the current
                        ' thread culture.
                        file.WriteLine((CType(SerieePoint.Argument, Double) - binsize / 2).ToString(culture_enUS) & " - " & (CType(SerieePoint.Argument, Double) + binsize / 2).ToString(culture_enUS) & " , " & SerieePoint.Values(0).ToString(culture_enUS))
                    Else
                        ' Other chart types write one "argument , value" pair per point.
                        file.WriteLine(CType(SerieePoint.Argument, Double).ToString(culture_enUS) & " , " & SerieePoint.Values(0).ToString(culture_enUS))
                    End If

                Next
                ' The file is closed before the popup lists it, so its contents are flushed by
                ' then.
                file.Close()

                Dim PopupObj As New MsgPopUp_ExportFile        'Variable che punta alla finestra "Popup.vb"
                PopupObj.addFile(FILENAMEtxt)
                PopupObj.ShowDialog()    'Apre la finestra PopUp e sospende l'esecuzione del Main
                PopupObj.Dispose()            'Disattiva il Popup.vb

            Case "ImageButton"
                'export image
                Dim FILENAMEpng As String = SimulationObj.OutputFolderPath & "\" & getFilename() & ".png"
                Try
                    ' The setup name is prefixed to the title of the object returned by
                    ' Chart.Clone; with no title, Titles(0) throws and the Catch ends the export
                    ' with a failure message.
                    ChartPNGobj.Chart = CType(Chart.Clone, ChartControl)
                    ChartPNGobj.Chart.Titles(0).Text = SimulationObj.SetupName & "   |   " & ChartPNGobj.Chart.Titles(0).Text

                    ' A false result from ExportInterferenceChart shows the same failure message
                    ' as an exception.
                    Dim export_result As Boolean = ChartPNGobj.ExportInterferenceChart(ChartType, FILENAMEpng)
                    If export_result = True Then
                        Dim PopupObj As New MsgPopUp_ExportFile        'Variable che punta alla finestra "Popup.vb"
                        PopupObj.addFile(FILENAMEpng)
                        PopupObj.ShowDialog()    'Apre la finestra PopUp e sospende l'esecuzione del Main
                        PopupObj.Dispose()            'Disattiva il Popup.vb
                    Else
                        Dim ExportFailedObj As New MsgPopUp("EXPORT FAILED!")
                        ExportFailedObj.ShowDialog()    'Apre la finestra PopUp e sospende l'esecuzione del Main
                        ExportFailedObj.Dispose()
                    End If
                Catch ex As Exception
                    Dim ExportFailedObj As New MsgPopUp("EXPORT FAILED!")
                    ExportFailedObj.ShowDialog()    'Apre la finestra PopUp e sospende l'esecuzione del Main
                    ExportFailedObj.Dispose()
                Finally
                End Try

            ' The ribbon print preview opens only when DevExpress reports that printing is
            ' available.
            Case "PrintButton"
                If Chart.IsPrintingAvailable = True Then
                    Chart.ShowRibbonPrintPreview()
                End If

        End Select

    End Sub
    ''' <summary>
    ''' ResultsInfoList is indexed like the combo items; Label(0) gives the kind of results and
    ''' Label(1) the index into the matching statistics list.
    ''' </summary>
    Private Sub ChooseLink_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChooseLink.SelectedIndexChanged

        ' Any failure, such as no selection or an index out of range, is swallowed, and in that
        ' case the chart is not redrawn.
        Try
            Dim Label() As String = ResultsInfoList.Item(ChooseLink.SelectedIndex)
            If Label(0) = "AGGREGATED" Then
                SelectedResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            End If

            If Label(0) = "SINGLELINK" Then
                SelectedResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(CType(Label(1), Integer))
            End If

            If Label(0) = "SUBSET" Then
                SelectedResults = SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(CType(Label(1), Integer))
            End If

            'selected link changed, i need recalculate statistics for the selected system
            DrawSeries()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same PNG export as the image button but without popups; any failure is ignored
    ''' and the caller is not told.
    ''' </summary>
    Public Sub ExportImageBG()
        Dim FILENAMEpng As String = SimulationObj.OutputFolderPath & "\" & getFilename() & ".png"
        Try
            ChartPNGobj.Chart = CType(Chart.Clone, ChartControl)
            ChartPNGobj.Chart.Titles(0).Text = SimulationObj.SetupName & "   |   " & ChartPNGobj.Chart.Titles(0).Text
            ChartPNGobj.ExportInterferenceChart(ChartType, FILENAMEpng)
        Catch ex As Exception

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Fills chart markers from the simulation's Io criteria, only when a CDF of "Io" is shown.
    ''' </summary>
    Private Sub SetIoCriterionBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetIoCriterionBtn.Click
        If ((ChartType = "CDF") And (ParameterToShow = "Io")) Then
            Try
                If SimulationObj.SimulationResults.IoCriterionList.Count > 0 Then
                    ' The reference bandwidth selection is set before the markers are filled.
                    setIoRefBW_combo(SimulationObj.SystemObj.ReferenceBW, DisplayReferenceBW)

                    For i As Integer = 0 To SimulationObj.SimulationResults.IoCriterionList.Count - 1
                        ' Each criteria entry holds a label at index 0, an input value at 1 and an
                        ' output value at 2, given as text and converted by getDBLfromTEXT.
                        Dim IoCriterion_Input As Double = getDBLfromTEXT(SimulationObj.SimulationResults.IoCriterionList.Item(i)(1))
                        Dim IoCriterion_Output As Double = getDBLfromTEXT(SimulationObj.SimulationResults.IoCriterionList.Item(i)(2))
                        ' Only the first two entries are used, for markers 1 and 2; any further
                        ' entries are read but not shown.
                        If i = 0 Then
                            MarkerFormObj.MarkerBtn1.Checked = True
                            MarkerFormObj.X1.Text = IoCriterion_Input.ToString
                            MarkerFormObj.Y1.Text = IoCriterion_Output.ToString
                            MarkerFormObj.Label1.Text = SimulationObj.SimulationResults.IoCriterionList.Item(i)(0)
                        End If

                        If i = 1 Then
                            MarkerFormObj.MarkerBtn2.Checked = True
                            MarkerFormObj.X2.Text = IoCriterion_Input.ToString
                            MarkerFormObj.Y2.Text = IoCriterion_Output.ToString
                            MarkerFormObj.Label2.Text = SimulationObj.SimulationResults.IoCriterionList.Item(i)(0)
                        End If
                    Next
                    ' The markers are redrawn once, after both have been set.
                    MarkerFormObj.UpdateMarker()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub MarkerPanel_Paint(sender As Object, e As PaintEventArgs) Handles MarkerPanel.Paint

    End Sub

End Class
