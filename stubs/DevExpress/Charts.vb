' Stand-in for DevExpress.XtraCharts and DevExpress.XtraCharts.Printing (the chart control). Only the
' members the program calls. The model (series, points, views, diagram, axes, ranges, titles, legend) is
' kept here; each paint, export or print builds a ZedGraph pane from it and draws that.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports ZG = ZedGraph

Namespace Global.DevExpress.XtraCharts

    Public Enum AggregateFunction
        [Average]
        [Maximum]
        [Minimum]
        [None]
    End Enum

    Public Enum ChartAnimationMode
        [OnDataChanged]
    End Enum

    Public Enum CrosshairLabelMode
        [ShowCommonForAllSeries]
    End Enum

    Public Enum DashStyle
        [Solid]
        [Dash]
        [Dot]
    End Enum

    Public Enum FillMode
        [Solid]
        [Empty]
    End Enum

    Public Enum LegendAlignmentHorizontal
        [RightOutside]
        [Left]
        [Center]
        [Right]
    End Enum

    Public Enum LegendAlignmentVertical
        [Top]
        [TopOutside]
        [BottomOutside]
    End Enum

    Public Enum LegendDirection
        [TopToBottom]
        [LeftToRight]
    End Enum

    Public Enum LegendMarkerMode
        [Marker]
        [CheckBox]
    End Enum

    Public Enum MarkerKind
        [Circle]
        [Cross]
        [Diamond]
        [Square]
        [Triangle]
    End Enum

    Public Enum NumericGridAlignment
        [Ones]
        [Custom]
    End Enum

    Public Enum NumericMeasureUnit
        [Ones]
        [Custom]
    End Enum

    Public Enum ScaleMode
        [Automatic]
        [Continuous]
        [Manual]
    End Enum

    Public Enum ScaleType
        [Numerical]
        [DateTime]
    End Enum

    Public Enum ViewType
        [Bar]
        [Line]
        [Point]
        [RangeBar]
    End Enum

    Friend Module ChartHelpers
        ''' <summary>A visibility given as Boolean or DefaultBoolean; anything else keeps the default.</summary>
        Friend Function IsOn(v As Object, dflt As Boolean) As Boolean
            If v Is Nothing Then Return dflt
            Select Case v.ToString()
                Case "True" : Return True
                Case "False" : Return False
            End Select
            Return dflt
        End Function

        ''' <summary>"{V:##0.00}" gives "##0.00"; text around the braces is kept as quoted literal text.</summary>
        Friend Function PatternFormat(pattern As String) As String
            Dim i = pattern.IndexOf("{V")
            Dim j = If(i < 0, -1, pattern.IndexOf("}", i))
            If j < 0 Then Return "G"
            Dim inner = pattern.Substring(i + 2, j - i - 2).TrimStart(":"c)
            If inner = "" Then inner = "G"
            Dim pre = pattern.Substring(0, i), post = pattern.Substring(j + 1)
            Return If(pre = "", "", "'" & pre & "'") & inner & If(post = "", "", "'" & post & "'")
        End Function

        Friend Sub SetFont(fs As ZG.FontSpec, f As Font)
            If f Is Nothing Then Return
            fs.Family = f.FontFamily.Name
            fs.Size = f.SizeInPoints
            fs.IsBold = f.Bold
            fs.IsItalic = f.Italic
        End Sub

        ''' <summary>Copies a chart model object with all it holds; objects already in map are replaced by their copies.</summary>
        Friend Function DeepCopy(o As Object, map As Dictionary(Of Object, Object)) As Object
            If o Is Nothing Then Return Nothing
            Dim t = o.GetType()
            If t.IsValueType OrElse TypeOf o Is String Then Return o
            If map.ContainsKey(o) Then Return map(o)
            If TypeOf o Is Array Then
                Dim a = CType(CType(o, Array).Clone(), Array)
                map(o) = a
                If Not t.GetElementType().IsValueType Then
                    For k = 0 To a.Length - 1
                        a.SetValue(DeepCopy(a.GetValue(k), map), k)
                    Next
                End If
                Return a
            End If
            If t.IsGenericType AndAlso t.GetGenericTypeDefinition() Is GetType(List(Of )) Then
                Dim l = CType(Activator.CreateInstance(t), IList)
                map(o) = l
                For Each x In CType(o, IList)
                    l.Add(DeepCopy(x, map))
                Next
                Return l
            End If
            If t.Namespace Is Nothing OrElse Not t.Namespace.StartsWith("DevExpress.XtraCharts") Then Return o
            Dim c = GetType(Object).GetMethod("MemberwiseClone", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(o, Nothing)
            map(o) = c
            CopyFields(o, c, t, map)
            Return c
        End Function

        Friend Sub CopyFields(src As Object, dst As Object, t As Type, map As Dictionary(Of Object, Object))
            While t IsNot Nothing AndAlso t.Namespace IsNot Nothing AndAlso t.Namespace.StartsWith("DevExpress.XtraCharts")
                For Each f In t.GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                    If Not GetType([Delegate]).IsAssignableFrom(f.FieldType) Then f.SetValue(dst, DeepCopy(f.GetValue(src), map))
                Next
                t = t.BaseType
            End While
        End Sub
    End Module

    Public Class Title
        Public Property [Text] As String = ""
        Public Property [Font] As Font = New Font("Tahoma", 12)
        Public Property [Alignment] As StringAlignment = StringAlignment.Center
        ''' <summary>Boolean or DefaultBoolean; unset keeps the default of the kind of title.</summary>
        Public Property [Visibility] As Object
    End Class

    Public Class AxisTitle
        Inherits Title
    End Class

    Public Class DockableTitle
        Inherits Title
        Public Property [Indent] As Integer = 5
    End Class

    Public Class ChartTitle
        Inherits DockableTitle
    End Class

    Public Class ChartTitleCollection
        Friend ReadOnly List As New List(Of ChartTitle)
        Default Public ReadOnly Property Item(index As Integer) As ChartTitle
            Get
                Return List(index)
            End Get
        End Property
        Public ReadOnly Property [Count] As Integer
            Get
                Return List.Count
            End Get
        End Property
        Public Function [Add](title As ChartTitle) As Integer
            List.Add(title)
            Return List.Count - 1
        End Function
        Public Sub [AddRange](titles As ChartTitle())
            List.AddRange(titles)
        End Sub
    End Class

    Public Class AxisLabel
        Public Property [Angle] As Integer
        Public Property [Font] As Font = New Font("Tahoma", 8)
        Public Property [TextPattern] As String = ""
        Public Property [Visible] As Boolean = True
    End Class

    Public Class GridLines
        Public Property [Visible] As Boolean
        Public Property [MinorVisible] As Boolean
    End Class

    Public Class Tickmarks
        Public Property [MinorVisible] As Boolean = True
    End Class

    Public Class CrosshairAxisLabelOptions
        Public Property [BackColor] As Color
    End Class

    Public Class NumericScaleOptions
        Private spacing As Double = 1
        Public Property [AggregateFunction] As AggregateFunction = AggregateFunction.None
        Public Property [ScaleMode] As ScaleMode = ScaleMode.Continuous
        Public Property [MeasureUnit] As NumericMeasureUnit?
        Public Property [CustomMeasureUnit] As Double = 1
        Public Property [GridAlignment] As NumericGridAlignment?
        Public Property [CustomGridAlignment] As Double = 1
        Public Property [AutoGrid] As Boolean = True
        ''' <summary>Setting a spacing turns the automatic grid off.</summary>
        Public Property [GridSpacing] As Double
            Get
                Return spacing
            End Get
            Set(value As Double)
                spacing = value
                AutoGrid = False
            End Set
        End Property

        ''' <summary>Distance between grid lines in axis units, or 0 for an automatic one.</summary>
        Friend Function GridStep() As Double
            Dim unit = 0.0
            If GridAlignment.HasValue Then unit = If(GridAlignment.Value = NumericGridAlignment.Custom, CustomGridAlignment, 1.0)
            If Not AutoGrid Then Return If(unit > 0, unit, 1.0) * spacing
            Return unit
        End Function
    End Class

    ''' <summary>
    ''' An axis range. A bound not set is worked out from the data; reading it gives the value drawn.
    ''' </summary>
    Public Class Range
        Friend Axis As Axis2D
        Friend MinSet As Double?
        Friend MaxSet As Double?
        Private autoMargins As Boolean = True
        Private margins As Double

        Friend Sub New(axis As Axis2D)
            Me.Axis = axis
        End Sub

        Private Sub Changed()
            If Axis IsNot Nothing Then Axis.Changed()
        End Sub

        Private Function Limits() As Double()
            Return If(TypeOf Me Is VisualAxisRange, Axis.VisualLimits(), Axis.WholeLimits())
        End Function

        Public Property [Auto] As Boolean
            Get
                Return Not MinSet.HasValue AndAlso Not MaxSet.HasValue
            End Get
            Set(value As Boolean)
                If value Then
                    MinSet = Nothing
                    MaxSet = Nothing
                    Changed()
                End If
            End Set
        End Property
        Public Property [AutoSideMargins] As Boolean
            Get
                Return autoMargins
            End Get
            Set(value As Boolean)
                autoMargins = value
                Changed()
            End Set
        End Property
        Public Property [SideMarginsValue] As Double
            Get
                Return margins
            End Get
            Set(value As Double)
                margins = value
                autoMargins = False
                Changed()
            End Set
        End Property
        Public Property [MinValue] As Object
            Get
                If MinSet.HasValue Then Return MinSet.Value
                Return Limits()(0)
            End Get
            Set(value As Object)
                MinSet = CDbl(value)
                Changed()
            End Set
        End Property
        Public Property [MaxValue] As Object
            Get
                If MaxSet.HasValue Then Return MaxSet.Value
                Return Limits()(1)
            End Get
            Set(value As Object)
                MaxSet = CDbl(value)
                Changed()
            End Set
        End Property
        Public Sub [SetMinMaxValues](min As Object, max As Object)
            MinSet = CDbl(min)
            MaxSet = CDbl(max)
            Changed()
        End Sub

        ''' <summary>Margin added on each side of the data, in axis units (log axes: in decades).</summary>
        Friend Function Margin(lo As Double, hi As Double, isX As Boolean, halfBar As Double) As Double
            If Not autoMargins Then Return margins
            Return Math.Max(If(isX, halfBar, 0), (hi - lo) * 0.05)
        End Function
    End Class

    Public Class WholeAxisRange
        Inherits Range
        Friend Sub New(axis As Axis2D)
            MyBase.New(axis)
        End Sub
    End Class

    Public Class VisualAxisRange
        Inherits Range
        Friend Sub New(axis As Axis2D)
            MyBase.New(axis)
        End Sub
    End Class

    Public Class Axis2D
        Friend Diagram As XYDiagram
        Friend ReadOnly IsX As Boolean
        Public ReadOnly Property [Title] As New AxisTitle()
        Public ReadOnly Property [Label] As New AxisLabel()
        Public ReadOnly Property [GridLines] As New GridLines()
        Public ReadOnly Property [Tickmarks] As New Tickmarks()
        Public ReadOnly Property [CrosshairAxisLabelOptions] As New CrosshairAxisLabelOptions()
        Public ReadOnly Property [NumericScaleOptions] As New NumericScaleOptions()
        Public ReadOnly Property [WholeRange] As WholeAxisRange
        Public ReadOnly Property [VisualRange] As VisualAxisRange
        Public Property [Visibility] As Object
        Public Property [VisibleInPanesSerializable] As String

        Friend Sub New(diagram As XYDiagram, isX As Boolean)
            Me.Diagram = diagram
            Me.IsX = isX
            WholeRange = New WholeAxisRange(Me)
            VisualRange = New VisualAxisRange(Me)
            GridLines.Visible = Not isX
            Title.Text = If(isX, "Axis of arguments", "Axis of values")
        End Sub

        Friend Sub Changed()
            If Diagram IsNot Nothing AndAlso Diagram.Chart IsNot Nothing Then Diagram.Chart.Touch()
        End Sub

        Friend Overridable ReadOnly Property IsLog As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The whole range: the data of the series shown, its side margins, and any bound set.</summary>
        Friend Function WholeLimits() As Double()
            Dim lo = Double.MaxValue, hi = Double.MinValue, halfBar = 0.0
            Dim chart = If(Diagram Is Nothing, Nothing, Diagram.Chart)
            If chart IsNot Nothing Then
                For Each s In chart.Series.List
                    If Not s.IsDrawn Then Continue For
                    Dim bar = TryCast(s.View, BarSeriesView)
                    If bar IsNot Nothing Then
                        halfBar = Math.Max(halfBar, bar.BarWidth / 2)
                        If Not IsX AndAlso Not TypeOf bar Is RangeBarSeriesView Then lo = Math.Min(lo, 0) : hi = Math.Max(hi, 0)
                    End If
                    For Each p In s.DrawPoints()
                        For k = If(IsX, 0, 1) To If(IsX, 0, p.Length - 1)
                            Dim v = p(k)
                            If IsLog Then
                                If v <= 0 Then Continue For
                                v = Math.Log10(v)
                            End If
                            lo = Math.Min(lo, v)
                            hi = Math.Max(hi, v)
                        Next
                    Next
                Next
            End If
            If lo > hi Then lo = 0 : hi = If(IsLog, 2, 10)
            If lo = hi Then lo -= 1 : hi += 1
            Dim m = WholeRange.Margin(lo, hi, IsX, halfBar)
            If IsLog AndAlso Not WholeRange.AutoSideMargins Then m = 0
            lo -= m
            hi += m
            If IsLog Then lo = Math.Pow(10, lo) : hi = Math.Pow(10, hi)
            If WholeRange.MinSet.HasValue Then lo = WholeRange.MinSet.Value
            If WholeRange.MaxSet.HasValue Then hi = WholeRange.MaxSet.Value
            Return {lo, hi}
        End Function

        ''' <summary>The range drawn: the whole range unless the visual range has bounds of its own.</summary>
        Friend Function VisualLimits() As Double()
            Dim r = WholeLimits()
            If VisualRange.MinSet.HasValue Then r(0) = VisualRange.MinSet.Value
            If VisualRange.MaxSet.HasValue Then r(1) = VisualRange.MaxSet.Value
            Return r
        End Function

        Friend Sub Apply(za As ZG.Axis)
            If IsLog Then za.Type = ZG.AxisType.Log
            za.IsVisible = IsOn(Visibility, True)
            za.Title.IsVisible = IsOn(Title.Visibility, False) AndAlso Title.Text <> ""
            za.Title.Text = Title.Text
            SetFont(za.Title.FontSpec, Title.Font)
            za.Scale.IsVisible = Label.Visible
            SetFont(za.Scale.FontSpec, Label.Font)
            za.Scale.FontSpec.Angle = If(IsX, 0, 90) - Label.Angle
            If Label.TextPattern <> "" Then za.Scale.Format = PatternFormat(Label.TextPattern)
            za.Scale.MagAuto = False
            za.Scale.Mag = 0
            za.MajorGrid.IsVisible = GridLines.Visible
            za.MajorGrid.Color = Color.LightGray
            za.MajorGrid.DashOff = 0
            za.MajorGrid.IsZeroLine = False
            za.MinorGrid.IsVisible = GridLines.MinorVisible
            za.MinorGrid.Color = Color.FromArgb(235, 235, 235)
            za.MinorGrid.DashOff = 0
            za.MajorTic.IsOpposite = False
            za.MinorTic.IsOpposite = False
            If Not Tickmarks.MinorVisible Then za.MinorTic.IsAllTics = False
            Dim r = VisualLimits()
            If r(1) <= r(0) Then r(1) = r(0) + 1
            za.Scale.Min = r(0)
            za.Scale.Max = r(1)
            za.Scale.MinAuto = False
            za.Scale.MaxAuto = False
            Dim st = NumericScaleOptions.GridStep()
            If Not IsLog AndAlso st > 0 AndAlso (r(1) - r(0)) / st <= 100 Then
                za.Scale.MajorStep = st
                za.Scale.MajorStepAuto = False
                za.Scale.MinorStep = st / If(TypeOf Me Is AxisY2D AndAlso CType(Me, AxisY2D).MinorCount > 0, CType(Me, AxisY2D).MinorCount + 1, 5)
                za.Scale.MinorStepAuto = False
            End If
        End Sub
    End Class

    Public Class Axis
        Inherits Axis2D
        Friend Sub New(diagram As XYDiagram, isX As Boolean)
            MyBase.New(diagram, isX)
        End Sub
    End Class

    Public Class AxisX
        Inherits Axis
        Friend Sub New(diagram As XYDiagram)
            MyBase.New(diagram, True)
        End Sub
    End Class

    Public Class AxisY2D
        Inherits Axis
        Private isLogarithmic As Boolean
        Friend Sub New(diagram As XYDiagram)
            MyBase.New(diagram, False)
        End Sub
        Public Property [Logarithmic] As Boolean
            Get
                Return isLogarithmic
            End Get
            Set(value As Boolean)
                isLogarithmic = value
                Changed()
            End Set
        End Property
        Public Property [MinorCount] As Integer
        Friend Overrides ReadOnly Property IsLog As Boolean
            Get
                Return isLogarithmic
            End Get
        End Property
    End Class

    Public Class AxisY
        Inherits AxisY2D
        Friend Sub New(diagram As XYDiagram)
            MyBase.New(diagram)
        End Sub
    End Class

    Public Class XYDiagramDefaultPane
        Public Property [Visible] As Boolean = True
    End Class

    Public Class XYDiagram
        Implements ISupportInitialize
        Friend Chart As ChartControl
        Public ReadOnly Property [AxisX] As AxisX
        Public ReadOnly Property [AxisY] As AxisY
        Public ReadOnly Property [DefaultPane] As New XYDiagramDefaultPane()
        Public Property [EnableAxisXScrolling] As Boolean
        Public Property [EnableAxisXZooming] As Boolean
        Public Property [EnableAxisYScrolling] As Boolean
        Public Property [EnableAxisYZooming] As Boolean
        Public Sub New()
            AxisX = New AxisX(Me)
            AxisY = New AxisY(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class FillStyle2D
        Public Property [FillMode] As FillMode = FillMode.Solid
    End Class

    Public Class SimpleMarker
        Public Property [Kind] As MarkerKind = MarkerKind.Circle
        Public Property [Size] As Integer = 8
        Public Property [Color] As Color = Color.Empty
        Public Property [BorderColor] As Color = Color.Empty
        Public Property [BorderVisible] As Boolean = True
        Public ReadOnly Property [FillStyle] As New FillStyle2D()

        Friend Sub Apply(sym As ZG.Symbol, seriesColor As Color)
            Dim c = If(Color.IsEmpty, seriesColor, Color)
            Select Case Kind
                Case MarkerKind.Cross : sym.Type = ZG.SymbolType.XCross
                Case MarkerKind.Diamond : sym.Type = ZG.SymbolType.Diamond
                Case MarkerKind.Square : sym.Type = ZG.SymbolType.Square
                Case MarkerKind.Triangle : sym.Type = ZG.SymbolType.Triangle
                Case Else : sym.Type = ZG.SymbolType.Circle
            End Select
            sym.Size = Size
            sym.IsAntiAlias = True
            sym.Fill = If(FillStyle.FillMode = FillMode.Empty, New ZG.Fill(System.Drawing.Color.White), New ZG.Fill(c))
            sym.Border.Color = If(BorderColor.IsEmpty, c, BorderColor)
            sym.Border.IsVisible = BorderVisible OrElse FillStyle.FillMode = FillMode.Empty OrElse Kind = MarkerKind.Cross
        End Sub
    End Class

    Public Class LineStyle
        Public Property [DashStyle] As DashStyle = DashStyle.Solid
        Public Property [LineJoin] As System.Drawing.Drawing2D.LineJoin
        Public Property [Thickness] As Integer = 2
    End Class

    ''' <summary>Common part of the views; ToString gives the view name ("Line", "Point", "Bar").</summary>
    Public MustInherit Class SeriesViewBase
        Implements ISupportInitialize
        Public Property [Color] As Color = Color.Empty
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PointSeriesView
        Inherits SeriesViewBase
        Public ReadOnly Property [PointMarkerOptions] As New SimpleMarker()
        Public Overrides Function ToString() As String
            Return "Point"
        End Function
    End Class

    Public Class LineSeriesView
        Inherits PointSeriesView
        Public ReadOnly Property [LineStyle] As New LineStyle()
        Public Property [MarkerVisibility] As Object
        Public ReadOnly Property [LineMarkerOptions] As SimpleMarker
            Get
                Return PointMarkerOptions
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return "Line"
        End Function
    End Class

    Public Class BarSeriesView
        Inherits SeriesViewBase
        Public Property [BarWidth] As Double = 0.6
        Public ReadOnly Property [FillStyle] As New FillStyle2D()
        Public Overrides Function ToString() As String
            Return "Bar"
        End Function
    End Class

    ''' <summary>Bars from a point's first value to its second.</summary>
    Public Class RangeBarSeriesView
        Inherits BarSeriesView
        Public Overrides Function ToString() As String
            Return "RangeBar"
        End Function
    End Class

    Public Class SeriesLabelBase
        Public Property [Font] As Font = New Font("Tahoma", 8)
        Public Property [LineVisibility] As Object
    End Class

    Public Class SeriesPoint
        Public Property [Argument] As Object
        Public Property [Values] As Double()
        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = argument
            Me.Values = values
        End Sub
        Public Property [NumericalArgument] As Double
            Get
                If TypeOf Argument Is DateTime Then Return CDate(Argument).ToOADate()
                Return CDbl(Argument)
            End Get
            Set(value As Double)
                Argument = value
            End Set
        End Property
    End Class

    Public Class SeriesPointCollection
        Friend ReadOnly List As New List(Of SeriesPoint)
        Friend Series As Series
        Friend Sub New(series As Series)
            Me.Series = series
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As SeriesPoint
            Get
                Return List(index)
            End Get
        End Property
        Public ReadOnly Property [Count] As Integer
            Get
                Return List.Count
            End Get
        End Property
        Public Function [Add](point As SeriesPoint) As Integer
            List.Add(point)
            Series.Changed()
            Return List.Count - 1
        End Function
        Public Function [AddPoint](argument As Object, value As Double) As Integer
            Return Add(New SeriesPoint(argument, value))
        End Function
        Public Sub [Remove](point As SeriesPoint)
            List.Remove(point)
            Series.Changed()
        End Sub
        Public Sub [Clear]()
            List.Clear()
            Series.Changed()
        End Sub
        ''' <summary>
        ''' Does nothing in this stub, so each Add, Remove or Clear made before EndUpdate still
        ''' calls Series.Changed and repaints at once. DevExpress, by contrast, holds change
        ''' notifications back until EndUpdate.
        ''' </summary>
        Public Sub [BeginUpdate]()
        End Sub
        Public Sub [EndUpdate]()
            Series.Changed()
        End Sub
    End Class

    Public Class ValueDataMemberCollection
        Friend ReadOnly List As New List(Of String)
        Public Sub [AddRange](members As String())
            List.AddRange(members)
        End Sub
    End Class

    Public Class Series
        Implements ISupportInitialize
        Friend Owner As ChartControl
        Private isVisible As Boolean = True
        Private isChecked As Boolean = True
        Private theView As SeriesViewBase
        Public Property [Name] As String = ""
        Public Property [ArgumentDataMember] As String = ""
        Public ReadOnly Property [ValueDataMembers] As New ValueDataMemberCollection()
        Public Property [DataSource] As Object
        Public Property [ArgumentScaleType] As ScaleType
        Public Property [ValueScaleType] As ScaleType
        Public Property [CheckableInLegend] As Boolean = True
        Public Property [CrosshairLabelPattern] As String = ""
        Public ReadOnly Property [Label] As New SeriesLabelBase()
        Public Property [LabelsVisibility] As Object
        Public Property [ShowInLegend] As Boolean = True
        Public ReadOnly Property [Points] As SeriesPointCollection

        Public Sub New()
            Me.New("", ViewType.Bar)
        End Sub
        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            Points = New SeriesPointCollection(Me)
            ChangeView(viewType)
        End Sub

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        Public Property [View] As SeriesViewBase
            Get
                Return theView
            End Get
            Set(value As SeriesViewBase)
                theView = value
                Changed()
            End Set
        End Property
        Public Sub [ChangeView](viewType As ViewType)
            Select Case viewType
                Case ViewType.Line : View = New LineSeriesView()
                Case ViewType.Point : View = New PointSeriesView()
                Case ViewType.RangeBar : View = New RangeBarSeriesView()
                Case Else : View = New BarSeriesView()
            End Select
        End Sub
        Public Property [Visible] As Boolean
            Get
                Return isVisible
            End Get
            Set(value As Boolean)
                isVisible = value
                Changed()
            End Set
        End Property
        Public Property [CheckedInLegend] As Boolean
            Get
                Return isChecked
            End Get
            Set(value As Boolean)
                isChecked = value
                Changed()
            End Set
        End Property

        Friend ReadOnly Property IsDrawn As Boolean
            Get
                Return isVisible AndAlso isChecked
            End Get
        End Property

        ''' <summary>
        ''' (argument, value) pairs, or (argument, value 1, value 2) for a range bar view: from the bound
        ''' table when there is one, else from Points.
        ''' </summary>
        Friend Function DrawPoints() As List(Of Double())
            Dim r As New List(Of Double())
            Dim n = If(TypeOf View Is RangeBarSeriesView, 2, 1)
            Dim table = TryCast(DataSource, DataTable)
            ' Only a DataTable is read as a data source here. Any other DataSource falls through
            ' to Points, unlike DevExpress, which also binds to lists, DataViews and other IList
            ' or IListSource sources.
            If table IsNot Nothing AndAlso ArgumentDataMember <> "" AndAlso ValueDataMembers.List.Count >= n Then
                For Each row As DataRow In table.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    Dim cells = {row(ArgumentDataMember)}.Concat(ValueDataMembers.List.Take(n).Select(Function(m) row(m))).ToArray()
                    If cells.Any(Function(c) IsDBNull(c)) Then Continue For
                    Add(r, cells.Select(Function(c) CDbl(c)).ToArray())
                Next
            Else
                For Each p In Points.List
                    If p.Values IsNot Nothing AndAlso p.Values.Length >= n Then Add(r, {p.NumericalArgument}.Concat(p.Values.Take(n)).ToArray())
                Next
            End If
            Return r
        End Function

        Private Shared Sub Add(r As List(Of Double()), xy As Double())
            If Not xy.Any(Function(v) Double.IsNaN(v) OrElse Double.IsInfinity(v)) Then r.Add(xy)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeriesCollection
        Friend ReadOnly List As New List(Of Series)
        Friend Owner As ChartControl
        Friend Sub New(owner As ChartControl)
            Me.Owner = owner
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As Series
            Get
                Return List(index)
            End Get
        End Property
        Public ReadOnly Property [Count] As Integer
            Get
                Return List.Count
            End Get
        End Property
        Public Function [Add](series As Series) As Integer
            series.Owner = Owner
            List.Add(series)
            Owner.Touch()
            Return List.Count - 1
        End Function
        Public Sub [AddRange](series As Series())
            For Each s In series
                Add(s)
            Next
        End Sub
        Public Function [IndexOf](series As Series) As Integer
            Return List.IndexOf(series)
        End Function
        Public Sub [RemoveAt](index As Integer)
            List.RemoveAt(index)
            Owner.Touch()
        End Sub
        Public Sub [Clear]()
            List.Clear()
            Owner.Touch()
        End Sub
        ''' <summary>
        ''' Empty in this stub, so Add, RemoveAt and Clear made before EndUpdate each call Touch
        ''' straight away. DevExpress suspends updates until EndUpdate.
        ''' </summary>
        Public Sub [BeginUpdate]()
        End Sub
        Public Sub [EndUpdate]()
            Owner.Touch()
        End Sub
    End Class

    Public Class RectangleIndents
        Public Property [Left] As Integer = 10
        Public Property [Right] As Integer = 10
        Public Property [Top] As Integer = 10
        Public Property [Bottom] As Integer = 10
        Public Property [All] As Integer
            Get
                Return Left
            End Get
            Set(value As Integer)
                Left = value : Right = value : Top = value : Bottom = value
            End Set
        End Property
    End Class

    Public Class Legend
        Public Property [Name] As String = ""
        Public Property [Visibility] As Object
        Public Property [AlignmentHorizontal] As LegendAlignmentHorizontal = LegendAlignmentHorizontal.RightOutside
        Public Property [AlignmentVertical] As LegendAlignmentVertical = LegendAlignmentVertical.Top
        Public Property [Direction] As LegendDirection = LegendDirection.TopToBottom
        Public Property [EnableAntialiasing] As Object
        Public Property [Font] As Font = New Font("Tahoma", 8)
        Public Property [HorizontalIndent] As Integer = 4
        Public Property [VerticalIndent] As Integer = 2
        Public Property [TextOffset] As Integer = 4
        Public ReadOnly Property [Margins] As New RectangleIndents()
        Public ReadOnly Property [Padding] As New RectangleIndents()
        Public Property [MarkerMode] As LegendMarkerMode
        Public Property [MaxHorizontalPercentage] As Integer = 100
        Public Property [MaxVerticalPercentage] As Object = 100
        Public Property [UseCheckBoxes] As Boolean

        Friend Sub Apply(lg As ZG.Legend)
            SetFont(lg.FontSpec, Font)
            lg.Border.Color = Color.DarkGray
            lg.IsHStack = Direction = LegendDirection.LeftToRight
            Select Case True
                Case AlignmentVertical = LegendAlignmentVertical.TopOutside
                    lg.Position = If(AlignmentHorizontal = LegendAlignmentHorizontal.Center, ZG.LegendPos.TopCenter, ZG.LegendPos.Top)
                Case AlignmentVertical = LegendAlignmentVertical.BottomOutside
                    lg.Position = If(AlignmentHorizontal = LegendAlignmentHorizontal.Center, ZG.LegendPos.BottomCenter, ZG.LegendPos.Bottom)
                Case AlignmentHorizontal = LegendAlignmentHorizontal.RightOutside
                    lg.Position = ZG.LegendPos.Right
                Case AlignmentHorizontal = LegendAlignmentHorizontal.Left
                    lg.Position = ZG.LegendPos.InsideTopLeft
                Case AlignmentHorizontal = LegendAlignmentHorizontal.Right
                    lg.Position = ZG.LegendPos.InsideTopRight
                Case Else
                    lg.Position = ZG.LegendPos.TopCenter
            End Select
        End Sub
    End Class

    Public Class CrosshairOptions
        Public Property [ArgumentLineColor] As Color
        Public Property [ValueLineColor] As Color
        Public Property [CrosshairLabelMode] As CrosshairLabelMode
        Public Property [GroupHeaderPattern] As String
        Public Property [ShowArgumentLabels] As Boolean
        Public Property [ShowArgumentLine] As Boolean
        Public Property [ShowValueLabels] As Boolean
        Public Property [ShowValueLine] As Boolean
    End Class

    Public Class RectangularBorder
        Public Property [Visibility] As Object
        Public Property [Color] As Color = Color.DarkGray
    End Class

    Public Class ChartOptionsPrint
        Public Property [SizeMode] As Printing.PrintSizeMode = Printing.PrintSizeMode.None
    End Class

    Public Class SmallChartText
        Public Property [Text] As String = ""
        Public Property [Font] As Font
    End Class

    Public Class DrawOptions
        Public Property [Color] As Color
    End Class

    Public Class CustomDrawSeriesEventArgs
        Inherits EventArgs
        Public ReadOnly Property [Series] As Series
        Public ReadOnly Property [LegendDrawOptions] As New DrawOptions()
        Public Property [LegendMarkerImage] As Bitmap
        Public Property [DisposeLegendMarkerImage] As Boolean
        Friend Sub New(series As Series, color As Color)
            Me.Series = series
            LegendDrawOptions.Color = color
        End Sub
    End Class

    Public Class CustomDrawSeriesPointEventArgs
        Inherits EventArgs
        Public ReadOnly Property [Series] As Series
        Public Property [LabelText] As String
        Friend Sub New(series As Series, text As String)
            Me.Series = series
            LabelText = text
        End Sub
    End Class

    ''' <summary>
    ''' Carries no data in this stub. The DevExpress LegendItemCheckedEventArgs names the checked
    ''' legend item and its new check state, so a handler here must read CheckedInLegend from the
    ''' series itself.
    ''' </summary>
    Public Class LegendItemCheckedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' Empty in this stub, so a handler cannot learn which axis changed or its new range. The
    ''' DevExpress arguments report the axis and its range.
    ''' </summary>
    Public Class AxisRangeChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' The chart control. Every paint, export and print builds a ZedGraph pane from the model and draws
    ''' it; the legend check boxes, mouse-wheel zoom and drag scrolling act on the model.
    ''' </summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' A fixed set of colors handed out by the series' position in Series. PaletteName and
        ''' IndicatorsPaletteName are stored but never read, unlike DevExpress, which picks its
        ''' series colors from the named palette.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(79, 129, 189), Color.FromArgb(192, 80, 77), Color.FromArgb(155, 187, 89),
            Color.FromArgb(128, 100, 162), Color.FromArgb(75, 172, 198), Color.FromArgb(247, 150, 70), Color.FromArgb(44, 77, 117), Color.FromArgb(119, 44, 42)}
        Private theDiagram As XYDiagram
        Private drawnPane As ZG.GraphPane
        Private dragFrom As PointF?
        Private crossAt As PointF?

        Public ReadOnly Property [Series] As SeriesCollection
        Public ReadOnly Property [Titles] As New ChartTitleCollection()
        Public ReadOnly Property [Legend] As New Legend()
        Public ReadOnly Property [CrosshairOptions] As New CrosshairOptions()
        Public ReadOnly Property [BorderOptions] As New RectangularBorder()
        Public ReadOnly Property [OptionsPrint] As New ChartOptionsPrint()
        Public Shadows ReadOnly Property [Padding] As New RectangleIndents()
        ''' <summary>
        ''' Stored only; this stub never draws the text. DevExpress shows SmallChartText in a corner
        ''' of the chart.
        ''' </summary>
        Public ReadOnly Property [SmallChartText] As New SmallChartText()
        Public ReadOnly Property [LookAndFeel] As New DevExpress.LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' Kept but never read, and no animation is ever played. DevExpress animates series
        ''' according to this mode.
        ''' </summary>
        Public Property [AnimationStartMode] As ChartAnimationMode
        Public Property [CacheToMemory] As Boolean
        Public Property [RefreshDataOnRepaint] As Boolean
        Public Property [RuntimeHitTesting] As Boolean
        Public Property [CrosshairEnabled] As Object
        Public Property [PaletteName] As String = ""
        Public Property [IndicatorsPaletteName] As String = ""

        Public Event [CustomDrawSeries] As EventHandler(Of CustomDrawSeriesEventArgs)
        Public Event [CustomDrawSeriesPoint] As EventHandler(Of CustomDrawSeriesPointEventArgs)
        Public Event [LegendItemChecked] As EventHandler(Of LegendItemCheckedEventArgs)
        Public Event [AxisVisualRangeChanged] As EventHandler(Of AxisRangeChangedEventArgs)

        Public Sub New()
            Series = New SeriesCollection(Me)
            Diagram = New XYDiagram()
            BackColor = Color.White
            DoubleBuffered = True
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property [Diagram] As XYDiagram
            Get
                Return theDiagram
            End Get
            Set(value As XYDiagram)
                theDiagram = value
                value.Chart = Me
                Touch()
            End Set
        End Property

        Public Property [SeriesSerializable] As Series()
            Get
                Return Series.List.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        ''' <summary>
        ''' Fixed at True in this stub. In DevExpress the value depends on whether the printing
        ''' library is available.
        ''' </summary>
        Public ReadOnly Property [IsPrintingAvailable] As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Sub Touch()
            If IsHandleCreated Then Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Touch()
        End Sub

        ''' <summary>A new chart holding a copy of this chart's series, points, diagram, titles and settings.</summary>
        Public Function Clone() As Object
            Dim c As New ChartControl()
            Dim map As New Dictionary(Of Object, Object) From {{Me, c}}
            CopyFields(Me, c, GetType(ChartControl), map)
            c.drawnPane = Nothing
            c.crossAt = Nothing
            c.Size = Size
            c.BackColor = BackColor
            Return c
        End Function

        ''' <summary>Builds the ZedGraph pane for the rectangle, raising the custom-draw events on the way.</summary>
        Private Function BuildPane(g As Graphics, rect As Rectangle) As ZG.GraphPane
            Dim p As New ZG.GraphPane(rect, "", "", "")
            p.IsFontsScaled = False
            p.Fill = New ZG.Fill(BackColor)
            p.Border.IsVisible = IsOn(BorderOptions.Visibility, True)
            p.Border.Color = BorderOptions.Color
            p.Margin.Left = Padding.Left
            p.Margin.Right = Padding.Right
            p.Margin.Top = Padding.Top
            p.Margin.Bottom = Padding.Bottom
            Dim shown = Titles.List.Where(Function(t) IsOn(t.Visibility, True) AndAlso t.Text <> "").ToList()
            p.Title.IsVisible = shown.Count > 0
            If shown.Count > 0 Then
                ' All shown titles become one ZedGraph title, stacked line by line in the first
                ' title's font. Each title's Alignment, Indent and own Font are ignored here,
                ' unlike DevExpress, where each title is laid out by its own settings.
                p.Title.Text = String.Join(vbLf, shown.Select(Function(t) t.Text))
                SetFont(p.Title.FontSpec, shown(0).Font)
            End If
            Dim paneVisible = Diagram.DefaultPane.Visible
            Diagram.AxisX.Apply(p.XAxis)
            Diagram.AxisY.Apply(p.YAxis)
            If Not paneVisible Then
                p.XAxis.IsVisible = False
                p.YAxis.IsVisible = False
                p.Chart.Border.IsVisible = False
            End If

            Dim index = 0, bars = 0, barWidth = 0.6, anyInLegend = False
            Dim labelled As New List(Of KeyValuePair(Of Series, Color))
            For Each s In Series.List.ToList()
                Dim color = If(s.View.Color.IsEmpty, Palette(index Mod Palette.Length), s.View.Color)
                index += 1
                If Not s.Visible Then Continue For
                Dim cd As New CustomDrawSeriesEventArgs(s, color)
                RaiseEvent CustomDrawSeries(Me, cd)
                ' The handler's LegendMarkerImage is only disposed here and never drawn. In
                ' DevExpress that image replaces the series' marker in the legend.
                If cd.DisposeLegendMarkerImage AndAlso cd.LegendMarkerImage IsNot Nothing Then cd.LegendMarkerImage.Dispose()
                Dim pts As New ZG.PointPairList()
                If s.IsDrawn AndAlso paneVisible Then
                    For Each xy In s.DrawPoints()
                        If Diagram.AxisY.IsLog AndAlso xy(1) <= 0 Then Continue For
                        If xy.Length > 2 Then pts.Add(xy(0), Math.Max(xy(1), xy(2)), Math.Min(xy(1), xy(2))) Else pts.Add(xy(0), xy(1))
                    Next
                End If
                Dim text = s.Name
                ' Legend check boxes are drawn as the text prefixes "[x] " and "[  ] " in this
                ' stub. DevExpress draws real check boxes in front of the legend items.
                If Legend.UseCheckBoxes AndAlso s.CheckableInLegend Then text = If(s.CheckedInLegend, "[x] ", "[  ] ") & text
                Dim curve As ZG.CurveItem
                If TypeOf s.View Is BarSeriesView Then
                    Dim bv = CType(s.View, BarSeriesView)
                    Dim bi As ZG.BarItem = If(TypeOf bv Is RangeBarSeriesView, p.AddHiLowBar(text, pts, color), p.AddBar(text, pts, color))
                    bi.Bar.Fill = If(bv.FillStyle.FillMode = FillMode.Empty, New ZG.Fill(Drawing.Color.White), New ZG.Fill(color))
                    bi.Bar.Border.Color = color
                    barWidth = bv.BarWidth
                    bars += 1
                    curve = bi
                Else
                    Dim pv = CType(s.View, PointSeriesView)
                    Dim li = p.AddCurve(text, pts, color, ZG.SymbolType.None)
                    Dim lv = TryCast(pv, LineSeriesView)
                    If lv IsNot Nothing Then
                        li.Line.Width = lv.LineStyle.Thickness
                        li.Line.IsAntiAlias = True
                        li.Line.Style = If(lv.LineStyle.DashStyle = DashStyle.Dash, Drawing.Drawing2D.DashStyle.Dash,
                            If(lv.LineStyle.DashStyle = DashStyle.Dot, Drawing.Drawing2D.DashStyle.Dot, Drawing.Drawing2D.DashStyle.Solid))
                        ' Drawn as one path, so the dash pattern runs on across short segments.
                        li.Line.IsSmooth = lv.LineStyle.DashStyle <> DashStyle.Solid
                        li.Line.SmoothTension = 0
                        If IsOn(lv.MarkerVisibility, False) Then pv.PointMarkerOptions.Apply(li.Symbol, color)
                    Else
                        li.Line.IsVisible = False
                        pv.PointMarkerOptions.Apply(li.Symbol, color)
                    End If
                    curve = li
                End If
                curve.Tag = s
                curve.Label.IsVisible = s.ShowInLegend
                anyInLegend = anyInLegend OrElse s.ShowInLegend
                If pts.Count > 0 AndAlso IsOn(s.LabelsVisibility, False) Then labelled.Add(New KeyValuePair(Of Series, Color)(s, color))
            Next
            If bars > 0 Then
                p.BarSettings.ClusterScaleWidthAuto = False
                p.BarSettings.ClusterScaleWidth = barWidth * bars
                p.BarSettings.MinClusterGap = 0
                p.BarSettings.MinBarGap = 0
            End If
            p.Legend.IsVisible = IsOn(Legend.Visibility, True) AndAlso anyInLegend
            Legend.Apply(p.Legend)
            p.AxisChange(g)
            ' CustomDrawSeriesPoint is raised here only for series whose labels are shown, and
            ' only for entries in Points, not for rows of a bound table. DevExpress raises it for
            ' each point drawn.
            For Each l In labelled
                AddPointLabels(p, l.Key, l.Value)
            Next
            Return p
        End Function

        ''' <summary>Point labels: the value, or the text a CustomDrawSeriesPoint handler gives.</summary>
        Private Sub AddPointLabels(p As ZG.GraphPane, s As Series, color As Color)
            Dim lift = 4 + If(TypeOf s.View Is PointSeriesView, CType(s.View, PointSeriesView).PointMarkerOptions.Size / 2, 0)
            For Each pt In s.Points.List
                If pt.Values Is Nothing OrElse pt.Values.Length = 0 Then Continue For
                Dim e As New CustomDrawSeriesPointEventArgs(s, pt.Values(0).ToString())
                RaiseEvent CustomDrawSeriesPoint(Me, e)
                ' Placed a few pixels above the marker.
                Dim at = p.GeneralTransform(pt.NumericalArgument, pt.Values(0), ZG.CoordType.AxisXYScale)
                Dim x, y As Double
                p.ReverseTransform(New PointF(at.X, CSng(at.Y - lift)), x, y)
                Dim t As New ZG.TextObj(e.LabelText, x, y, ZG.CoordType.AxisXYScale, ZG.AlignH.Center, ZG.AlignV.Bottom)
                SetFont(t.FontSpec, s.Label.Font)
                t.FontSpec.FontColor = color
                t.FontSpec.Border.IsVisible = False
                t.FontSpec.Fill.IsVisible = False
                t.IsClippedToChartRect = True
                p.GraphObjList.Add(t)
            Next
        End Sub

        Private Function DrawChart(g As Graphics, rect As Rectangle) As ZG.GraphPane
            g.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias
            Dim p = BuildPane(g, rect)
            p.Draw(g)
            Return p
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ClientSize.Width < 2 OrElse ClientSize.Height < 2 Then Return
            drawnPane = DrawChart(e.Graphics, ClientRectangle)
            If crossAt.HasValue Then DrawCrosshair(e.Graphics, drawnPane, crossAt.Value)
        End Sub

        ''' <summary>
        ''' The crosshair at the pointer: argument and value lines as CrosshairOptions ask, and a box with
        ''' GroupHeaderPattern for the argument and each shown series' nearest point by its CrosshairLabelPattern.
        ''' </summary>
        Private Sub DrawCrosshair(g As Graphics, p As ZG.GraphPane, at As PointF)
            Dim x, y As Double
            p.ReverseTransform(at, x, y)
            Dim r = p.Chart.Rect
            With CrosshairOptions
                If .ShowArgumentLine Then
                    Using pen As New Pen(If(.ArgumentLineColor.IsEmpty, Color.Gray, .ArgumentLineColor))
                        g.DrawLine(pen, at.X, r.Top, at.X, r.Bottom)
                    End Using
                End If
                If .ShowValueLine Then
                    Using pen As New Pen(If(.ValueLineColor.IsEmpty, Color.Gray, .ValueLineColor))
                        g.DrawLine(pen, r.Left, at.Y, r.Right, at.Y)
                    End Using
                End If
            End With
            Dim lines As New List(Of KeyValuePair(Of String, Color)) From {
                New KeyValuePair(Of String, Color)(FillPattern(If(CrosshairOptions.GroupHeaderPattern, ""), x, y, "{A:G5}"), Color.Black)}
            For Each c In p.CurveList
                Dim s = TryCast(c.Tag, Series)
                If s Is Nothing OrElse c.Points.Count = 0 Then Continue For
                Dim best = 0
                For i = 1 To c.Points.Count - 1
                    If Math.Abs(c.Points(i).X - x) < Math.Abs(c.Points(best).X - x) Then best = i
                Next
                lines.Add(New KeyValuePair(Of String, Color)(FillPattern(s.CrosshairLabelPattern, c.Points(best).X, c.Points(best).Y, s.Name & ": {V:G5}"), c.Color))
            Next
            Using f As New Font("Tahoma", 8)
                Dim h = f.GetHeight(g), w = lines.Max(Function(l) g.MeasureString(l.Key, f).Width)
                Dim box As New RectangleF(at.X + 12, at.Y + 12, w + 8, h * lines.Count + 6)
                If box.Right > Width Then box.X = at.X - 12 - box.Width
                If box.Bottom > Height Then box.Y = Math.Max(0, at.Y - 12 - box.Height)
                g.FillRectangle(Brushes.White, box)
                g.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
                For i = 0 To lines.Count - 1
                    Using b As New SolidBrush(lines(i).Value)
                        g.DrawString(lines(i).Key, f, b, box.X + 4, box.Y + 3 + i * h)
                    End Using
                Next
            End Using
        End Sub

        ''' <summary>Puts the argument into {A:format} and the value into {V:format}.</summary>
        Private Shared Function FillPattern(pattern As String, a As Double, v As Double, dflt As String) As String
            ' Only {A} and {V} placeholders are filled here; any other placeholder stays as
            ' literal text. DevExpress patterns also take, for example, {S} for the series name.
            If pattern = "" Then pattern = dflt
            Return System.Text.RegularExpressions.Regex.Replace(pattern, "\{([AV])(?::([^}]*))?\}",
                Function(m) If(m.Groups(1).Value = "A", a, v).ToString(If(m.Groups(2).Success, m.Groups(2).Value, "G5")))
        End Function

        Private Function ChartImage() As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
            Using g = Graphics.FromImage(bmp)
                DrawChart(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
            End Using
            Return bmp
        End Function

        Public Sub [ExportToImage](filePath As String, format As ImageFormat)
            ' Through a FileStream, so the program's backslash paths follow MONO_IOMAP.
            Using stream As New FileStream(filePath, FileMode.Create)
                ExportToImage(stream, format)
            End Using
        End Sub

        Public Sub [ExportToImage](stream As Stream, format As ImageFormat)
            Using bmp = ChartImage()
                bmp.Save(stream, format)
            End Using
        End Sub

        ''' <summary>Print preview of the chart; SizeMode Zoom fits it to the page margins.</summary>
        Public Sub [ShowRibbonPrintPreview]()
            ' A standard WinForms PrintPreviewDialog is shown, and each page holds one bitmap of
            ' the chart at its on-screen size. DevExpress opens its own ribbon print preview form
            ' instead.
            Using doc As New PrintDocument(), dlg As New PrintPreviewDialog()
                doc.DocumentName = If(Titles.Count > 0, Titles(0).Text, Name)
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Using bmp = ChartImage()
                            Dim r = e.MarginBounds
                            Dim scale = If(OptionsPrint.SizeMode = Printing.PrintSizeMode.Zoom, Math.Min(r.Width / bmp.Width, r.Height / bmp.Height), 1.0)
                            e.Graphics.DrawImage(bmp, New RectangleF(r.X, r.Y, CSng(bmp.Width * scale), CSng(bmp.Height * scale)))
                        End Using
                    End Sub
                dlg.Document = doc
                dlg.ShowDialog()
            End Using
        End Sub

        ''' <summary>A click on a legend item with a check box checks or unchecks its series.</summary>
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If drawnPane Is Nothing OrElse Not Legend.UseCheckBoxes Then Return
            Dim i As Integer
            If drawnPane.Legend.FindPoint(e.Location, drawnPane, drawnPane.CalcScaleFactor(), i) AndAlso i >= 0 AndAlso i < drawnPane.CurveList.Count Then
                Dim s = TryCast(drawnPane.CurveList(i).Tag, Series)
                If s Is Nothing OrElse Not s.CheckableInLegend Then Return
                s.CheckedInLegend = Not s.CheckedInLegend
                RaiseEvent LegendItemChecked(Me, New LegendItemCheckedEventArgs())
            End If
        End Sub

        ''' <summary>The mouse wheel zooms the axes whose zooming the diagram enables, around the pointer.</summary>
        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If drawnPane Is Nothing OrElse Not drawnPane.Chart.Rect.Contains(e.Location) Then Return
            Dim x, y As Double
            drawnPane.ReverseTransform(e.Location, x, y)
            Dim f = If(e.Delta > 0, 0.8, 1.25)
            Dim changed = False
            If Diagram.EnableAxisXZooming Then changed = Zoom(Diagram.AxisX, x, f)
            If Diagram.EnableAxisYZooming AndAlso Not Diagram.AxisY.IsLog Then changed = Zoom(Diagram.AxisY, y, f) OrElse changed
            If changed Then RaiseEvent AxisVisualRangeChanged(Me, New AxisRangeChangedEventArgs())
        End Sub

        Private Shared Function Zoom(axis As Axis2D, at As Double, f As Double) As Boolean
            Dim v = axis.VisualLimits(), w = axis.WholeLimits()
            Dim lo = Math.Max(w(0), at - (at - v(0)) * f), hi = Math.Min(w(1), at + (v(1) - at) * f)
            If hi <= lo Then Return False
            axis.VisualRange.SetMinMaxValues(lo, hi)
            Return True
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left AndAlso drawnPane IsNot Nothing AndAlso drawnPane.Chart.Rect.Contains(e.Location) Then dragFrom = e.Location
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            crossAt = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            dragFrom = Nothing
        End Sub

        ''' <summary>Dragging scrolls the axes whose scrolling the diagram enables, inside their whole range.</summary>
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not dragFrom.HasValue Then
                Dim hover = drawnPane IsNot Nothing AndAlso IsOn(CrosshairEnabled, True) AndAlso drawnPane.Chart.Rect.Contains(e.Location)
                If hover OrElse crossAt.HasValue Then
                    crossAt = If(hover, e.Location, CType(Nothing, PointF?))
                    Invalidate()
                End If
                Return
            End If
            If drawnPane Is Nothing Then Return
            Dim x0, y0, x1, y1 As Double
            drawnPane.ReverseTransform(dragFrom.Value, x0, y0)
            drawnPane.ReverseTransform(e.Location, x1, y1)
            Dim changed = False
            If Diagram.EnableAxisXScrolling Then changed = Scroll(Diagram.AxisX, x0 - x1)
            If Diagram.EnableAxisYScrolling AndAlso Not Diagram.AxisY.IsLog Then changed = Scroll(Diagram.AxisY, y0 - y1) OrElse changed
            If changed Then
                dragFrom = e.Location
                RaiseEvent AxisVisualRangeChanged(Me, New AxisRangeChangedEventArgs())
            End If
        End Sub

        Private Shared Function Scroll(axis As Axis2D, d As Double) As Boolean
            Dim v = axis.VisualLimits(), w = axis.WholeLimits()
            d = Math.Max(w(0) - v(0), Math.Min(w(1) - v(1), d))
            If d = 0 OrElse v(1) - v(0) >= w(1) - w(0) Then Return False
            axis.VisualRange.SetMinMaxValues(v(0) + d, v(1) + d)
            Return True
        End Function
    End Class
End Namespace

Namespace Global.DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        [None]
        [Zoom]
    End Enum
End Namespace
