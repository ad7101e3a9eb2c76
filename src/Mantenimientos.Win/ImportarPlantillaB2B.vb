''' <summary>Imports a B2B sales template (products and quantities).</summary>
Public Class ImportarPlantillaB2B
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar plantilla B2B"
        Columna("codigo_producto", GetType(String))
        Columna("cantidad", GetType(Decimal))
    End Sub
End Class
