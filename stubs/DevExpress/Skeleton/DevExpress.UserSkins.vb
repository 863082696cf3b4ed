Namespace Global.DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Function [Register]() As Object
            Return Nothing
        End Function
    End Class
End Namespace
