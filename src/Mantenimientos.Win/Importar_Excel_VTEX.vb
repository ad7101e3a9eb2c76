''' <summary>Imports a VTEX template: the products (and their quantities) to load.</summary>
Public Class Importar_Excel_VTEX
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar plantilla VTEX"
        Columna("codigo_producto", GetType(String))
        Columna("cantidad", GetType(Decimal))
    End Sub
End Class
