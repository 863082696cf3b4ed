Namespace Global.Microsoft.Office.Interop.Excel
    Public Class Application
        Public Sub New()
        End Sub
        Public Function [Quit]() As Object
            Return Nothing
        End Function
        Public Property [Workbooks] As Object
    End Class

    Public Class Workbook
        Public Function [Close]() As Object
            Return Nothing
        End Function
        Public Property [Worksheets] As Object
    End Class

    Public Class Worksheet
        Public Property [Cells] As Object
    End Class
End Namespace
