Namespace Global.DevExpress.XtraCharts
    Public Enum AggregateFunction
        [Average]
        [Maximum]
        [Minimum]
        [None]
    End Enum

    Public Class Axis
        Inherits Global.DevExpress.XtraCharts.Axis2D
    End Class

    Public Class Axis2D
        Public Property [Label] As Object
        Public Property [Title] As Object
    End Class

    Public Class AxisLabel
        Public Property [Angle] As Integer
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [TextPattern] As String
        Public Property [Visible] As Boolean
    End Class

    Public Class AxisRangeChangedEventArgs
        Inherits System.EventArgs
    End Class

    Public Class AxisTitle
        Public Property [Alignment] As Global.System.Drawing.StringAlignment
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [Text] As String
        Public Property [Visibility] As Global.DevExpress.Utils.DefaultBoolean
    End Class

    Public Class AxisX
        Inherits Global.DevExpress.XtraCharts.Axis
        Public Property [CrosshairAxisLabelOptions] As Object
        Public Property [GridLines] As Global.DevExpress.XtraCharts.GridLines
        Public Property [Label] As Global.DevExpress.XtraCharts.AxisLabel
        Public Property [NumericScaleOptions] As Global.DevExpress.XtraCharts.NumericScaleOptions
        Public Property [Tickmarks] As Object
        Public Property [Title] As Global.DevExpress.XtraCharts.AxisTitle
        Public Property [Visibility] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [VisibleInPanesSerializable] As String
        Public Property [VisualRange] As Global.DevExpress.XtraCharts.VisualAxisRange
        Public Property [WholeRange] As Global.DevExpress.XtraCharts.WholeAxisRange
    End Class

    Public Class AxisY
        Inherits Global.DevExpress.XtraCharts.Axis
        Public Property [GridLines] As Global.DevExpress.XtraCharts.GridLines
        Public Property [Label] As Global.DevExpress.XtraCharts.AxisLabel
        Public Property [Logarithmic] As Boolean
        Public Property [MinorCount] As Integer
        Public Property [NumericScaleOptions] As Global.DevExpress.XtraCharts.NumericScaleOptions
        Public Property [Tickmarks] As Object
        Public Property [Title] As Global.DevExpress.XtraCharts.AxisTitle
        Public Property [VisibleInPanesSerializable] As String
        Public Property [VisualRange] As Global.DevExpress.XtraCharts.VisualAxisRange
        Public Property [WholeRange] As Global.DevExpress.XtraCharts.WholeAxisRange
    End Class

    Public Class AxisY2D
        Inherits Global.DevExpress.XtraCharts.AxisY
    End Class

    Public Class BarSeriesView
        Inherits Global.DevExpress.XtraCharts.LineSeriesView
        Public Property [BarWidth] As Double
        Public Property [Color] As Global.System.Drawing.Color
        Public Property [FillStyle] As Object
    End Class

    Public Enum ChartAnimationMode
        [OnDataChanged]
    End Enum

    Public Class ChartControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [AnimationStartMode] As Global.DevExpress.XtraCharts.ChartAnimationMode
        Public Event [AxisVisualRangeChanged] As System.EventHandler(Of DevExpress.XtraCharts.AxisRangeChangedEventArgs)
        Public Function [BeginInit]() As Object
            Return Nothing
        End Function
        Public Property [BorderOptions] As Object
        Public Property [CacheToMemory] As Boolean
        Public Function [Clone]() As Object
            Return Nothing
        End Function
        Public Property [CrosshairEnabled] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [CrosshairOptions] As Global.DevExpress.XtraCharts.CrosshairOptions
        Public Event [CustomDrawSeries] As System.EventHandler(Of DevExpress.XtraCharts.CustomDrawSeriesEventArgs)
        Public Event [CustomDrawSeriesPoint] As System.EventHandler(Of DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs)
        Public Property [Diagram] As Global.DevExpress.XtraCharts.XYDiagram
        Public Function [EndInit]() As Object
            Return Nothing
        End Function
        Public Function [ExportToImage](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [IndicatorsPaletteName] As String
        Public Property [IsPrintingAvailable] As Object
        Public Property [Legend] As Global.DevExpress.XtraCharts.Legend
        Public Event [LegendItemChecked] As System.EventHandler(Of DevExpress.XtraCharts.LegendItemCheckedEventArgs)
        Public Property [LookAndFeel] As Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property [OptionsPrint] As Object
        Public Shadows Property [Padding] As Object
        Public Property [PaletteName] As String
        Public Property [RefreshDataOnRepaint] As Boolean
        Public Property [RuntimeHitTesting] As Boolean
        Public Property [Series] As Global.DevExpress.XtraCharts.SeriesCollection
        Public Property [SeriesSerializable] As Global.DevExpress.XtraCharts.Series()
        Public Function [ShowRibbonPrintPreview]() As Object
            Return Nothing
        End Function
        Public Property [SmallChartText] As Object
        Public Property [Titles] As Global.DevExpress.XtraCharts.ChartTitleCollection
    End Class

    Public Class ChartTitle
        Inherits Global.DevExpress.XtraCharts.Title
        Public Sub New()
        End Sub
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [Text] As String
        Public Property [Visibility] As Global.DevExpress.Utils.DefaultBoolean
    End Class

    Public Class ChartTitleCollection
        Default Public Property Item(ByVal index As Object) As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Function [Add](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Enum CrosshairLabelMode
        [ShowCommonForAllSeries]
    End Enum

    Public Class CrosshairOptions
        Public Property [ArgumentLineColor] As Global.System.Drawing.Color
        Public Property [CrosshairLabelMode] As Global.DevExpress.XtraCharts.CrosshairLabelMode
        Public Property [GroupHeaderPattern] As String
        Public Property [ShowArgumentLabels] As Boolean
        Public Property [ShowArgumentLine] As Boolean
        Public Property [ShowValueLabels] As Boolean
        Public Property [ShowValueLine] As Boolean
        Public Property [ValueLineColor] As Global.System.Drawing.Color
    End Class

    Public Class CustomDrawSeriesEventArgs
        Inherits System.EventArgs
        Public Property [DisposeLegendMarkerImage] As Boolean
        Public Property [LegendDrawOptions] As Object
        Public Property [LegendMarkerImage] As Global.System.Drawing.Bitmap
        Public Property [Series] As Object
    End Class

    Public Class CustomDrawSeriesPointEventArgs
        Inherits System.EventArgs
        Public Property [LabelText] As String
        Public Property [Series] As Object
    End Class

    Public Enum DashStyle
        [Dash]
        [Dot]
        [Solid]
    End Enum

    Public Class DockableTitle
        Inherits Global.DevExpress.XtraCharts.ChartTitle
        Public Property [Indent] As Integer
    End Class

    Public Enum FillMode
        [Empty]
        [Solid]
    End Enum

    Public Class FillStyle2D
        Public Property [FillMode] As Global.DevExpress.XtraCharts.FillMode
    End Class

    Public Class GridLines
        Public Property [MinorVisible] As Boolean
        Public Property [Visible] As Boolean
    End Class

    Public Class Legend
        Public Property [AlignmentHorizontal] As Global.DevExpress.XtraCharts.LegendAlignmentHorizontal
        Public Property [AlignmentVertical] As Global.DevExpress.XtraCharts.LegendAlignmentVertical
        Public Property [Direction] As Global.DevExpress.XtraCharts.LegendDirection
        Public Property [EnableAntialiasing] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [HorizontalIndent] As Integer
        Public Property [Margins] As Global.DevExpress.XtraCharts.RectangleIndents
        Public Property [MarkerMode] As Global.DevExpress.XtraCharts.LegendMarkerMode
        Public Property [MaxHorizontalPercentage] As Integer
        Public Property [MaxVerticalPercentage] As Object
        Public Property [Name] As String
        Public Property [Padding] As Object
        Public Property [TextOffset] As Integer
        Public Property [UseCheckBoxes] As Boolean
        Public Property [VerticalIndent] As Integer
        Public Property [Visibility] As Object
    End Class

    Public Enum LegendAlignmentHorizontal
        [Center]
        [Left]
        [Right]
        [RightOutside]
    End Enum

    Public Enum LegendAlignmentVertical
        [BottomOutside]
        [Top]
        [TopOutside]
    End Enum

    Public Enum LegendDirection
        [LeftToRight]
        [TopToBottom]
    End Enum

    Public Class LegendItemCheckedEventArgs
        Inherits System.EventArgs
    End Class

    Public Enum LegendMarkerMode
        [CheckBox]
        [Marker]
    End Enum

    Public Class LineSeriesView
        Inherits Global.DevExpress.XtraCharts.PointSeriesView
        Public Sub New()
        End Sub
        Public Property [Color] As Global.System.Drawing.Color
        Public Property [LineMarkerOptions] As Object
        Public Property [LineStyle] As Global.DevExpress.XtraCharts.LineStyle
        Public Property [MarkerVisibility] As Global.DevExpress.Utils.DefaultBoolean
    End Class

    Public Class LineStyle
        Public Property [DashStyle] As Global.DevExpress.XtraCharts.DashStyle
        Public Property [LineJoin] As Global.System.Drawing.Drawing2D.LineJoin
        Public Property [Thickness] As Integer
    End Class

    Public Enum MarkerKind
        [Circle]
        [Cross]
        [Diamond]
        [Square]
        [Triangle]
    End Enum

    Public Enum NumericGridAlignment
        [Custom]
        [Ones]
    End Enum

    Public Enum NumericMeasureUnit
        [Custom]
        [Ones]
    End Enum

    Public Class NumericScaleOptions
        Public Property [AggregateFunction] As Global.DevExpress.XtraCharts.AggregateFunction
        Public Property [AutoGrid] As Boolean
        Public Property [CustomGridAlignment] As Double
        Public Property [CustomMeasureUnit] As Double
        Public Property [GridAlignment] As Global.DevExpress.XtraCharts.NumericGridAlignment
        Public Property [GridSpacing] As Double
        Public Property [MeasureUnit] As Global.DevExpress.XtraCharts.NumericMeasureUnit
        Public Property [ScaleMode] As Global.DevExpress.XtraCharts.ScaleMode
    End Class

    Public Class PointSeriesView
        Public Property [Color] As Global.System.Drawing.Color
        Public Property [PointMarkerOptions] As Global.DevExpress.XtraCharts.SimpleMarker
    End Class

    Public Class Range
        Public Property [Auto] As Boolean
        Public Property [AutoSideMargins] As Boolean
        Public Property [MaxValue] As Integer
        Public Property [MinValue] As Double
        Public Property [SideMarginsValue] As Integer
    End Class

    Public Class RectangleIndents
        Public Property [All] As Integer
        Public Property [Left] As Integer
        Public Property [Right] As Integer
        Public Property [Top] As Integer
    End Class

    Public Enum ScaleMode
        [Automatic]
        [Continuous]
        [Manual]
    End Enum

    Public Enum ScaleType
        [DateTime]
        [Numerical]
    End Enum

    Public Class Series
        Public Sub New()
        End Sub
        Public Sub New(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
        Public Property [ArgumentDataMember] As String
        Public Property [ArgumentScaleType] As Global.DevExpress.XtraCharts.ScaleType
        Public Function [ChangeView](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [CheckableInLegend] As Boolean
        Public Property [CheckedInLegend] As Boolean
        Public Property [CrosshairLabelPattern] As String
        Public Property [DataSource] As System.Data.DataTable
        Public Property [Label] As Global.DevExpress.XtraCharts.SeriesLabelBase
        Public Property [LabelsVisibility] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [Name] As String
        Public Property [Points] As Global.DevExpress.XtraCharts.SeriesPointCollection
        Public Property [ShowInLegend] As Boolean
        Public Property [ValueDataMembers] As Global.DevExpress.XtraCharts.ValueDataMemberCollection
        Public Property [ValueScaleType] As Global.DevExpress.XtraCharts.ScaleType
        Public Property [View] As Global.DevExpress.XtraCharts.LineSeriesView
        Public Property [Visible] As Boolean
    End Class

    Public Class SeriesCollection
        Default Public Property Item(ByVal index As Object) As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Function [Add](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [BeginUpdate]() As Object
            Return Nothing
        End Function
        Public Function [Clear]() As Object
            Return Nothing
        End Function
        Public Property [Count] As Object
        Public Function [EndUpdate]() As Object
            Return Nothing
        End Function
        Public Function [IndexOf](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [RemoveAt](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class SeriesLabelBase
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [LineVisibility] As Global.DevExpress.Utils.DefaultBoolean
    End Class

    Public Class SeriesPoint
        Public Sub New(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
        Public Property [Argument] As Object
        Public Property [NumericalArgument] As Single
        Public Property [Values] As Object
    End Class

    Public Class SeriesPointCollection
        Default Public Property Item(ByVal index As Object) As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Function [Add](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [AddPoint](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [BeginUpdate]() As Object
            Return Nothing
        End Function
        Public Function [Clear]() As Object
            Return Nothing
        End Function
        Public Property [Count] As Object
        Public Function [EndUpdate]() As Object
            Return Nothing
        End Function
        Public Function [Remove](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class SimpleMarker
        Public Property [BorderColor] As Global.System.Drawing.Color
        Public Property [BorderVisible] As Boolean
        Public Property [FillStyle] As Object
        Public Property [Kind] As Global.DevExpress.XtraCharts.MarkerKind
        Public Property [Size] As Integer
    End Class

    Public Class Title
        Inherits Global.DevExpress.XtraCharts.AxisTitle
        Public Property [Text] As String
    End Class

    Public Class ValueDataMemberCollection
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Enum ViewType
        [Bar]
        [Line]
        [Point]
    End Enum

    Public Class VisualAxisRange
        Inherits Global.DevExpress.XtraCharts.Range
        Public Property [Auto] As Boolean
        Public Property [AutoSideMargins] As Boolean
        Public Property [MaxValue] As Object
        Public Property [MinValue] As Object
        Public Function [SetMinMaxValues](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [SideMarginsValue] As Double
    End Class

    Public Class WholeAxisRange
        Inherits Global.DevExpress.XtraCharts.Range
        Public Property [Auto] As Boolean
        Public Property [AutoSideMargins] As Boolean
        Public Property [MaxValue] As Object
        Public Property [MinValue] As Object
        Public Function [SetMinMaxValues](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [SideMarginsValue] As Double
    End Class

    Public Class XYDiagram
        Public Sub New()
        End Sub
        Public Property [AxisX] As Global.DevExpress.XtraCharts.AxisX
        Public Property [AxisY] As Global.DevExpress.XtraCharts.AxisY
        Public Property [DefaultPane] As Object
        Public Property [EnableAxisXScrolling] As Boolean
        Public Property [EnableAxisXZooming] As Boolean
        Public Property [EnableAxisYScrolling] As Boolean
        Public Property [EnableAxisYZooming] As Boolean
    End Class
End Namespace
