Namespace Global.DevExpress.Data
    Public Enum UnboundColumnType
        [Integer]
    End Enum
End Namespace
