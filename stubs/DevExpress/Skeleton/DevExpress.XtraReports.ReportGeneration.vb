Namespace Global.DevExpress.XtraReports.ReportGeneration
    Public Class ReportGenerator
        Public Sub New(Optional a0 As Object = Nothing)
        End Sub
    End Class
End Namespace
