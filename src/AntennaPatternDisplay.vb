' A user control that draws gain-versus-angle curves on a DevExpress chart for the VT transmitter,
' the VR receiver and each IT transmitter antenna, and marks the current cross angles of the VT-VR
' and IT-VR links as point markers. InitAntennaPattern must run first. It samples each antenna
' into its own DataTable through AddAntennaPattern, which also widens the shared YMin/YMax bounds.
' It then creates the marker series, sets up the axes and fills the four range text boxes.
' UpdateCrossAngle repositions the markers from the simulation's current link state and runs again
' whenever a legend check box changes. The range boxes, auto-range button, PNG export and print
' actions all work on the same chart.
Imports DevExpress.XtraCharts
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class AntennaPatternDisplay
    Dim TableVTVRAngle As New DataTable
    ''' <summary>
    ''' One entry per IT link, in ITVRLink order. Multiple links get Nothing so indexes stay
    ''' aligned.
    ''' </summary>
    Dim TableITVRAngle As New List(Of DataTable)
    Dim TableVTGainPattern As New DataTable
    Dim TableVRGainPattern As New DataTable
    ''' <summary>
    ''' Filled in ITVRLink order, so index IT_Count matches ITPatternSeriesList and the link list.
    ''' </summary>
    Dim TableITGainPatternList As New List(Of DataTable)

    Dim VTVRCrossAngleSeries As Series
    Dim ITVRCrossAngleSeriesList As New List(Of Series)

    ''' <summary>
    ''' The marker points are created once and then removed and re-added on each update rather than
    ''' recreated.
    ''' </summary>
    Dim VTVRCrossAnglePoint As SeriesPoint
    Dim VRVTCrossAnglePoint As SeriesPoint
    Dim ITVRCrossAnglePointList As New List(Of SeriesPoint)
    Dim VRITCrossAnglePointList As New List(Of SeriesPoint)

    Dim VTPatternSeries As Series
    Dim VRPatternSeries As Series
    Dim ITPatternSeriesList As New List(Of Series)

    ''' <summary>
    ''' Set True after UpdateCrossAngle's removal pass. It goes back to False only after a
    ''' transmission update re-adds points, so a call without transmission does not remove points
    ''' again.
    ''' </summary>
    Dim SeriesClear As Boolean = False

    Public Event CloseEvent(ByVal windoname As String)
    Dim SimulationObj As SimulationCls
    Dim isInitialized As Boolean = False

    ''' <summary>
    ''' Both bounds start at 0 and only widen, so the default Y range always spans at least -5 to 5
    ''' dBi. They accumulate over every antenna added.
    ''' </summary>
    Public YMin As Double = 0
    Public YMax As Double = 0
    Dim ChartPngObj As New ChartPNG()

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        Image.ToolTip = FormatAndConstantModule.ExportImageTooltip
        Print.ToolTip = FormatAndConstantModule.PrintChartTooltip

    End Sub

    ''' <summary>
    ''' The call order matters. All AddAntennaPattern calls must finish before AntennaDefaultScale
    ''' reads YMin/YMax. isInitialized must be True before AntennaDefaultScale and GetValues,
    ''' because both do nothing otherwise.
    ''' </summary>
    Public Sub InitAntennaPattern(ByRef SimulationObj_ As SimulationCls)
        SimulationObj = SimulationObj_
        initColorList()
        AntennaPattern.RefreshDataOnRepaint = False          ' refresh chart data
        AntennaPattern.CacheToMemory = True
        AntennaPattern.RuntimeHitTesting = False

        Dim SeriesTitle As String
        ' VT is drawn only for a two-way link whose receiver IFICflag is False. InitVTVRCrossAngle
        ' and UpdateCrossAngle test the same condition, so VTPatternSeries and
        ' VTVRCrossAngleSeries stay Nothing in exactly the same cases.
        If (SimulationObj.SystemObj.VTVRLink.isOneWay = False) And (SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False) Then
            SeriesTitle = "VT - " + SimulationObj.SystemObj.VTVRLink.Transmitter.AntennaObj.AntennaType
            VTPatternSeries = New Series(SeriesTitle, ViewType.Line)
            AddAntennaPattern(SimulationObj.SystemObj.VTVRLink.Transmitter.AntennaObj, TableVTGainPattern, VTPatternSeries, ColorVT)
            VTPatternSeries.CheckableInLegend = True
        End If

        SeriesTitle = "VR - " + SimulationObj.SystemObj.VTVRLink.Receiver.AntennaObj.AntennaType
        VRPatternSeries = New Series(SeriesTitle, ViewType.Line)
        AddAntennaPattern(SimulationObj.SystemObj.VTVRLink.Receiver.AntennaObj, TableVRGainPattern, VRPatternSeries, ColorVR)
        ' The VR curve cannot be unchecked, so it always shows. Its marker is placed on every
        ' transmission update regardless of legend state.
        VRPatternSeries.CheckableInLegend = False


        ' Each pass adds one table and one series, keeping the list indexes equal to IT_Count.
        For IT_Count = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
            TableITGainPatternList.Add(New DataTable)
            SeriesTitle = "IT" + (IT_Count + 1).ToString + " - " + _
                    SimulationObj.SystemObj.ITVRLink(IT_Count).Transmitter.AntennaObj.AntennaType

            ITPatternSeriesList.Add(New Series(SeriesTitle, ViewType.Line))
            AddAntennaPattern(SimulationObj.SystemObj.ITVRLink(IT_Count).Transmitter.AntennaObj, _
                              TableITGainPatternList(IT_Count), ITPatternSeriesList(IT_Count), ColorModule.getColor(IT_Count))
            ITPatternSeriesList(IT_Count).CheckableInLegend = True
            ITPatternSeriesList(IT_Count).CheckedInLegend = True
        Next

        InitVTVRCrossAngle(SimulationObj.SystemObj.VTVRLink)
        InitITVRCrossAngle(SimulationObj.SystemObj.ITVRLink)

        InitView()
        AntennaPattern.Legend.Visibility = False
        SetFormat(X1, "#######0.000####")
        SetFormat(X2, "#######0.000####")
        SetFormat(Y1, "#######0.000####")
        SetFormat(Y2, "#######0.000####")
        isInitialized = True
        AntennaDefaultScale()
        GetValues()

    End Sub
    ''' <summary>
    ''' Samples 721 angles from 0 to 180 degrees in 0.25-degree steps into a two-column table, binds
    ''' the table to the series as a dashed line, and widens YMin/YMax with each whole-dB gain.
    ''' </summary>
    Public Sub AddAntennaPattern(ByVal AntennaObj As AntennaCls, _
                                    ByRef TableObj As DataTable, _
                                    ByVal SeriesObj As Series, ByVal SeriesColor As System.Drawing.Color)
        TableObj.Columns.Add("Angle", GetType(Single))
        TableObj.Columns.Add("Gain", GetType(Single))
        Dim Angle As Double
        Dim Row As DataRow = Nothing
        For AngleIdx = 0 To 720
            Row = TableObj.NewRow
            ' getGain takes radians, so the quarter-degree index is converted. For example,
            ' AngleIdx 2 gives 0.5 deg, which is about 0.00873 rad. The row stores it back in
            ' degrees, giving 0, 0.25, …, 180.
            Angle = AngleIdx / 4 / (180 / Math.PI)
            Row("Angle") = Angle * (180 / Math.PI)
            ' Gain is rounded to two decimals by formatting it to text and parsing it back. Both
            ' steps use the current culture.
            Row("Gain") = CSng(AntennaObj.getGain(Angle).ToString("###0.00"))
            TableObj.Rows.Add(Row)
            ' CInt rounds to the nearest whole number, so the bounds are whole dB. For example, a
            ' gain of 17.6 raises YMax to 18.
            If CInt(AntennaObj.getGain(Angle)) > YMax Then
                YMax = CInt(AntennaObj.getGain(Angle))
            End If
            ' For "User-Design" antennas every sampled gain can lower YMin, with no floor.
            If AntennaObj.AntennaType = "User-Design" Then
                If CInt(AntennaObj.getGain(Angle)) < YMin Then
                    YMin = CInt(AntennaObj.getGain(Angle))
                End If
            Else
                ' For all types but "User-Design", gains below -30 are left out of YMin, so deep
                ' nulls do not stretch the default Y range.
                If (CInt(AntennaObj.getGain(Angle)) < YMin) And (CInt(AntennaObj.getGain(Angle)) >= -30) Then
                    YMin = CInt(AntennaObj.getGain(Angle))
                End If
            End If
        Next
        ' The series joins the chart before it is styled and bound. The cross-angle series added
        ' later therefore sit after all pattern series.
        AntennaPattern.Series.Add(SeriesObj)
        Dim View As LineSeriesView = TryCast(SeriesObj.View, DevExpress.XtraCharts.LineSeriesView)
        If Not (View Is Nothing) Then
            View.LineStyle.DashStyle = DashStyle.Dash
            View.LineMarkerOptions.Size = 1
        End If
        SeriesObj.DataSource = TableObj

        SeriesObj.ArgumentScaleType = ScaleType.Numerical
        SeriesObj.ArgumentDataMember = "Angle"
        SeriesObj.ValueScaleType = ScaleType.Numerical
        SeriesObj.ValueDataMembers.AddRange(New String() {"Gain"})
        SeriesObj.View.Color = SeriesColor
        ' The crosshair label starts with the series name, for example "VR - <type> Gain: 12.34
        ' dBi".
        SeriesObj.CrosshairLabelPattern = SeriesObj.Name + " Gain: {V:###0.00 dBi}"

    End Sub
    ''' <summary>
    ''' Fixes the X axis to 0–180 degrees, matching the sampled angle range. It titles both axes,
    ''' enables zoom and scroll, and sets the crosshair to show only a green argument line with an
    ''' angle header.
    ''' </summary>
    Private Sub InitView()

        ' This turns RefreshDataOnRepaint back to True, overriding the False set at the start of
        ' InitAntennaPattern.
        AntennaPattern.RefreshDataOnRepaint = True          ' refresh chart data
        AntennaPattern.CacheToMemory = True
        AntennaPattern.RuntimeHitTesting = False

        Dim Diagram As XYDiagram = CType(AntennaPattern.Diagram, XYDiagram)
        Diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram.AxisX.Title.Alignment = StringAlignment.Center
        Diagram.AxisX.Title.Text = "Angle off-set [deg]"
        Diagram.AxisX.Title.Font = New Font("Tahoma", 8)
        Diagram.EnableAxisXZooming = True

        Diagram.AxisX.WholeRange.[Auto] = False
        Diagram.AxisX.VisualRange.[Auto] = True
        Diagram.AxisX.WholeRange.AutoSideMargins = False
        Diagram.AxisX.VisualRange.AutoSideMargins = False
        Diagram.AxisX.WholeRange.SideMarginsValue = 0.0
        Diagram.AxisX.VisualRange.SideMarginsValue = 0.0
        Diagram.AxisX.WholeRange.MaxValue = 180
        Diagram.AxisX.WholeRange.MinValue = 0

        Diagram.AxisX.GridLines.Visible = True

        Diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram.AxisY.Title.Alignment = StringAlignment.Center
        Diagram.AxisY.Title.Text = "Gain [dBi]"
        Diagram.AxisY.Title.Font = New Font("Tahoma", 8)

        AntennaPattern.Legend.UseCheckBoxes = True
        Diagram.EnableAxisXScrolling = True
        Diagram.EnableAxisYZooming = True
        Diagram.EnableAxisYScrolling = True
        Diagram.EnableAxisYZooming = True
        AntennaPattern.CrosshairOptions.ShowArgumentLabels = False
        AntennaPattern.CrosshairOptions.ShowValueLabels = False
        AntennaPattern.CrosshairOptions.ShowValueLine = False
        AntennaPattern.CrosshairOptions.ShowArgumentLine = True
        Diagram.AxisX.CrosshairAxisLabelOptions.BackColor = Color.Green
        AntennaPattern.CrosshairOptions.ArgumentLineColor = Color.Green
        AntennaPattern.CrosshairOptions.ValueLineColor = Color.Green
        AntennaPattern.CrosshairOptions.GroupHeaderPattern = "Angle: {A:####0.00 deg}"
    End Sub
    ''' <summary>
    ''' Builds one point series holding two markers: the VT-side point (TX cross angle and gain) and
    ''' the VR-side point (RX cross angle and gain). New Double(0) {} is a one-element array, so
    ''' each point starts at argument 0 with value 0 until UpdateCrossAngle moves it.
    ''' </summary>
    Private Sub InitVTVRCrossAngle(ByVal LinkObj As LinkCls)
        If (LinkObj.isOneWay = False) And (LinkObj.Receiver.IFICflag = False) Then
            VTVRCrossAngleSeries = New Series("VTVR CrossAngle", ViewType.Point)
            AntennaPattern.Series.Add(VTVRCrossAngleSeries)
            VTVRCrossAngleSeries.ArgumentScaleType = ScaleType.Numerical
            VTVRCrossAngleSeries.ArgumentDataMember = "Angle"
            VTVRCrossAngleSeries.ValueScaleType = ScaleType.Numerical
            VTVRCrossAngleSeries.ValueDataMembers.AddRange(New String() {"Gain"})
            VTVRCrossAnglePoint = New SeriesPoint(0, New Double(0) {})
            VRVTCrossAnglePoint = New SeriesPoint(0, New Double(0) {})
            VTVRCrossAngleSeries.Points.Add(VTVRCrossAnglePoint)
            VTVRCrossAngleSeries.Points.Add(VRVTCrossAnglePoint)

            VTVRCrossAngleSeries.CheckableInLegend = False
            VTVRCrossAngleSeries.CrosshairLabelPattern = "VTVR Gain: {V:###0.00 dBi}"
            Dim View As PointSeriesView = TryCast(VTVRCrossAngleSeries.View, PointSeriesView)
            If Not (View Is Nothing) Then
                View.PointMarkerOptions.Kind = MarkerKind.Square
                View.PointMarkerOptions.BorderVisible = False
                View.PointMarkerOptions.FillStyle.FillMode = FillMode.Solid
                View.PointMarkerOptions.Size = 8
                View.Color = Color.DarkGreen
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates a circle-marker series per single IT link, coloured like its pattern curve. Multiple
    ''' links get Nothing in all four lists, so IT_Count indexes them in step with ITVRLink.
    ''' </summary>
    Private Sub InitITVRCrossAngle(ByVal LinkObj As List(Of LinkCls))
        For IT_Count = 0 To LinkObj.Count - 1
            If LinkObj(IT_Count).isMultipleLink = False Then
                TableITVRAngle.Add(New DataTable)
                TableITVRAngle(IT_Count).Columns.Add("Angle", GetType(Single))
                TableITVRAngle(IT_Count).Columns.Add("Gain", GetType(Single))

                Dim SeriesTitle As String = "IT" + (IT_Count + 1).ToString + "VR" + " CrossAngle"
                ITVRCrossAngleSeriesList.Add(New Series(SeriesTitle, ViewType.Point))
                AntennaPattern.Series.Add(ITVRCrossAngleSeriesList(IT_Count))

                ITVRCrossAngleSeriesList(IT_Count).ArgumentScaleType = ScaleType.Numerical
                ITVRCrossAngleSeriesList(IT_Count).ArgumentDataMember = "Angle"
                ITVRCrossAngleSeriesList(IT_Count).ValueScaleType = ScaleType.Numerical
                ITVRCrossAngleSeriesList(IT_Count).ValueDataMembers.AddRange(New String() {"Gain"})
                ' Uses the same ColorModule index as the matching IT pattern curve, so a marker
                ' and its curve share a colour.
                ITVRCrossAngleSeriesList(IT_Count).View.Color = ColorModule.getColor(IT_Count)

                ITVRCrossAnglePointList.Add(New SeriesPoint(0, New Double(0) {}))
                VRITCrossAnglePointList.Add(New SeriesPoint(0, New Double(0) {}))
                ITVRCrossAngleSeriesList(IT_Count).Points.Add(ITVRCrossAnglePointList(IT_Count))
                ITVRCrossAngleSeriesList(IT_Count).Points.Add(VRITCrossAnglePointList(IT_Count))

                ITVRCrossAngleSeriesList(IT_Count).CheckableInLegend = False
                ITVRCrossAngleSeriesList(IT_Count).CrosshairLabelPattern = SeriesTitle + " Gain: {V:###0.00 dBi}"
                Dim View As PointSeriesView = TryCast(ITVRCrossAngleSeriesList(IT_Count).View, PointSeriesView)
                If Not (View Is Nothing) Then
                    View.PointMarkerOptions.Kind = MarkerKind.Circle
                    View.PointMarkerOptions.BorderVisible = False
                    View.PointMarkerOptions.FillStyle.FillMode = FillMode.Solid
                    View.PointMarkerOptions.Size = 8
                    View.Color = ColorModule.getColor(IT_Count)
                End If
            Else
                TableITVRAngle.Add(Nothing)
                ITVRCrossAngleSeriesList.Add(Nothing)
                ITVRCrossAnglePointList.Add(Nothing)
                VRITCrossAnglePointList.Add(Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Works in two phases. First it removes every marker point unless the previous call already
    ''' did so without re-adding. Then, only while the VT-VR link is transmitting, it writes the
    ''' current angles and gains into the reused points and adds back those whose curves are
    ''' visible.
    ''' </summary>
    Public Sub UpdateCrossAngle()

        If SeriesClear = False Then
            If (SimulationObj.SystemObj.VTVRLink.isOneWay = False) And (SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False) Then
                VTVRCrossAngleSeries.Points.Remove(VTVRCrossAnglePoint)
                VTVRCrossAngleSeries.Points.Remove(VRVTCrossAnglePoint)
            End If

            For IT_Count = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
                If SimulationObj.SystemObj.ITVRLink(IT_Count).isMultipleLink = False Then
                    ITVRCrossAngleSeriesList(IT_Count).Points.Remove(ITVRCrossAnglePointList(IT_Count))
                    ITVRCrossAngleSeriesList(IT_Count).Points.Remove(VRITCrossAnglePointList(IT_Count))
                End If
            Next
            SeriesClear = True
        End If


        ' Without transmission the markers stay removed, and SeriesClear keeps the next call from
        ' removing them again.
        If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True Then
            ' BeginUpdate/EndUpdate batch the point changes into one chart refresh.
            AntennaPattern.Series.BeginUpdate()

            '''''VT-VR''''

            If (SimulationObj.SystemObj.VTVRLink.isOneWay = False) And (SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False) Then
                ' The VT marker is added only while the VT curve is checked in the legend. The VR
                ' marker has no such test because VR cannot be unchecked.
                If VTPatternSeries.CheckedInLegend Then
                    ' Link cross angles are in radians and the X axis is in degrees. For example,
                    ' 0.5236 rad plots at 30.0.
                    VTVRCrossAnglePoint.NumericalArgument = CSng(SimulationObj.SystemObj.VTVRLink.TXCrossAngle * (180 / Math.PI))
                    VTVRCrossAnglePoint.Values(0) = CSng(SimulationObj.SystemObj.VTVRLink.TXGain)
                    VTVRCrossAngleSeries.Points.Add(VTVRCrossAnglePoint)
                End If

                VRVTCrossAnglePoint.NumericalArgument = CSng(SimulationObj.SystemObj.VTVRLink.RXCrossAngle * (180 / Math.PI))
                VRVTCrossAnglePoint.Values(0) = CSng(SimulationObj.SystemObj.VTVRLink.RXGain)
                VTVRCrossAngleSeries.Points.Add(VRVTCrossAnglePoint)
            End If

            '''''IT-VR'''''
            For IT_Count = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
                ' IT markers are re-added only for single links that currently have an
                ' interference event. Others stay removed after the first phase.
                If (SimulationObj.SystemObj.ITVRLink(IT_Count).isMultipleLink = False) AndAlso (SimulationObj.SystemObj.ITVRLink(IT_Count).InterferenceEventFlag) Then

                    ITVRCrossAngleSeriesList(IT_Count).Points.Remove(ITVRCrossAnglePointList(IT_Count))
                    ITVRCrossAngleSeriesList(IT_Count).Points.Remove(VRITCrossAnglePointList(IT_Count))

                    ' Finds the IT curve in the chart's series collection to read its current
                    ' legend check state.
                    Dim Index As Integer = AntennaPattern.Series.IndexOf(ITPatternSeriesList(IT_Count))
                    If AntennaPattern.Series(Index).CheckedInLegend Then
                        ITVRCrossAnglePointList(IT_Count).NumericalArgument = _
                            CSng(SimulationObj.SystemObj.ITVRLink(IT_Count).TXCrossAngle * (180 / Math.PI))
                        ITVRCrossAnglePointList(IT_Count).Values(0) = CSng(SimulationObj.SystemObj.ITVRLink(IT_Count).TXGain)

                        VRITCrossAnglePointList(IT_Count).NumericalArgument = _
                            CSng(SimulationObj.SystemObj.ITVRLink(IT_Count).RXCrossAngle * (180 / Math.PI))
                        VRITCrossAnglePointList(IT_Count).Values(0) = CSng(SimulationObj.SystemObj.ITVRLink(IT_Count).RXGain)

                        ITVRCrossAngleSeriesList(IT_Count).Points.Add(ITVRCrossAnglePointList(IT_Count))
                        ITVRCrossAngleSeriesList(IT_Count).Points.Add(VRITCrossAnglePointList(IT_Count))
                    End If
                End If
            Next
            ' Cleared so the next call starts by removing the freshly added points.
            SeriesClear = False

            AntennaPattern.Series.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Unchecking or checking a curve reruns the update, so markers appear only beside visible
    ''' curves.
    ''' </summary>
    Private Sub AntennaPattern_LegendItemChecked(sender As Object, e As LegendItemCheckedEventArgs) Handles AntennaPattern.LegendItemChecked
        UpdateCrossAngle()
    End Sub
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' The "ANTENNA" tag identifies this window to whoever handles CloseEvent.
        RaiseEvent CloseEvent("ANTENNA")
    End Sub

    ''' <summary>
    ''' Resets X to 0–180 and Y to the sampled bounds padded by 5 dB on each side. For example, YMin
    ''' -25 and YMax 18 give a Y range of -30 to 23.
    ''' </summary>
    Private Sub AntennaDefaultScale()
        Dim Diagram As XYDiagram = CType(AntennaPattern.Diagram, XYDiagram)

        If (isInitialized = True) And (Not (Diagram Is Nothing)) Then
            Diagram.AxisX.WholeRange.[Auto] = False
            Diagram.AxisX.VisualRange.[Auto] = True
            Diagram.AxisX.WholeRange.AutoSideMargins = False
            Diagram.AxisX.VisualRange.AutoSideMargins = False
            Diagram.AxisX.WholeRange.SideMarginsValue = 0.0
            Diagram.AxisX.VisualRange.SideMarginsValue = 0.0
            Diagram.AxisX.WholeRange.MaxValue = 180
            Diagram.AxisX.WholeRange.MinValue = 0
            Diagram.AxisY.WholeRange.[Auto] = False
            Diagram.AxisY.WholeRange.AutoSideMargins = False
            Diagram.AxisY.VisualRange.AutoSideMargins = False
            Diagram.AxisY.WholeRange.SideMarginsValue = 0.0
            Diagram.AxisY.VisualRange.SideMarginsValue = 0.0
            Diagram.AxisY.WholeRange.MinValue = YMin - 5
            Diagram.AxisY.WholeRange.MaxValue = YMax + 5
        End If
    End Sub

    ''' <summary>
    ''' Copies the current whole-range bounds of both axes into X1, X2, Y1 and Y2. A bound that is
    ''' Nothing leaves its box unchanged.
    ''' </summary>
    Public Sub GetValues()
        Dim Diagram As XYDiagram = CType(AntennaPattern.Diagram, XYDiagram)
        If (isInitialized = True) And (Not (Diagram Is Nothing)) Then
            If Not Diagram.AxisX.WholeRange.MinValue Is Nothing Then
                X1.Text = Diagram.AxisX.WholeRange.MinValue.ToString
            End If
            If Not Diagram.AxisX.WholeRange.MaxValue Is Nothing Then
                X2.Text = Diagram.AxisX.WholeRange.MaxValue.ToString
            End If


            If Not Diagram.AxisY.WholeRange.MinValue Is Nothing Then
                Y1.Text = Diagram.AxisY.WholeRange.MinValue.ToString
            End If
            If Not Diagram.AxisY.WholeRange.MaxValue Is Nothing Then
                Y2.Text = Diagram.AxisY.WholeRange.MaxValue.ToString
            End If
        End If

    End Sub
    ''' <summary>
    ''' Restores the default ranges and then refreshes the boxes so they show the values just
    ''' applied.
    ''' </summary>
    Private Sub AutoRangeBtn_Click(sender As Object, e As EventArgs) Handles AutoRangeBtn.Click
        AntennaDefaultScale()
        GetValues()
    End Sub
    ''' <summary>
    ''' Leaving any of the four boxes reapplies all four values, not just the edited one.
    ''' </summary>
    Private Sub textbox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X1.Leave, X2.Leave, Y1.Leave, Y2.Leave
        SetRange()
    End Sub
    ''' <summary>
    ''' Reads all four boxes through TextBoxToDouble and applies them as fixed whole ranges with
    ''' zero side margins. Nothing is written before InitAntennaPattern has finished.
    ''' </summary>
    Private Sub SetRange()
        Dim Diagram As XYDiagram = CType(AntennaPattern.Diagram, XYDiagram)

        If (isInitialized = True) And (Not (Diagram Is Nothing)) Then
            Dim newX1 As Double = TextBoxToDouble(X1.Text)
            Dim newX2 As Double = TextBoxToDouble(X2.Text)
            Dim newY1 As Double = TextBoxToDouble(Y1.Text)
            Dim newY2 As Double = TextBoxToDouble(Y2.Text)

            Diagram.AxisX.WholeRange.AutoSideMargins = False
            Diagram.AxisX.WholeRange.SideMarginsValue = 0.0#
            Diagram.AxisX.VisualRange.AutoSideMargins = False
            Diagram.AxisX.VisualRange.SideMarginsValue = 0.0#

            Diagram.AxisX.WholeRange.[Auto] = False
            Diagram.AxisX.WholeRange.MaxValue = newX2
            Diagram.AxisX.WholeRange.MinValue = newX1

            ''
            Diagram.AxisY.WholeRange.AutoSideMargins = False
            Diagram.AxisY.WholeRange.SideMarginsValue = 0.0#
            Diagram.AxisY.VisualRange.AutoSideMargins = False
            Diagram.AxisY.VisualRange.SideMarginsValue = 0.0#
            Diagram.AxisY.WholeRange.[Auto] = False
            Diagram.AxisY.WholeRange.MaxValue = newY2
            Diagram.AxisY.WholeRange.MinValue = newY1
        End If
    End Sub



    ''' <summary>
    ''' Active only in single-step mode. The file name includes iStep, so each step's export gets
    ''' its own file. The outcome is reported in a popup listing the file or a failure message.
    ''' </summary>
    Private Sub Image_Click(sender As Object, e As EventArgs) Handles Image.Click
        Dim ImageFilePath As String
        If SimulationObj.SingleStep Then
            ImageFilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_AntennaPattern_" + _
                                                     SimulationObj.iStep.ToString + ".png"
            ChartPngObj.Chart = AntennaPattern.Clone
            ' The title is set on the chart held by ChartPngObj before exporting.
            CType(ChartPngObj.Chart.Titles(0), ChartTitle).Text = SimulationObj.SetupName + "   |  Antenna Chart"
            If ChartPngObj.ExportAntenna(ImageFilePath, False) Then
                Dim MsgExportFile As New MsgPopUp_ExportFile
                MsgExportFile.addFile(ImageFilePath)
                MsgExportFile.ShowDialog()
                MsgExportFile.Dispose()
            Else
                Dim MsgPopUpFalseExport As New MsgPopUp("EXPORT FAILED!")
                MsgPopUpFalseExport.ShowDialog()
                MsgPopUpFalseExport.Dispose()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Writes the chart to a fixed file name with no step number and without a result popup. The
    ''' cross-angle marker series are dropped from the exported chart first.
    ''' </summary>
    Public Sub BGExportImage()
        Dim ImageFilePath As String
        ImageFilePath = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_AntennaPattern.png"
        ChartPngObj.Chart = AntennaPattern.Clone

        ' Counts the marker series that exist: the VT-VR series if created, plus each non-Nothing
        ' IT-VR series.
        Dim Number_AntennaSeries = 0

        If Not VTVRCrossAngleSeries Is Nothing Then Number_AntennaSeries = Number_AntennaSeries + 1
        For IT_Count = 0 To ITVRCrossAngleSeriesList.Count - 1
            If Not ITVRCrossAngleSeriesList(IT_Count) Is Nothing Then Number_AntennaSeries = Number_AntennaSeries + 1
        Next

        ' Marker series were added after all pattern series, so removing that many from the end
        ' leaves only the antenna curves.
        For count = 0 To Number_AntennaSeries - 1
            ChartPngObj.Chart.Series.RemoveAt(ChartPngObj.Chart.Series.Count - 1)
        Next

        CType(ChartPngObj.Chart.Titles(0), ChartTitle).Text = SimulationObj.SetupName + "   |  Antenna Chart"
        ChartPngObj.ExportAntenna(ImageFilePath, True)
    End Sub

    ''' <summary>
    ''' Printing is offered only in single-step mode and when the chart reports that printing is
    ''' available.
    ''' </summary>
    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click
        If SimulationObj.SingleStep = True Then
            If AntennaPattern.IsPrintingAvailable = True Then
                AntennaPattern.ShowRibbonPrintPreview()
            End If
        End If
    End Sub

End Class
