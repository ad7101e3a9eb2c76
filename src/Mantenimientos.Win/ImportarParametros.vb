''' <summary>Imports the automatic replenishment parameters: store code, sku, method, minimum and maximum.</summary>
Public Class ImportarParametros
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar parámetros de reposición"
        ValidarProductos = False
        Clave = "sku"
        Columna("local", GetType(String))
        Columna("sku", GetType(String))
        Columna("metodo", GetType(String))
        Columna("min", GetType(Decimal))
        Columna("max", GetType(Decimal))
        Columna("observaciones", GetType(String))
    End Sub
End Class
