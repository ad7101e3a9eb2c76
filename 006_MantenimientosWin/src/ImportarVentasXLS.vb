''' <summary>Imports sales documents from a sheet (document type, series, customer id ...). Tabla starts empty, since the caller reads it whatever the user does.</summary>
Public Class ImportarVentasXLS
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar ventas"
        ValidarProductos = False
        Clave = ""
        Columna("tipo_doc", GetType(String))
        Columna("codigo_documento", GetType(String))
        Columna("codigo_punto_emision", GetType(String))
        Columna("nro_serie", GetType(String))
        Columna("dniruc", GetType(String))
        Tabla = Convertir(New DataTable)
    End Sub
End Class
