' Sets up the six chart series of the link statistics form for the current chart type and
' parameter. UpdateSeriesType sets the Y axis label pattern and the view of each series: dot or
' line for values, line for CDF, solid bars for histogram. It also passes number formats for X1,
' X2, Y1 and Y2 to SetFormat. UpdateSeriesVisibility hides every series and clears the
' SeriesNActive flags. It then names and activates series from ParameterToShow, ChartType, the
' selected link and the position flags, and chooses the legend marker mode.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls

Partial Public Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Each ChartType value is tested in its own If block against a literal string, so a value
    ''' other than "Values", "CDF" or "Histogram" leaves the axis, views and formats as they were.
    ''' </summary>
    Public Sub UpdateSeriesType()


        If ChartType = "Values" Then

            CType(Diagram.AxisY, Axis2D).Label.TextPattern = "{V:##0.0000}"

            ' BOXTimeSeriesKind must have a selected item here, because SelectedItem.ToString is
            ' called on it. A selection other than "Dot" or "Line" keeps each series' current
            ' view.
            If BOXTimeSeriesKind.SelectedItem.ToString = "Dot" Then
                SetDotStyle(Series1)
                SetDotStyle(Series2)
                SetDotStyle(Series3)
                SetDotStyle(Series4)
                SetDotStyle(Series5)
                SetDotStyle(Series6)
            ElseIf BOXTimeSeriesKind.SelectedItem.ToString = "Line" Then
                SetLineStyle(Series1)
                SetLineStyle(Series2)
                SetLineStyle(Series3)
                SetLineStyle(Series4)
                SetLineStyle(Series5)
                SetLineStyle(Series6)
            End If

            SetFormat(X1, "####0.0000")
            SetFormat(X2, "####0.0000")

            SetFormat(Y1, "######0.00")
            SetFormat(Y2, "######0.00")

        End If


        If ChartType = "CDF" Then

            ' The E1 format shows Y values in exponential form with one decimal, so 0.00012
            ' appears as 1.2E-004.
            CType(Diagram.AxisY, Axis2D).Label.TextPattern = "{V:E1}"

            Series1.ChangeView(ViewType.Line)
            Series2.ChangeView(ViewType.Line)
            Series3.ChangeView(ViewType.Line)
            Series4.ChangeView(ViewType.Line)
            Series5.ChangeView(ViewType.Line)
            Series6.ChangeView(ViewType.Line)


            SetFormat(X1, "######0.00")
            SetFormat(X2, "######0.00")

            ' As .NET custom formats, Y1 shows four to seven decimals (0.000012345 becomes
            ' 0.0000123), while Y2 stops at four (0.0000).
            SetFormat(Y1, "###0.0000###")
            SetFormat(Y2, "###0.0000")

        End If

        If ChartType = "Histogram" Then

            CType(Diagram.AxisY, Axis2D).Label.TextPattern = "{V:##0.0000}"

            Series1.ChangeView(ViewType.Bar)
            Series2.ChangeView(ViewType.Bar)
            Series3.ChangeView(ViewType.Bar)
            Series4.ChangeView(ViewType.Bar)
            Series5.ChangeView(ViewType.Bar)
            Series6.ChangeView(ViewType.Bar)

            ' These casts expect the views to be BarSeriesView with a FillStyle2D fill style, so
            ' they depend on the ChangeView(ViewType.Bar) calls above running first.
            CType(CType(Series1.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
            CType(CType(Series2.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
            CType(CType(Series3.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
            CType(CType(Series4.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
            CType(CType(Series5.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid
            CType(CType(Series6.View, BarSeriesView).FillStyle, FillStyle2D).FillMode = DevExpress.XtraCharts.FillMode.Solid

            SetFormat(X1, "######0.00")
            SetFormat(X2, "######0.00")

            SetFormat(Y1, "###0.0000##")
            SetFormat(Y2, "###0.0000##")

        End If

    End Sub


    ''' <summary>
    ''' Visibility is set through Chart.Series(0) to Chart.Series(5), paired with Series1Active to
    ''' Series6Active, while names are set through the Series1 to Series6 fields. Resetting
    ''' everything first means series from a previous parameter do not stay visible.
    ''' </summary>
    Public Sub UpdateSeriesVisibility()

        Series1Active = False
        Series2Active = False
        Series3Active = False
        Series4Active = False
        Series5Active = False
        Series6Active = False

        Chart.Series(0).Visible = False
        Chart.Series(1).Visible = False
        Chart.Series(2).Visible = False
        Chart.Series(3).Visible = False
        Chart.Series(4).Visible = False
        Chart.Series(5).Visible = False


        ' This Select only renames series. A series the chosen case does not name keeps its old
        ' name; for example, after Position, Series3 is still "Transmitter Z" under Gain, but it
        ' is hidden.
        Select Case ParameterToShow

            Case "Gain"
                Series1.Name = "TX Gain"
                Series2.Name = "RX Gain"

            Case "Angle"
                Series1.Name = "TX Angle"
                Series2.Name = "RX Angle"

            Case "Elevation"
                Series1.Name = "Elevation"

                ' Series 1 and 2 are relabeled as active and not active links only for a values
                ' chart on link index 0 when the VTVRLink ElevationDiscarded list is not empty.
                ' This matches the activation test in the second Select.
                If ChartType = "Values" AndAlso (ChooseLink.SelectedIndex = 0 And SimulationObj.SystemObj.VTVRLink.StatisticObj.ElevationDiscarded.Count <> 0) Then
                    Series2.Name = "Not active Link"
                    Series1.Name = "Active Link"
                End If

            Case "Space Loss"
                Series1.Name = "Space Loss"

            Case "Received Power"
                Series1.Name = "Received Power"

                If ChooseLink.SelectedIndex = 0 Then
                    Series2.Name = "Received Carrier Power"
                    Series3.Name = "Received Data Power"
                End If

            Case "Range"
                Series1.Name = "Range"

            Case "Doppler"
                Series1.Name = "Doppler"

            Case "Spectrum Fraction"
                Series1.Name = "Carrier Fraction"
                Series2.Name = "Data Fraction"

            Case "Position"
                Series1.Name = "Transmitter X"
                Series2.Name = "Transmitter Y"
                Series3.Name = "Transmitter Z"

                Series4.Name = "Receiver X"
                Series5.Name = "Receiver Y"
                Series6.Name = "Receiver Z"

            Case "PFD"
                Series1.Name = "PFD"
                Series2.Name = "PFD Excess"

        End Select


        ' The cases here must agree with the naming Select above, or a named series stays hidden
        ' or an unnamed one is shown.
        Select Case ParameterToShow

            Case "Gain"
                Series1Active = True
                Series2Active = True

            Case "Angle"
                Series1Active = True
                Series2Active = True

            Case "Elevation"
                Series1Active = True

                ' Unlike the naming test, this condition uses non-short-circuit And, so the
                ' ElevationDiscarded count is read whatever ChartType is.
                If ChartType = "Values" And ChooseLink.SelectedIndex = 0 And SimulationObj.SystemObj.VTVRLink.StatisticObj.ElevationDiscarded.Count <> 0 Then
                    Series2Active = True
                End If

            Case "Space Loss"
                Series1Active = True

            Case "Range"
                Series1Active = True

            Case "Doppler"
                Series1Active = True

            Case "Received Power"
                Series1Active = True

                ' The carrier and data power series are added only when link index 0 is selected.
                If ChooseLink.SelectedIndex = 0 Then
                    Series2Active = True
                    Series3Active = True
                End If

            Case "Spectrum Fraction"
                Series1Active = True
                Series2Active = True

            Case "Position"
                ' The TX and RX flags turn on series 1 to 3 and 4 to 6 separately. With both flags
                ' False, no series is visible.
                If PositionTXFlag = True Then
                    Series1Active = True
                    Series2Active = True
                    Series3Active = True
                End If

                If PositionRXFlag = True Then
                    Series4Active = True
                    Series5Active = True
                    Series6Active = True
                End If

            Case "PFD"
                Series1Active = True
                Series2Active = True

        End Select

        If Series1Active = True Then Chart.Series(0).Visible = True
        If Series2Active = True Then Chart.Series(1).Visible = True
        If Series3Active = True Then Chart.Series(2).Visible = True
        If Series4Active = True Then Chart.Series(3).Visible = True
        If Series5Active = True Then Chart.Series(4).Visible = True
        If Series6Active = True Then Chart.Series(5).Visible = True

        ' Checkbox markers appear only when Series1 and Series2 are both active, and series 3 to 6
        ' become checkable to match their flags. Position with only the RX flag set shows three
        ' series but uses Marker mode, because Series1 is inactive.
        If Series1Active = True And Series2Active = True Then
            Series1.CheckableInLegend = True
            Series2.CheckableInLegend = True

            Series3.CheckableInLegend = Series3Active
            Series4.CheckableInLegend = Series4Active
            Series5.CheckableInLegend = Series5Active
            Series6.CheckableInLegend = Series6Active

            Chart.Legend.MarkerMode = LegendMarkerMode.CheckBox
        Else
            Chart.Legend.MarkerMode = LegendMarkerMode.Marker
            Series1.CheckableInLegend = False
            Series2.CheckableInLegend = False
            Series3.CheckableInLegend = False
            Series4.CheckableInLegend = False
            Series5.CheckableInLegend = False
            Series6.CheckableInLegend = False
        End If

    End Sub


End Class
