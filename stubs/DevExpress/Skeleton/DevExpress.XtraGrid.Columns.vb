Namespace Global.DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Public Sub New()
        End Sub
        Public Property [AppearanceCell] As Global.DevExpress.Utils.AppearanceObjectEx
        Public Property [AppearanceHeader] As Global.DevExpress.Utils.AppearanceObjectEx
        Public Property [Caption] As String
        Public Property [FieldName] As String
        Public Property [MaxWidth] As Integer
        Public Property [MinWidth] As Integer
        Public Property [Name] As String
        Public Property [OptionsColumn] As Global.DevExpress.XtraGrid.Columns.OptionsColumn
        Public Property [OptionsFilter] As Object
        Public Property [UnboundType] As Global.DevExpress.Data.UnboundColumnType
        Public Property [Visible] As Boolean
        Public Property [VisibleIndex] As Integer
        Public Property [Width] As Integer
    End Class

    Public Class GridColumnCollection
        Default Public Property Item(ByVal index As Object) As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class OptionsColumn
        Public Property [AllowEdit] As Boolean
        Public Property [AllowFocus] As Boolean
        Public Property [AllowGroup] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowMerge] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [AllowMove] As Boolean
        Public Property [AllowShowHide] As Boolean
        Public Property [AllowSize] As Boolean
        Public Property [AllowSort] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [ReadOnly] As Boolean
        Public Property [ShowCaption] As Boolean
    End Class
End Namespace
