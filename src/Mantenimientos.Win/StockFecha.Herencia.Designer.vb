Partial Class StockFecha
    Inherits DevExpress.XtraEditors.XtraForm

End Class
