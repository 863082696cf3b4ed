Partial Class DataStorageForm
    Inherits DevExpress.XtraEditors.XtraForm

End Class
