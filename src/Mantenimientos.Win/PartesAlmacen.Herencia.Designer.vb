Partial Class PartesAlmacen
    Inherits DevExpress.XtraEditors.XtraForm

End Class
