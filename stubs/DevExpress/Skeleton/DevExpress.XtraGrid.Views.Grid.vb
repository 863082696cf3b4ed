Namespace Global.DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        [None]
    End Enum

    Public Enum GridBestFitMode
        [Full]
    End Enum

    Public Class GridOptionsBehavior
        Public Property [AlignGroupSummaryInGroupRow] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowAddRows] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowDeleteRows] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowFixedGroups] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowGroupExpandAnimation] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowPartialGroups] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [Editable] As Boolean
        Public Property [KeepFocusedRowOnUpdate] As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property [AllowColumnMoving] As Boolean
        Public Property [AllowColumnResizing] As Boolean
        Public Property [AllowFilter] As Boolean
        Public Property [AllowGroup] As Boolean
        Public Property [AllowQuickHideColumns] As Boolean
        Public Property [AllowSort] As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property [EnableAppearanceFocusedCell] As Boolean
        Public Property [EnableAppearanceFocusedRow] As Boolean
        Public Property [EnableAppearanceHideSelection] As Boolean
        Public Property [MultiSelect] As Boolean
        Public Property [ShowCheckBoxSelectorInColumnHeader] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [ShowCheckBoxSelectorInGroupRow] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [ShowCheckBoxSelectorInPrintExport] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [UseIndicatorForSelection] As Boolean
    End Class

    Public Class GridOptionsView
        Public Property [AllowGlyphSkinning] As Boolean
        Public Property [AnimationType] As Global.DevExpress.XtraGrid.Views.Base.GridAnimationType
        Public Property [BestFitMode] As Global.DevExpress.XtraGrid.Views.Grid.GridBestFitMode
        Public Property [ColumnHeaderAutoHeight] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [GroupFooterShowMode] As Global.DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode
        Public Property [NewItemRowPosition] As Global.DevExpress.XtraGrid.Views.Grid.NewItemRowPosition
        Public Property [ShowButtonMode] As Global.DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum
        Public Property [ShowDetailButtons] As Boolean
        Public Property [ShowErrorPanel] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [ShowFilterPanelMode] As Global.DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
        Public Property [ShowGroupExpandCollapseButtons] As Boolean
        Public Property [ShowGroupPanel] As Boolean
        Public Property [ShowHorizontalLines] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [ShowIndicator] As Boolean
    End Class

    Public Class GridView
        Inherits Global.DevExpress.XtraGrid.Views.Base.BaseView
        Public Sub New()
        End Sub
        Public Property [ActiveFilterEnabled] As Boolean
        Public Property [Appearance] As Global.DevExpress.XtraGrid.Views.Grid.GridViewAppearances
        Public Function [BestFitColumns]() As Object
            Return Nothing
        End Function
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Event [CellValueChanged] As System.EventHandler(Of DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Public Function [CloseEditor]() As Object
            Return Nothing
        End Function
        Public Property [Columns] As Global.DevExpress.XtraGrid.Columns.GridColumnCollection
        Public Property [DataRowCount] As Object
        Public Function [DeleteRow](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [DeleteSelectedRows]() As Object
            Return Nothing
        End Function
        Public Property [DetailHeight] As Integer
        Public Property [FixedLineWidth] As Integer
        Public Property [FocusRectStyle] As Global.DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle
        Public Function [GetDataRow](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [GridControl] As Global.DevExpress.XtraGrid.GridControl
        Public Property [GroupFormat] As String
        Public Property [HorzScrollVisibility] As Global.DevExpress.XtraGrid.Views.Base.ScrollVisibility
        Public Event [KeyDown] As System.EventHandler(Of System.Windows.Forms.KeyEventArgs)
        Public Property [Name] As String
        Public Property [OptionsBehavior] As Global.DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior
        Public Property [OptionsCustomization] As Global.DevExpress.XtraGrid.Views.Grid.GridOptionsCustomization
        Public Property [OptionsFilter] As Object
        Public Property [OptionsFind] As Object
        Public Property [OptionsLayout] As Object
        Public Property [OptionsMenu] As Object
        Public Property [OptionsNavigation] As Object
        Public Property [OptionsSelection] As Global.DevExpress.XtraGrid.Views.Grid.GridOptionsSelection
        Public Property [OptionsView] As Global.DevExpress.XtraGrid.Views.Grid.GridOptionsView
        Public Function [PopulateColumns]() As Object
            Return Nothing
        End Function
        Public Event [RowCountChanged] As System.EventHandler
        Public Property [ScrollStyle] As Global.DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags
    End Class

    Public Class GridViewAppearances
        Public Property [Empty] As Object
        Public Property [FocusedCell] As Object
        Public Property [FocusedRow] As Object
        Public Property [HeaderPanel] As Global.DevExpress.Utils.AppearanceObject
        Public Property [Row] As Global.DevExpress.Utils.AppearanceObject
        Public Property [SelectedRow] As Object
        Public Property [TopNewRow] As Object
        Public Property [ViewCaption] As Global.DevExpress.Utils.AppearanceObject
    End Class

    Public Enum GroupFooterShowMode
        [Hidden]
    End Enum

    Public Enum NewItemRowPosition
        [Bottom]
    End Enum

    Public Enum ScrollStyleFlags
        [LiveVertScroll]
    End Enum
End Namespace
