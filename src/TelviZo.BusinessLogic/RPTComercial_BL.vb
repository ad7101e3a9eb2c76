''' <summary>Commercial reports: the sales analysis report's data set, the store concession detail and the card payments by store.</summary>
Public Class RPTComercial_BL

    ''' <summary>The sales analysis report's data: one empty table with the columns its screens fill.</summary>
    Public Function analisisVentas() As DataSet
        Return OrdenDistribucion_BL.Esquema("cantidad", "cliente", "documento", "empresa_direccion", "empresa_logo", "empresa_nombre", "empresa_ruc", "fecha_emision", "fecha_fin",
                                            "fecha_inicio", "importe_total", "producto")
    End Function

    ''' <summary>The concessionaire's consignment sales of the store on the day, line by line, against the sales registered here.</summary>
    Public Function RptConcesionarioDet(ByVal IdSucursal As Object, ByVal Fecha As Object) As DataTable
        Return Datos.Tabla("SELECT d.fecha AS ""Fecha"", d.sucursal AS ""TiendaRP"", d.caja AS ""CajaTortevex"", d.ticket AS ""TransaccionTortevex"", d.valor_venta AS ""MontoTortevex"", " &
            "c.documento AS ""TransaccionTortevexReg"", c.codigo_movimiento_caja AS ""CajaTortevexReg"", c.importe_total AS ""MontoSB"", d.codigo_producto, d.cantidad FROM liquidacion_consignacion_detalle d " &
            "LEFT JOIN cabecera_documento c ON c.referencia = d.ticket AND c.codigo_estado <> '05' WHERE d.idsucursal = @s AND CAST(d.fecha AS date) = CAST(@f AS date) ORDER BY d.ticket",
            "@s", CInt(Val(If(IdSucursal, 0))), "@f", If(IsDate(Fecha), CDate(Fecha), CObj(DBNull.Value)))
    End Function

    ''' <summary>Payments of the stores' sales (T1 the document, T2 its payment) in the period; Filtro is given SQL over T1 and T2.</summary>
    Public Function RptPagoTienda(ByVal Filtro As String, ByVal FechaIni As Date, ByVal FechaFin As Date) As DataTable
        Return Datos.Tabla("SELECT T1.idtransaccion AS ""IDTRANSACCION"", T1.documento AS ""DOCUMENTO"", T1.fecha_documento AS ""FECHA_DOCUMENTO"", S.sucursal AS ""SUCURSAL"", " &
            "F.forma_pagoventa AS ""FORMA_PAGOVENTA"", T2.codigo_ap AS ""AP"", T2.secuencia_movimiento AS ""ITEM"", T2.importe_total AS ""IMPORTE"", T2.tipo_cambio AS ""TIPO_CAMBIO"", " &
            "T1.importe_subtotal AS ""IMPORTE_SUBTOTAL"", T1.importe_impuesto AS ""IMPORTE_IGV"", T1.importe_total AS ""IMPORTE_TOTAL"", E.estado AS ""ESTADO"" FROM cabecera_documento T1 " &
            "JOIN movimiento_caja_venta T2 ON T2.idtransaccion = T1.idtransaccion LEFT JOIN forma_pago_venta F ON F.codigo_forma_pagoventa = T2.codigo_forma_pagoventa " &
            "LEFT JOIN m_sucursales S ON S.idsucursal = T1.idsucursal LEFT JOIN estado E ON E.codigo_estado = T1.codigo_estado " &
            "WHERE CAST(T1.fecha_documento AS date) BETWEEN @ini AND @fin" & Datos.Filtro(Filtro) & " ORDER BY T1.fecha_documento, T1.idtransaccion", "@ini", FechaIni.Date, "@fin", FechaFin.Date)
    End Function

End Class
