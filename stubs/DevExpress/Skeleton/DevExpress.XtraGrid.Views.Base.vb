Namespace Global.DevExpress.XtraGrid.Views.Base
    Public Class BaseView
    End Class

    Public Class CellValueChangedEventArgs
        Inherits System.EventArgs
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits System.EventArgs
    End Class

    Public Enum GridAnimationType
        [AnimateAllContent]
        [AnimateFocusedItem]
    End Enum

    Public Class RowCellCustomDrawEventArgs
        Inherits System.EventArgs
        Public Property [Appearance] As Object
        Public Property [CellValue] As Object
    End Class

    Public Enum ScrollVisibility
        [Always]
        [Auto]
        [Never]
    End Enum

    Public Enum ShowButtonModeEnum
        [ShowOnlyInEditor]
    End Enum

    Public Enum ShowFilterPanelMode
        [Never]
    End Enum
End Namespace
