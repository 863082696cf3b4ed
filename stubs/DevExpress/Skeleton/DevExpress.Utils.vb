Namespace Global.DevExpress.Utils
    Public Enum AnchorAlignment
        [Bottom]
        [Left]
    End Enum

    Public Class AppearanceObject
        Public Property [BackColor] As Global.System.Drawing.Color
        Public Property [BackColor2] As Global.System.Drawing.Color
        Public Property [BorderColor] As Global.System.Drawing.Color
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [FontStyleDelta] As Global.System.Drawing.FontStyle
        Public Property [ForeColor] As Global.System.Drawing.Color
        Public Property [ForeColor2] As Global.System.Drawing.Color
        Public Property [GradientMode] As Global.System.Drawing.Drawing2D.LinearGradientMode
        Public Property [Image] As Global.System.Drawing.Image
        Public Property [Options] As Global.DevExpress.Utils.AppearanceOptions
        Public Property [TextOptions] As Global.DevExpress.Utils.TextOptions
    End Class

    Public Class AppearanceObjectEx
        Inherits Global.DevExpress.Utils.AppearanceObject
        Public Property [BackColor] As Global.System.Drawing.Color
        Public Property [BorderColor] As Global.System.Drawing.Color
        Public Property [FontStyleDelta] As Global.System.Drawing.FontStyle
        Public Property [ForeColor] As Global.System.Drawing.Color
        Public Property [Options] As Global.DevExpress.Utils.AppearanceOptions
    End Class

    Public Class AppearanceOptions
        Public Property [UseBackColor] As Boolean
        Public Property [UseBorderColor] As Boolean
        Public Property [UseFont] As Boolean
        Public Property [UseForeColor] As Boolean
        Public Property [UseImage] As Boolean
        Public Property [UseTextOptions] As Boolean
    End Class

    Public Enum DefaultBoolean
        [False]
        [True]
    End Enum

    Public Class DxImageUri
        Public Property [Uri] As String
    End Class

    Public Enum FormatType
        [Custom]
        [DateTime]
    End Enum

    Public Enum HorzAlignment
        [Center]
        [Far]
        [Near]
    End Enum

    Public Class ImageCollection
        Public Sub New()
        End Sub
        Public Property [Images] As Object
        Public Property [ImageSize] As Global.System.Drawing.Size
    End Class

    Public Class KeyShortcut
        Public Sub New(Optional a0 As Object = Nothing)
        End Sub
    End Class

    Public Enum Locations
        [Default]
        [Left]
        [Right]
        [Top]
    End Enum

    Public Class SerializableAppearanceObject
        Inherits Global.DevExpress.Utils.AppearanceObject
        Public Sub New()
        End Sub
        Public Property [BackColor] As Global.System.Drawing.Color
        Public Property [BorderColor] As Global.System.Drawing.Color
        Public Property [ForeColor] As Global.System.Drawing.Color
        Public Property [Options] As Global.DevExpress.Utils.AppearanceOptions
    End Class

    Public Class TextOptions
        Public Property [HAlignment] As Global.DevExpress.Utils.HorzAlignment
        Public Property [VAlignment] As Global.DevExpress.Utils.VertAlignment
        Public Property [WordWrap] As Global.DevExpress.Utils.WordWrap
    End Class

    Public Enum ToolTipAnchor
        [Default]
    End Enum

    Public Enum VertAlignment
        [Center]
        [Top]
    End Enum

    Public Enum WordWrap
        [NoWrap]
        [Wrap]
    End Enum
End Namespace
