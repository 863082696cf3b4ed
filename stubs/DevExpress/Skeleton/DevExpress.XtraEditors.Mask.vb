Namespace Global.DevExpress.XtraEditors.Mask
    Public Enum MaskType
        [None]
    End Enum
End Namespace
