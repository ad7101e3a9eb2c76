''' <summary>Imports supplies: each row (codigo_suministro and the product fields) is saved as a product under that code.</summary>
Public Class ImportarSuministros
    Inherits ImportarPlantilla

    Protected Overrides Sub Definir()
        Text = "Importar suministros"
        ValidarProductos = False
        Codigo = "codigo_suministro"
        Clave = "codigo_suministro"
        Columna("codigo_suministro", GetType(String))
        Columna("producto", GetType(String))
    End Sub
End Class
