' Binds a panel of four range text boxes to a chart's X and Y axis limits. InitPlotRange must run
' first: it stores the chart and sets the number formats, and every other method does nothing
' until it has run. Leaving any box applies all four typed values as fixed axis limits. The auto
' button fits X to 0..Max and Y to the data, copies the result back into the boxes, then spaces
' the X grid from SimStep.
Imports DevExpress.XtraCharts

Public Class PlotRangeVertical
    Private isInitialized As Boolean = False
    Private ChartObj As ChartControl
    Public YMax As Double = 0
    Public YMin As Double = 0
    ''' <summary>
    ''' Upper X limit used by AutoRange; the lower limit is always 0.
    ''' </summary>
    Public Max As Double = 0
    ''' <summary>
    ''' Step size of the X grid; setGrid only places grid lines at multiples of it.
    ''' </summary>
    Public SimStep As Double = 1
    Public Sub InitPlotRange(ByRef chart As ChartControl)
        ChartObj = chart

        SetFormat(X1, "#######0.000####")
        SetFormat(X2, "#######0.000####")
        SetFormat(Y1, "#######0.000####")
        SetFormat(Y2, "#######0.000####")

        isInitialized = True
    End Sub


    Public Sub AutoRange()
        Dim Diagram As XYDiagram = ChartObj.Diagram
        If isInitialized And Diagram IsNot Nothing Then
            ' Side margins are turned off so the X axis ends exactly at 0 and Max.
            Diagram.AxisX.WholeRange.AutoSideMargins = False
            Diagram.AxisX.WholeRange.SideMarginsValue = 0
            Diagram.AxisX.WholeRange.SetMinMaxValues(0, Max)
            Diagram.AxisX.VisualRange.SetMinMaxValues(0, Max)

            Diagram.AxisY.WholeRange.AutoSideMargins = True
            Diagram.AxisY.VisualRange.AutoSideMargins = True

            Diagram.AxisY.WholeRange.Auto = True
            Diagram.AxisY.VisualRange.Auto = True

        End If

    End Sub
    Private Sub SetRange()
        Dim Diagram As XYDiagram = ChartObj.Diagram
        If isInitialized And Diagram IsNot Nothing Then

            Dim X1d As Double = TextBoxToDouble(X1.Text)
            Dim X2d As Double = TextBoxToDouble(X2.Text)
            Dim Y1d As Double = TextBoxToDouble(Y1.Text)
            Dim Y2d As Double = TextBoxToDouble(Y2.Text)

            Diagram.AxisX.WholeRange.AutoSideMargins = False
            Diagram.AxisX.WholeRange.SideMarginsValue = 0
            
            Diagram.AxisX.VisualRange.AutoSideMargins = False
            Diagram.AxisX.VisualRange.SideMarginsValue = 0

            ' With Auto off, later data changes do not replace the typed limits.
            Diagram.AxisX.WholeRange.Auto = False

            Diagram.AxisX.WholeRange.SetMinMaxValues(X1d, X2d)
            Diagram.AxisX.VisualRange.SetMinMaxValues(X1d, X2d)

            Diagram.AxisY.WholeRange.AutoSideMargins = False
            Diagram.AxisY.WholeRange.SideMarginsValue = 0

            Diagram.AxisY.VisualRange.AutoSideMargins = False
            Diagram.AxisY.VisualRange.SideMarginsValue = 0

            Diagram.AxisY.WholeRange.Auto = False


            Diagram.AxisY.WholeRange.SetMinMaxValues(Y1d, Y2d)
            Diagram.AxisY.VisualRange.SetMinMaxValues(Y1d, Y2d)

        End If
    End Sub

    Private Sub AutoRangeBtn_Click(sender As Object, e As EventArgs) Handles AutoRangeBtn.Click
        AutoRange()
        ' Runs after AutoRange so the boxes show the range it just applied, and before setGrid so
        ' the grid uses that range.
        GetValues()
        setGrid()
    End Sub
    Private Sub textbox_Leave(sender As Object, e As EventArgs) Handles X1.Leave, X2.Leave, Y1.Leave, Y2.Leave
        SetRange()
        setGrid()
    End Sub
    Public Sub GetValues()
        Dim Diagram As XYDiagram = ChartObj.Diagram

        If isInitialized And Diagram IsNot Nothing Then
            ' A bound that is Nothing leaves its box unchanged.
            If Diagram.AxisX.WholeRange.MinValue IsNot Nothing Then X1.Text = Diagram.AxisX.WholeRange.MinValue.ToString
            If Diagram.AxisX.WholeRange.MaxValue IsNot Nothing Then X2.Text = Diagram.AxisX.WholeRange.MaxValue.ToString
            If Diagram.AxisY.WholeRange.MinValue IsNot Nothing Then Y1.Text = Diagram.AxisY.WholeRange.MinValue.ToString
            If Diagram.AxisY.WholeRange.MaxValue IsNot Nothing Then Y2.Text = Diagram.AxisY.WholeRange.MaxValue.ToString

        End If
    End Sub

    Public Sub setGrid()
        Dim Diagram As XYDiagram = ChartObj.Diagram
        Try
            If isInitialized And Diagram IsNot Nothing Then
                Dim NR_Step As Double = ((CDbl(Diagram.AxisX.WholeRange.MaxValue) - CDbl(Diagram.AxisX.WholeRange.MinValue)) / SimStep)
                ' Gives fewer than 22 grid intervals; e.g. range 0..100 with SimStep 1 gives
                ' NR_Step 100, Floor(100/22)+1 = 5, so lines every 5 units, 20 intervals.
                Diagram.AxisX.NumericScaleOptions.CustomGridAlignment = SimStep * (Math.Floor(NR_Step / 22) + 1)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
