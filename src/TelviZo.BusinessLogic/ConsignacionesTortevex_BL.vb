' Saves and reads liquidations of consignment sales as a header in liquidacion_consignacion with
' numbered detail lines. nuevo writes the header and every line in one Datos.Lote, assigning the
' company's next number when none was given, and returns the new header id. The read methods alias
' the table's columns back to the entity's names (IDLIQCONRIPLEY, glosa, fecha_final and the
' *_tortevex columns), so the data goes back out under the same names it was saved with.
Imports System.Collections.Generic

''' <summary>Liquidations of the department store's consignment sales (the store's sale lines: ticket, sku, discounts),
''' kept in liquidacion_consignacion like the other consignment liquidations.</summary>
Public Class ConsignacionesTortevex_BL

    Public Function nuevo(ByVal be As ConsignacionTortevex_BE) As Integer
        Using l As New Datos.Lote()
            be.IDAUDITORIA = l.Auditar(0, "CREACION")
            ' NUMERO 0 means not yet assigned: the next number is the company's highest plus one,
            ' or 1 for its first liquidation, read inside the same batch as the insert.
            If be.NUMERO = 0 Then be.NUMERO = CInt(l.Escalar("SELECT COALESCE(MAX(numero), 0) + 1 FROM liquidacion_consignacion WHERE idempresa = @e", "@e", Datos.IdEmpresa()))
            ' The company id is bound as an extra @e parameter next to the entity's own fields.
            be.IDLIQCONRIPLEY = l.Insertar("INSERT INTO liquidacion_consignacion (numero, descripcion, idempresa, fecha_inicio, fecha_fin, idauditoria) " &
                                           "VALUES (@NUMERO, @GLOSA, @e, @FECHA_INICIO, @FECHA_FINAL, @IDAUDITORIA)", Datos.DeBE(be, "@e", Datos.IdEmpresa()))
            Dim s = 0
            ' A Nothing Detalles list saves a header without lines. Each line gets the new header
            ' id and secuencia 1, 2, 3 ... in list order.
            For Each d In If(be.Detalles, New List(Of ConsignacionTortevex_BE.DetalleBE))
                s += 1
                l.Ejecutar("INSERT INTO liquidacion_consignacion_detalle (idliquidacion, secuencia, fecha, idsucursal, idlocal, sku, codigo_producto, codigo_marca, descripcion, cantidad, " &
                    "valor_venta, dscto_item, dscto_ticket, dscto_total, markup, ticket, tipodoc, caja, sucursal, vendedor, venta) VALUES (@id, @s, @FECHA, @IDSUCURSAL, @Idlocal, @SKU, " &
                    "@CODIGO_PRODUCTO, @CODIGO_MARCA, @DESCRIPCION_TORTEVEX, @CANTIDAD, @VALOR_VENTA, @DSCTO_ITEM_TORTEVEX, @DSCTO_TICKET_TORTEVEX, @DSCTO_TOTAL_TORTEVEX, @MARKUP, " &
                    "@TICKET_TORTEVEX, @TIPODOC_TORTEVEX, @CAJA_TORTEVEX, @SUCURSAL_TORTEVEX, @VENDEDOR_TORTEVEX, @VENTA_TORTEVEX)", Datos.DeBE(d, "@id", be.IDLIQCONRIPLEY, "@s", s))
            Next
            ' Header and lines are confirmed together, so an exception in any line leaves
            ' Confirmar unreached.
            l.Confirmar()
        End Using
        ' The result is the new header id rather than a success flag.
        Return be.IDLIQCONRIPLEY
    End Function

    Public Function traerConsignaciones(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' There is no state filter, so annulled liquidations appear too, newest id first.
        Return Datos.Tabla("SELECT a.idliquidacion, a.numero, a.descripcion AS glosa, a.fecha_inicio, a.fecha_fin AS fecha_final, a.flag_facturado, a.idkardex, a.codigo_estado, a.idauditoria " &
                           "FROM liquidacion_consignacion a WHERE 1 = 1" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_inicio") & " ORDER BY a.idliquidacion DESC", "@ini", FechaIni, "@fin", FechaFin)
    End Function

    Public Function traerConsignacionPorID(ByVal IdLiquidacion As Object) As ConsignacionTortevex_BE
        ' With no match, an empty entity comes back instead of Nothing.
        Return If(Datos.Obtener(Of ConsignacionTortevex_BE)("SELECT idliquidacion AS IDLIQCONRIPLEY, numero, descripcion AS glosa, fecha_inicio, fecha_fin AS fecha_final, idauditoria " &
                                                             "FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", CInt(Val(If(IdLiquidacion, 0)))), New ConsignacionTortevex_BE)
    End Function

    Public Function traerDetalleConsignacionPorID(ByVal IdLiquidacion As Object) As DataTable
        Return Datos.Tabla("SELECT d.secuencia, d.fecha, d.idsucursal, d.idlocal, d.sku, d.codigo_producto, d.codigo_marca, d.descripcion AS descripcion_tortevex, d.cantidad, d.valor_venta, " &
            "d.dscto_item AS dscto_item_tortevex, d.dscto_ticket AS dscto_ticket_tortevex, d.dscto_total AS dscto_total_tortevex, d.markup, d.ticket AS ticket_tortevex, " &
            "d.tipodoc AS tipodoc_tortevex, d.caja AS caja_tortevex, d.sucursal AS sucursal_tortevex, d.vendedor AS vendedor_tortevex, d.venta AS venta_tortevex " &
            "FROM liquidacion_consignacion_detalle d WHERE d.idliquidacion = @id ORDER BY d.secuencia", "@id", CInt(Val(If(IdLiquidacion, 0))))
    End Function

End Class
