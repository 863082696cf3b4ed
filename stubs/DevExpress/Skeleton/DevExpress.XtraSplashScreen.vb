Namespace Global.DevExpress.XtraSplashScreen
    Public Class SplashScreen
        Inherits Global.DevExpress.XtraEditors.XtraForm
        Public Overridable Sub ProcessCommand(ByVal cmd As Global.System.Enum, ByVal arg As Object)
        End Sub
    End Class

    Public Class SplashScreenManager
        Public Sub New(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing)
        End Sub
        Public Property [ClosingDelay] As Integer
    End Class
End Namespace
