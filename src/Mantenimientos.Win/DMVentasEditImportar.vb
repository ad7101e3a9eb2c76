''' <summary>Imports the cost sheet of a sales dashboard: product, company and cooked unit cost per row.</summary>
Public Class DMVentasEditImportar
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar costos de venta"
        Columna("codigo_producto", GetType(String))
        Columna("idempresa", GetType(Integer))
        Columna("Costo_Unitario_Cocinado", GetType(Decimal))
    End Sub
End Class
