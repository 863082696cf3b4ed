Namespace Global.DevExpress.XtraGrid
    Public Class GridControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [AllowRestoreSelectionAndFocusedRow] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [DataSource] As System.Data.DataTable
        Public Property [EmbeddedNavigator] As Object
        Public Property [LevelTree] As Object
        Public Property [LookAndFeel] As Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property [MainView] As Global.DevExpress.XtraGrid.Views.Base.BaseView
        Public Property [ViewCollection] As Object
    End Class

    Public Class GridLevelNode
        Public Sub New()
        End Sub
        Public Property [RelationName] As String
    End Class
End Namespace
