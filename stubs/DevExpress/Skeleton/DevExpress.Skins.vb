Namespace Global.DevExpress.Skins
    Public Class SkinManager
        Public Shared Function [EnableFormSkins]() As Object
            Return Nothing
        End Function
    End Class
End Namespace
