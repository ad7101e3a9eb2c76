Partial Class DMVentas
    Inherits DevExpress.XtraEditors.XtraForm

End Class
