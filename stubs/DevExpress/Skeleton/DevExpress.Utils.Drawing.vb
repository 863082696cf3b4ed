Namespace Global.DevExpress.Utils.Drawing
    Public Class ObjectInfoArgs
        Public Property [State] As Object
    End Class

    Public Enum ObjectState
        [Disabled]
    End Enum

    Public Class Office2003ButtonObjectPainter
        Public Overridable Function GetForeColor(ByVal e As Global.DevExpress.Utils.Drawing.ObjectInfoArgs) As Global.System.Drawing.Color
            Return Nothing
        End Function
    End Class
End Namespace
