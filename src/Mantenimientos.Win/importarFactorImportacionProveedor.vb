''' <summary>Imports import factors per supplier, shipment type and port.</summary>
Public Class importarFactorImportacionProveedor
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar factores de importación"
        ' Product validation is turned off. None of the five columns declared below holds a
        ' product code: they hold the supplier, shipment and port ids, the name and the decimal
        ' factor.
        ValidarProductos = False
        Clave = "idproveedor"
        Columna("idproveedor", GetType(Integer))
        Columna("proveedor", GetType(String))
        Columna("idEmbarque", GetType(Integer))
        Columna("idpuerto", GetType(Integer))
        Columna("factor", GetType(Decimal))
    End Sub
End Class
