Namespace Global.DevExpress.XtraEditors
    Public Class BaseButton
        Public Property [ButtonStyle] As Object
    End Class

    Public Class BaseEdit
        Inherits System.Windows.Forms.Control
    End Class

    Public Class CheckButton
        Inherits Global.DevExpress.XtraEditors.SimpleButton
        Public Sub New()
        End Sub
        Public Property [AllowFocus] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceHovered] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearancePressed] As Global.DevExpress.Utils.AppearanceObject
        Public Property [Checked] As Boolean
        Public Event [CheckedChanged] As System.EventHandler
        Protected Overridable Function CreateViewInfo() As Global.DevExpress.XtraEditors.ViewInfo.BaseStyleControlViewInfo
            Return Nothing
        End Function
        Public Property [ImageOptions] As Global.DevExpress.XtraEditors.SimpleButtonImageOptions
        Public Property [ShowFocusRectangle] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
        Public Property [ToolTip] As String
        Public Property [ToolTipTitle] As String
    End Class

    Public Class ColorPickEdit
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [Color] As Global.System.Drawing.Color
        Public Event [ColorChanged] As System.EventHandler
        Public Property [EditValue] As Global.System.Drawing.Color
        Public Event [EditValueChanged] As System.EventHandler
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemColorPickEdit
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class ComboBoxEdit
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [EditValue] As String
        Public Event [EditValueChanged] As System.EventHandler
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property [SelectedIndex] As Integer
        Public Event [SelectedIndexChanged] As System.EventHandler
        Public Property [SelectedItem] As String
        Public Event [SelectedValueChanged] As System.EventHandler
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class DateEdit
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [DateTime] As Date
        Public Property [EditValue] As Object
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Enum FormBorderEffect
        [Default]
        [None]
    End Enum

    Public Enum ImageAlignToText
        [BottomCenter]
        [LeftCenter]
        [RightCenter]
        [TopCenter]
    End Enum

    Public Enum ImageLocation
        [BottomCenter]
        [BottomLeft]
        [Far]
        [MiddleCenter]
        [MiddleLeft]
        [MiddleRight]
        [Near]
        [TopCenter]
        [TopLeft]
        [TopRight]
    End Enum

    Public Enum LabelAutoSizeMode
        [None]
        [Vertical]
    End Enum

    Public Class LabelControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [AllowGlyphSkinning] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowHtmlString] As Boolean
        Public Property [Appearance] As Global.DevExpress.XtraEditors.LabelControlAppearanceObject
        Public Property [AutoSizeMode] As Global.DevExpress.XtraEditors.LabelAutoSizeMode
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [ImageAlignToText] As Global.DevExpress.XtraEditors.ImageAlignToText
        Public Property [ImageOptions] As Object
        Public Property [LineColor] As Global.System.Drawing.Color
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class LabelControlAppearanceObject
        Inherits Global.DevExpress.Utils.AppearanceObject
        Public Property [BackColor] As Global.System.Drawing.Color
        Public Property [BackColor2] As Global.System.Drawing.Color
        Public Property [BorderColor] As Global.System.Drawing.Color
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [FontStyleDelta] As Global.System.Drawing.FontStyle
        Public Property [ForeColor] As Global.System.Drawing.Color
        Public Property [Image] As Global.System.Drawing.Image
        Public Property [Options] As Global.DevExpress.Utils.AppearanceOptions
        Public Property [TextOptions] As Global.DevExpress.Utils.TextOptions
    End Class

    Public Class MarqueeProgressBarControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [EditValue] As Integer
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class MemoEdit
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [EditValue] As String
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class NumericRangeControlClient
        Public Sub New()
        End Sub
        Public Property [FlagFormatString] As String
        Public Property [LabelFormatString] As String
        Public Property [Maximum] As Integer
        Public Property [Minimum] As Integer
        Public Property [RangeControl] As Object
    End Class

    Public Class PanelControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
    End Class

    Public Class PictureEdit
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [EditValue] As Global.System.Drawing.Bitmap
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class ProgressBarControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [Position] As Double
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
    End Class

    Public Class SimpleButton
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [AllowFocus] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceHovered] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearancePressed] As Global.DevExpress.Utils.AppearanceObject
        Public Property [DialogResult] As System.Windows.Forms.DialogResult
        Public Property [ImageOptions] As Global.DevExpress.XtraEditors.SimpleButtonImageOptions
        Public Property [ShowFocusRectangle] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
        Public Property [ToolTip] As String
        Public Property [ToolTipTitle] As String
    End Class

    Public Class SimpleButtonImageOptions
        Public Property [AllowGlyphSkinning] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [Image] As Global.System.Drawing.Image
        Public Property [ImageToTextAlignment] As Global.DevExpress.XtraEditors.ImageAlignToText
        Public Property [ImageToTextIndent] As Integer
        Public Property [ImageUri] As Global.DevExpress.Utils.DxImageUri
        Public Property [Location] As Global.DevExpress.XtraEditors.ImageLocation
    End Class

    Public Class TextEdit
        Inherits Global.DevExpress.XtraEditors.BaseEdit
        Public Sub New()
        End Sub
        Public Property [EditValue] As Object
        Public Event [EditValueChanged] As System.EventHandler
        Public Property [Properties] As Global.DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Public Property [ReadOnly] As Boolean
        Public Property [StyleController] As Global.DevExpress.XtraLayout.LayoutControl
        Public Property [ToolTip] As String
    End Class

    Public Class TileControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [AllowItemHover] As Boolean
        Public Property [AppearanceItem] As Global.DevExpress.XtraEditors.TileItemAppearances
        Public Property [Groups] As Object
        Public Property [IndentBetweenGroups] As Integer
        Public Property [IndentBetweenItems] As Integer
        Public Event [ItemClick] As System.EventHandler(Of DevExpress.XtraEditors.TileItemEventArgs)
        Public Property [ItemSize] As Integer
        Public Property [MaxId] As Integer
    End Class

    Public Class TileGroup
        Public Sub New()
        End Sub
        Public Property [Items] As Object
        Public Property [Name] As String
        Public Property [Text] As String
    End Class

    Public Class TileItem
        Public Sub New()
        End Sub
        Public Property [AppearanceItem] As Global.DevExpress.XtraEditors.TileItemAppearances
        Public Property [Elements] As Global.DevExpress.XtraEditors.TileItemElementCollection
        Public Property [Id] As Integer
        Public Property [ItemSize] As Global.DevExpress.XtraEditors.TileItemSize
        Public Property [Name] As String
        Public Property [Visible] As Boolean
    End Class

    Public Class TileItemAppearances
        Public Property [Hovered] As Global.DevExpress.Utils.AppearanceObject
        Public Property [Normal] As Global.DevExpress.Utils.AppearanceObject
        Public Property [Pressed] As Global.DevExpress.Utils.AppearanceObject
        Public Property [Selected] As Global.DevExpress.Utils.AppearanceObject
    End Class

    Public Enum TileItemContentAlignment
        [MiddleCenter]
        [TopCenter]
    End Enum

    Public Class TileItemElement
        Public Sub New()
        End Sub
        Public Property [AnchorAlignment] As Global.DevExpress.Utils.AnchorAlignment
        Public Property [AnchorElementIndex] As Integer
        Public Property [AnchorIndent] As Integer
        Public Property [AnchorOffset] As Global.System.Drawing.Point
        Public Property [Text] As String
        Public Property [TextAlignment] As Global.DevExpress.XtraEditors.TileItemContentAlignment
        Public Property [TextLocation] As Global.System.Drawing.Point
    End Class

    Public Class TileItemElementCollection
        Public Function [Add](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class TileItemEventArgs
        Inherits System.EventArgs
        Public Property [Item] As Object
    End Class

    Public Enum TileItemSize
        [Medium]
        [Wide]
    End Enum

    Public Class XtraForm
        Inherits System.Windows.Forms.Form
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [FormBorderEffect] As Global.DevExpress.XtraEditors.FormBorderEffect
        Public Property [HtmlText] As String
        Public Property [IconOptions] As Object
        Public Property [LookAndFeel] As Global.DevExpress.LookAndFeel.UserLookAndFeel
    End Class
End Namespace
