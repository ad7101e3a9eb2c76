''' <summary>Imports the products to print labels for, with the number of labels of each.</summary>
Public Class ImportarEtiquetas
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar productos para etiquetas"
        Columna("codigo_producto", GetType(String))
        Columna("producto", GetType(String))
        Columna("cantidad", GetType(Decimal))
    End Sub
End Class
