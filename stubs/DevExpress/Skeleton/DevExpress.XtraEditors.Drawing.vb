Namespace Global.DevExpress.XtraEditors.Drawing
    Public Class EditorButtonPainter
        Public Sub New(Optional a0 As Object = Nothing)
        End Sub
    End Class

    Public Class Imaging
        Public Shared Property [ImageFormat] As Object
    End Class
End Namespace
