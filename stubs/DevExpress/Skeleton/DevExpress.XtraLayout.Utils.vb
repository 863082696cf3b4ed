Namespace Global.DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        [Always]
        [Never]
    End Enum

    Public Class Padding
        Public Sub New(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing)
        End Sub
    End Class
End Namespace
