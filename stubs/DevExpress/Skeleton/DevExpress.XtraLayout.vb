Namespace Global.DevExpress.XtraLayout
    Public Class BaseLayoutItem
    End Class

    Public Class EmptySpaceItem
        Inherits Global.DevExpress.XtraLayout.BaseLayoutItem
        Public Sub New()
        End Sub
        Public Property [AllowHotTrack] As Boolean
        Public Property [CustomizationFormText] As String
        Public Property [Location] As Global.System.Drawing.Point
        Public Property [MaxSize] As Global.System.Drawing.Size
        Public Property [MinSize] As Global.System.Drawing.Size
        Public Property [Name] As String
        Public Property [Padding] As Global.DevExpress.XtraLayout.Utils.Padding
        Public Property [Size] As Global.System.Drawing.Size
        Public Property [SizeConstraintsType] As Global.DevExpress.XtraLayout.SizeConstraintsType
        Public Property [Text] As String
        Public Property [TextSize] As Global.System.Drawing.Size
        Public Property [Visibility] As Global.DevExpress.XtraLayout.Utils.LayoutVisibility
        Public Property [Width] As Integer
    End Class

    Public Class LayoutControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [Appearance] As Object
        Public Function [BestFit]() As Object
            Return Nothing
        End Function
        Public Property [LookAndFeel] As Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property [OptionsCustomizationForm] As Global.DevExpress.XtraLayout.OptionsCustomizationForm
        Public Property [OptionsView] As Object
        Public Property [Root] As Global.DevExpress.XtraLayout.LayoutControlGroup
    End Class

    Public Class LayoutControlGroup
        Inherits Global.DevExpress.XtraLayout.BaseLayoutItem
        Public Sub New()
        End Sub
        Public Property [AllowBorderColorBlending] As Boolean
        Public Property [AppearanceGroup] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceItemCaption] As Global.DevExpress.Utils.AppearanceObject
        Public Property [CaptionImageOptions] As Object
        Public Property [CustomizationFormText] As String
        Public Property [EnableIndentsWithoutBorders] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [GroupBordersVisible] As Boolean
        Public Property [Items] As Global.DevExpress.XtraLayout.LayoutGroupItemCollection
        Public Property [Location] As Global.System.Drawing.Point
        Public Property [Name] As String
        Public Property [OptionsItemText] As Global.DevExpress.XtraLayout.OptionsItemText
        Public Property [OptionsTableLayoutItem] As Object
        Public Property [Padding] As Global.DevExpress.XtraLayout.Utils.Padding
        Public Property [Size] As Global.System.Drawing.Size
        Public Property [Spacing] As Global.DevExpress.XtraLayout.Utils.Padding
        Public Property [Tag] As String
        Public Property [Text] As String
        Public Property [TextLocation] As Global.DevExpress.Utils.Locations
        Public Property [TextVisible] As Boolean
        Public Property [Visibility] As Global.DevExpress.XtraLayout.Utils.LayoutVisibility
    End Class

    Public Class LayoutControlItem
        Inherits Global.DevExpress.XtraLayout.BaseLayoutItem
        Public Sub New()
        End Sub
        Public Property [AppearanceItemCaption] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceItemCaptionDisabled] As Object
        Public Event [Click] As System.EventHandler
        Public Property [Control] As System.Windows.Forms.Control
        Public Property [ControlAlignment] As Global.System.Drawing.ContentAlignment
        Public Property [CustomizationFormText] As String
        Public Property [Enabled] As Boolean
        Public Property [ImageOptions] As Object
        Public Property [Location] As Global.System.Drawing.Point
        Public Property [MaxSize] As Global.System.Drawing.Size
        Public Property [MinSize] As Global.System.Drawing.Size
        Public Property [Name] As String
        Public Property [Padding] As Global.DevExpress.XtraLayout.Utils.Padding
        Public Property [Size] As Global.System.Drawing.Size
        Public Property [SizeConstraintsType] As Global.DevExpress.XtraLayout.SizeConstraintsType
        Public Property [Spacing] As Global.DevExpress.XtraLayout.Utils.Padding
        Public Property [Text] As String
        Public Property [TextAlignMode] As Global.DevExpress.XtraLayout.TextAlignModeItem
        Public Property [TextLocation] As Global.DevExpress.Utils.Locations
        Public Property [TextSize] As Global.System.Drawing.Size
        Public Property [TextToControlDistance] As Integer
        Public Property [TextVisible] As Boolean
        Public Property [Visibility] As Global.DevExpress.XtraLayout.Utils.LayoutVisibility
        Public Property [Width] As Integer
    End Class

    Public Class LayoutGroupItemCollection
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class OptionsCustomizationForm
        Public Property [DesignTimeCustomizationFormPositionAndSize] As Object
    End Class

    Public Class OptionsItemText
        Public Property [TextAlignMode] As Global.DevExpress.XtraLayout.TextAlignModeGroup
        Public Property [TextToControlDistance] As Integer
    End Class

    Public Enum SizeConstraintsType
        [Custom]
    End Enum

    Public Enum TextAlignModeGroup
        [AlignWithChildren]
    End Enum

    Public Enum TextAlignModeItem
        [AutoSize]
        [CustomSize]
        [UseParentOptions]
    End Enum
End Namespace
