Namespace Global.DevExpress.XtraEditors.ViewInfo
    Public Class BaseStyleControlViewInfo
    End Class

    Public Class CheckButtonViewInfo
        Inherits Global.DevExpress.XtraEditors.ViewInfo.BaseStyleControlViewInfo
        Protected Overridable Function GetButtonPainter() As Global.DevExpress.XtraEditors.Drawing.EditorButtonPainter
            Return Nothing
        End Function
        Public Property [OwnerControl] As Object
    End Class
End Namespace
