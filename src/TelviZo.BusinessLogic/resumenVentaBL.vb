''' <summary>The summary of documents issued (VentasEfectivo report): the report's empty data set and the documents between dates.</summary>
Public Class resumenVentaBL

    ''' <summary>The report's data set: one table with the columns the report prints.</summary>
    Public Shared Function resumenVenta() As DataSet
        Dim t As New DataTable("resumenVenta")
        For Each c In {"empresa", "empresa_ruc", "tipo_documento", "numero_documento", "cliente", "sucursal"}
            t.Columns.Add(c, GetType(String))
        Next
        For Each c In {"fecha_inicio", "fecha_fin", "fecha_documento"}
            t.Columns.Add(c, GetType(Date))
        Next
        For Each c In {"subtotal", "iva", "total"}
            t.Columns.Add(c, GetType(Decimal))
        Next
        Dim ds As New DataSet("resumenVenta")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>The valid sales documents (documento.flag_venta; letters of exchange are not sales) of the company and branch (0: all) between the dates.</summary>
    Public Shared Function listaVentasPorFecha(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdEmpresa As Object, ByVal IdSucursal As Object) As DataTable
        Return Datos.Tabla("SELECT e.empresa, e.ruc, c.fecha_documento, d.abreviado, c.documento AS numero_documento, c.nombre, c.importe_subtotal AS subtotal, c.importe_impuesto AS iva, " &
                           "c.importe_total AS total FROM cabecera_documento c LEFT JOIN empresa e ON e.idempresa = c.idempresa LEFT JOIN documento d ON d.codigo_documento = c.codigo_documento " &
                           "WHERE c.codigo_estado <> '05' AND d.flag_venta = 'S' AND c.idempresa = @e AND (@s = 0 OR c.idsucursal = @s) AND c.fecha_documento >= @d AND c.fecha_documento < @h " &
                           "ORDER BY c.fecha_documento, c.documento", "@e", CInt(Val(If(IdEmpresa, 0))), "@s", CInt(Val(If(IdSucursal, 0))),
                           "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

End Class
