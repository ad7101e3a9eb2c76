Partial Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

End Class
