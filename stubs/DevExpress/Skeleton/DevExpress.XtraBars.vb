Namespace Global.DevExpress.XtraBars
    Public Class BarDockControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [Manager] As Object
    End Class
End Namespace
