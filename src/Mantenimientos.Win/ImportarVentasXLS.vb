''' <summary>Imports sales documents from a sheet, one row per line (document type, series and number, customer, amounts, the line's product and its payment), the columns
''' importarVentas reads (it adds the codes it relates them to itself). Tabla starts empty, since the caller reads it whatever the user does.</summary>
Public Class ImportarVentasXLS
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar ventas"
        ValidarProductos = False
        Clave = ""
        Columna("tipo_doc", GetType(String))
        Columna("nro_serie", GetType(String))
        Columna("numerodoc", GetType(String))
        Columna("emision", GetType(Date))
        Columna("dniruc", GetType(String))
        Columna("rsnombre", GetType(String))
        Columna("direccion", GetType(String))
        Columna("moneda_de_pago", GetType(String))
        Columna("tc", GetType(Decimal))
        Columna("montobase", GetType(Decimal))
        Columna("igv", GetType(Decimal))
        Columna("monto_neto", GetType(Decimal))
        Columna("desc", GetType(Decimal))
        Columna("descuento", GetType(Decimal))
        Columna("articulo", GetType(String))
        Columna("cant", GetType(Decimal))
        Columna("pu", GetType(Decimal))
        Columna("dcto", GetType(Decimal))
        Columna("valor", GetType(Decimal))
        Columna("formapago", GetType(String))
        Columna("cantpago", GetType(Decimal))
        Columna("documento_referencia", GetType(String))
        Tabla = Convertir(New DataTable)
    End Sub
End Class
