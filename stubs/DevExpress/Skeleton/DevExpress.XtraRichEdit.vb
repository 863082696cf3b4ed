Namespace Global.DevExpress.XtraRichEdit
    Public Enum DocumentFormat
        [Rtf]
    End Enum

    Public Class RichEditControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
        End Sub
        Public Property [Document] As Object
        Public Function [SaveDocument](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [ShowPrintDialog]() As Object
            Return Nothing
        End Function
    End Class
End Namespace
