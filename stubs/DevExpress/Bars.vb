' Stand-in for the DevExpress.XtraBars and DevExpress.Data namespaces of the DevExpress WinForms suite: the bar dock
' areas that a designer adds to a form (no bars are placed in them), and the unbound column type of a grid column.
Namespace Global.DevExpress.XtraBars
    Public Class BarDockControl
        Inherits Control

        Public Property Manager As Object
    End Class
End Namespace

Namespace Global.DevExpress.Data
    Public Enum UnboundColumnType
        [Integer] = 1
    End Enum
End Namespace
