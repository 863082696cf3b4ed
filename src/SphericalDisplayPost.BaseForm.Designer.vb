Partial Class SphericalDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

End Class
