Namespace Global.DevExpress.XtraEditors.Repository
    Public Enum CalendarView
        [Classic]
        [Vista]
    End Enum

    Public Class RepositoryItem
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceFocused] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceReadOnly] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemColorPickEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemPopupBase
        Public Property [AllowFocused] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDropDown] As Object
        Public Property [AutomaticColor] As Global.System.Drawing.Color
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [Buttons] As Global.DevExpress.XtraEditors.Controls.EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemPopupBase
        Public Property [AllowDropDownWhenReadOnly] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowFocused] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDropDown] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceFocused] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceReadOnly] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [Buttons] As Global.DevExpress.XtraEditors.Controls.EditorButtonCollection
        Public Property [DropDownRows] As Integer
        Public Property [Items] As Global.DevExpress.XtraEditors.Controls.ComboBoxItemCollection
        Public Property [ShowPopupShadow] As Boolean
        Public Property [TextEditStyle] As Global.DevExpress.XtraEditors.Controls.TextEditStyles
        Public Property [UseReadOnlyAppearance] As Boolean
    End Class

    Public Class RepositoryItemDateEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemPopupBase
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceCalendar] As Object
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDropDown] As Object
        Public Property [AppearanceFocused] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [Buttons] As Global.DevExpress.XtraEditors.Controls.EditorButtonCollection
        Public Property [CalendarTimeEditing] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [CalendarTimeProperties] As Object
        Public Property [CalendarView] As Global.DevExpress.XtraEditors.Repository.CalendarView
        Public Property [DisplayFormat] As Object
        Public Property [EditFormat] As Object
        Public Property [HighlightHolidays] As Boolean
        Public Property [Mask] As Object
        Public Property [MaskSettings] As Object
        Public Property [ShowMonthNavigationButtons] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [ShowWeekNumbers] As Boolean
        Public Property [ShowYearNavigationButtons] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [VistaDisplayMode] As Global.DevExpress.Utils.DefaultBoolean
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [EndColor] As Global.System.Drawing.Color
        Public Property [StartColor] As Global.System.Drawing.Color
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Public Property [AllowFocused] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [ReadOnly] As Boolean
        Public Property [UseReadOnlyAppearance] As Boolean
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property [AllowFocused] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [ShowMenu] As Boolean
    End Class

    Public Class RepositoryItemPopupBase
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemProgressBar
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property [AllowFocused] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [EndColor] As Global.System.Drawing.Color
        Public Property [ProgressViewStyle] As Global.DevExpress.XtraEditors.Controls.ProgressViewStyle
        Public Property [ShowTitle] As Boolean
        Public Property [StartColor] As Global.System.Drawing.Color
    End Class

    Public Class RepositoryItemTextEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property [AllowFocused] As Boolean
        Public Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceFocused] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceReadOnly] As Global.DevExpress.Utils.AppearanceObject
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [ReadOnly] As Boolean
    End Class
End Namespace
