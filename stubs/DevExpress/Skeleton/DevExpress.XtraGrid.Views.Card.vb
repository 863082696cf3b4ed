Namespace Global.DevExpress.XtraGrid.Views.Card
    Public Class CardCaptionCustomDrawEventArgs
        Inherits System.EventArgs
        Public Property [Appearance] As Object
        Public Property [RowHandle] As Object
    End Class

    Public Class CardOptionsView
        Public Property [AnimationType] As Global.DevExpress.XtraGrid.Views.Base.GridAnimationType
        Public Property [ShowCardExpandButton] As Boolean
        Public Property [ShowEmptyFields] As Boolean
        Public Property [ShowFieldCaptions] As Boolean
        Public Property [ShowFieldHints] As Boolean
        Public Property [ShowFilterPanelMode] As Global.DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
        Public Property [ShowHorzScrollBar] As Boolean
        Public Property [ShowLines] As Boolean
        Public Property [ShowQuickCustomizeButton] As Boolean
    End Class

    Public Class CardView
        Inherits Global.DevExpress.XtraGrid.Views.Base.BaseView
        Public Sub New()
        End Sub
        Public Property [ActiveFilterEnabled] As Boolean
        Public Property [Appearance] As Global.DevExpress.XtraGrid.Views.Card.CardViewAppearances
        Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [CardCaptionFormat] As String
        Public Property [CardInterval] As Integer
        Public Property [CardScrollButtonBorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [CardWidth] As Integer
        Public Function [CloseEditor]() As Object
            Return Nothing
        End Function
        Public Property [Columns] As Global.DevExpress.XtraGrid.Columns.GridColumnCollection
        Public Event [CustomDrawCardCaption] As System.EventHandler(Of DevExpress.XtraGrid.Views.Card.CardCaptionCustomDrawEventArgs)
        Public Event [CustomDrawCardFieldValue] As System.EventHandler(Of DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        Public Property [DataRowCount] As Object
        Public Function [DeleteRow](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [DeleteSelectedRows]() As Object
            Return Nothing
        End Function
        Public Event [FocusedRowChanged] As System.EventHandler(Of DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Public Property [FocusedRowHandle] As Integer
        Public Property [FocusedValue] As Object
        Public Function [GetDataRow](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [GridControl] As Global.DevExpress.XtraGrid.GridControl
        Public Property [MaximumCardColumns] As Integer
        Public Property [Name] As String
        Public Property [OptionsBehavior] As Object
        Public Property [OptionsFilter] As Object
        Public Property [OptionsFind] As Object
        Public Property [OptionsView] As Global.DevExpress.XtraGrid.Views.Card.CardOptionsView
        Public Property [PaintStyleName] As String
        Public Function [PopulateColumns]() As Object
            Return Nothing
        End Function
        Public Property [RowCount] As Object
        Public Event [RowCountChanged] As System.EventHandler
        Public Event [ShowingEditor] As System.EventHandler(Of System.ComponentModel.CancelEventArgs)
        Public Property [VertScrollVisibility] As Global.DevExpress.XtraGrid.Views.Base.ScrollVisibility
    End Class

    Public Class CardViewAppearances
        Public Property [Card] As Global.DevExpress.Utils.AppearanceObject
        Public Property [CardCaption] As Global.DevExpress.Utils.AppearanceObject
        Public Property [CardExpandButton] As Object
        Public Property [EmptySpace] As Object
        Public Property [FieldCaption] As Object
        Public Property [FieldValue] As Global.DevExpress.Utils.AppearanceObject
        Public Property [FocusedCardCaption] As Global.DevExpress.Utils.AppearanceObject
        Public Property [HideSelectionCardCaption] As Global.DevExpress.Utils.AppearanceObject
        Public Property [SelectedCardCaption] As Global.DevExpress.Utils.AppearanceObject
        Public Property [SeparatorLine] As Object
        Public Property [ViewCaption] As Object
    End Class
End Namespace
