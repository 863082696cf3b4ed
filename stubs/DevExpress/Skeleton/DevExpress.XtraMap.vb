Namespace Global.DevExpress.XtraMap
    Public Class ColorizerColorItem
        Public Sub New(Optional a0 As Object = Nothing)
        End Sub
    End Class

    Public Class EPSG4326Projection
        Public Sub New()
        End Sub
    End Class

    Public Class GeoMapCoordinateSystem
        Public Sub New()
        End Sub
        Public Property [Projection] As Global.DevExpress.XtraMap.EPSG4326Projection
    End Class

    Public Class GeoPoint
        Public Sub New(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
    End Class

    Public Class GraphColorizer
        Inherits Global.DevExpress.XtraMap.MapColorizer
        Public Sub New()
        End Sub
        Public Property [ColorItems] As Object
    End Class

    Public Class LayerCollection
        Public Function [Add](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class ListSourceDataAdapter
        Public Sub New()
        End Sub
    End Class

    Public Class MapBubble
        Public Sub New()
        End Sub
        Public Property [Location] As Object
        Public Property [Size] As Object
        Public Property [Stroke] As Object
    End Class

    Public Class MapColorizer
    End Class

    Public Class MapControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Function [CalcHitInfo](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [CoordinateSystem] As Global.DevExpress.XtraMap.GeoMapCoordinateSystem
        Public Property [EnableAnimation] As Boolean
        Public Function [ExportToImage](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [ImageList] As Global.DevExpress.Utils.ImageCollection
        Public Property [InitialMapSize] As Global.System.Drawing.Size
        Public Property [Layers] As Global.DevExpress.XtraMap.LayerCollection
        Public Property [LookAndFeel] As Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property [MaxZoomLevel] As Integer
        Public Property [NavigationPanelOptions] As Object
        Public Property [PrintOptions] As Object
        Public Property [RenderMode] As Global.DevExpress.XtraMap.RenderMode
        Public Function [ResumeRender]() As Object
            Return Nothing
        End Function
        Public Function [ShowRibbonPrintPreview]() As Object
            Return Nothing
        End Function
        Public Property [ShowToolTips] As Boolean
        Public Function [SuspendRender]() As Object
            Return Nothing
        End Function
    End Class

    Public Class MapCustomElement
        Public Sub New()
        End Sub
        Public Property [Image] As Global.System.Drawing.Bitmap
        Public Property [ImageIndex] As Integer
        Public Property [Location] As Global.DevExpress.XtraMap.GeoPoint
        Public Property [Text] As String
    End Class

    Public Class MapItemCollection
        Public Function [Add](Optional a0 As Object = Nothing) As Object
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
    End Class

    Public Class MapItemStorage
        Public Sub New()
        End Sub
        Public Property [Items] As Global.DevExpress.XtraMap.MapItemCollection
    End Class

    Public Class MapLine
        Public Sub New()
        End Sub
        Public Property [Point1] As Object
        Public Property [Point2] As Object
        Public Property [Stroke] As Object
        Public Property [StrokeWidth] As Object
    End Class

    Public Class MapPolyline
        Public Sub New()
        End Sub
        Public Property [Points] As Object
        Public Property [Stroke] As Object
        Public Property [StrokeWidth] As Object
    End Class

    Public Enum MapPrintSizeMode
        [Stretch]
    End Enum

    Public Enum RenderMode
        [AutoDetect]
        [Native]
    End Enum

    Public Class ShapefileDataAdapter
        Inherits Global.DevExpress.XtraMap.MapItemStorage
        Public Sub New()
        End Sub
        Public Property [FileUri] As Object
    End Class

    Public Class VectorItemsLayer
        Public Sub New()
        End Sub
        Public Property [Colorizer] As Object
        Public Property [Data] As Global.DevExpress.XtraMap.MapItemStorage
        Public Property [EnableHighlighting] As Boolean
        Public Property [EnableSelection] As Boolean
        Public Property [ItemStyle] As Object
    End Class
End Namespace
