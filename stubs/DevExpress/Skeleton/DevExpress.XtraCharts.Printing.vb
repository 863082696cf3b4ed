Namespace Global.DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        [Zoom]
    End Enum
End Namespace
