''' <summary>Packing lists of a supplier's orders: header compras_packing, the orders it packs, their lines and the bundles
''' (rolls by colour, brand and requester). The screen edits the three tables the traer* give and hands them back to
''' nuevo/actualizar. States: 01 active, 05 annulled.</summary>
Public Class PackingList_BL

    ''' <summary>Packing lists emitted between the dates (not annulled).</summary>
    Public Function traerPackingList(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' The date condition is text built by Compra_Orden_BL.Fechas over k.fecha_emision, and
        ' @ini and @fin are always passed for it. Annulled lists (05) are left out. The newest
        ' date comes first, and on the same date the higher id comes first.
        Return Datos.Tabla("SELECT k.idpacking, k.idpersona, p.persona, k.idempresa, k.fecha_emision, k.glosa, k.codigo_estado, e.estado, k.idauditoria FROM compras_packing k " &
                           "LEFT JOIN persona p ON p.idpersona = k.idpersona LEFT JOIN estado e ON e.codigo_estado = k.codigo_estado WHERE k.codigo_estado <> '05'" &
                           Compra_Orden_BL.Fechas("k.fecha_emision", FechaIni, FechaFin) & " ORDER BY k.fecha_emision DESC, k.idpacking DESC", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    Public Function traerPackingListId(ByVal IdPacking As Object) As PackingList_BE
        ' Callers never get Nothing: when no row has the id, a new empty PackingList_BE is
        ' returned.
        Return If(Datos.Obtener(Of PackingList_BE)("SELECT * FROM compras_packing WHERE idpacking = @id", "@id", FilasCompras.Id(IdPacking)), New PackingList_BE)
    End Function

    ''' <summary>The orders of the packing list (id 0: the empty table to fill).</summary>
    Public Function traerComprasPackingOrden(ByVal IdPacking As Object) As DataTable
        ' The inner join to compras_orden_cabecera drops any packed order whose header row is
        ' missing. An id with no rows gives the empty, typed table the screen fills.
        Return Datos.Tabla("SELECT x.idpacking, x.idorden, o.numero_orden, o.fecha_emision, o.local_exterior, o.importe_total, p.persona FROM compras_packing_orden x " &
                           "JOIN compras_orden_cabecera o ON o.idorden = x.idorden LEFT JOIN persona p ON p.idpersona = o.idpersona WHERE x.idpacking = @id ORDER BY o.numero_orden",
                           "@id", FilasCompras.Id(IdPacking))
    End Function

    ''' <summary>The lines packed per order (id 0: the empty table to fill).</summary>
    Public Function traerComprasPackingDetalle(ByVal IdPacking As Object) As DataTable
        ' Here the join is LEFT, so a line still shows when its order header is missing, with
        ' numero_orden null. Lines are grouped by order and then kept in secuencia order.
        Return Datos.Tabla("SELECT d.idpacking, d.idorden, o.numero_orden, d.secuencia, d.codigo_producto, d.producto, d.cantidad, d.codigo_unimed, d.abreviado FROM compras_packing_detalle d " &
                           "LEFT JOIN compras_orden_cabecera o ON o.idorden = d.idorden WHERE d.idpacking = @id ORDER BY d.idorden, d.secuencia", "@id", FilasCompras.Id(IdPacking))
    End Function

    ''' <summary>The bundles (id 0: the empty table to fill).</summary>
    Public Function traerComprasPackingBultos(ByVal IdPacking As Object) As DataTable
        ' Rows are ordered by order, then bundle, then roll within the bundle. The order join is
        ' LEFT, so bundles are kept even without a header.
        Return Datos.Tabla("SELECT b.idpacking, b.idorden, o.numero_orden, b.bulto, b.secuencia_rollo, b.codigo_producto, b.codigo_unimed, b.abreviado, b.iditem_color, b.item, b.cantidad, " &
                           "b.codigo_marca, b.marca, b.idsolicitante, b.solicitante, b.porcentaje FROM compras_packing_bultos b LEFT JOIN compras_orden_cabecera o ON o.idorden = b.idorden " &
                           "WHERE b.idpacking = @id ORDER BY b.idorden, b.bulto, b.secuencia_rollo", "@id", FilasCompras.Id(IdPacking))
    End Function

    ''' <summary>
    ''' The steps must run in this order: audit, fill in the company, insert the header, then write
    ''' the child tables under the new id, and only then confirm.
    ''' </summary>
    Public Sub nuevo(ByVal BE As PackingList_BE, ByVal TBOC As DataTable, ByVal TBDet As DataTable, ByVal TBBultos As DataTable)
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' A company of 0 means the configured one from Datos.IdEmpresa.
            If BE.IdEmpresa = 0 Then BE.IdEmpresa = Datos.IdEmpresa()
            ' The new idpacking is stored back on BE, so the caller sees it and Tablas keys the
            ' child rows with it. A null state becomes 01, active.
            BE.IdPacking = l.Insertar("INSERT INTO compras_packing (idpersona, idempresa, fecha_emision, glosa, codigo_estado, idauditoria) VALUES (@IdPersona, @IdEmpresa, @Fecha_Emision, " &
                                      "@glosa, COALESCE(@Codigo_estado, '01'), @IdAuditoria)", Datos.DeBE(BE))
            ' This has to follow the header insert, because the child rows need the idpacking it
            ' returns.
            Tablas(l, BE.IdPacking, TBOC, TBDet, TBBultos)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>
    ''' The SET list leaves out idempresa, so the company of a list never changes. A null
    ''' Codigo_estado keeps the current state.
    ''' </summary>
    Public Sub actualizar(ByVal BE As PackingList_BE, ByVal TBOC As DataTable, ByVal TBDet As DataTable, ByVal TBBultos As DataTable)
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            l.Ejecutar("UPDATE compras_packing SET idpersona = @IdPersona, fecha_emision = @Fecha_Emision, glosa = @glosa, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), " &
                       "idauditoria = @IdAuditoria WHERE idpacking = @IdPacking", Datos.DeBE(BE))
            Tablas(l, BE.IdPacking, TBOC, TBDet, TBBultos)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>
    ''' The child tables are written in a fixed order: orders, then lines, then bundles. The column
    ''' lists name which DataTable columns are stored. Display-only columns from the traer* joins,
    ''' such as numero_orden, are not among them.
    ''' </summary>
    Private Shared Sub Tablas(ByVal l As Datos.Lote, ByVal Id As Integer, ByVal TBOC As DataTable, ByVal TBDet As DataTable, ByVal TBBultos As DataTable)
        FilasCompras.Reemplazar(l, "compras_packing_orden", "idpacking", Id, TBOC, "idorden")
        FilasCompras.Reemplazar(l, "compras_packing_detalle", "idpacking", Id, TBDet, "idorden, secuencia, codigo_producto, producto, cantidad, codigo_unimed, abreviado")
        FilasCompras.Reemplazar(l, "compras_packing_bultos", "idpacking", Id, TBBultos, "idorden, bulto, secuencia_rollo, codigo_producto, codigo_unimed, abreviado, iditem_color, item, " &
                                "cantidad, codigo_marca, marca, idsolicitante, solicitante, porcentaje")
    End Sub

    ''' <summary>Annuls the packing list (state 05).</summary>
    Public Function eliminar(ByVal IdPacking As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulment is just a state change to 05 with the audit text ANULACION.
        Return cambiarEstado(IdPacking, IdAuditoria, "05", "ANULACION")
    End Function

    Public Function cambiarEstado(ByVal IdPacking As Object, ByVal IdAuditoria As Object, ByVal Codigo_Estado As String, ByVal Glosa As String) As Boolean
        Using l As New Datos.Lote()
            ' The first audit argument is cut to 50 characters; a 9-character text such as
            ' ANULACION passes unchanged. The full text goes in the third argument.
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), Left(Glosa, 50), Glosa)
            ' When no row has the id, 0 rows change, and the method returns False before
            ' Confirmar.
            If l.Ejecutar("UPDATE compras_packing SET codigo_estado = @e, idauditoria = @a WHERE idpacking = @id", "@e", Codigo_Estado, "@a", aud, "@id", FilasCompras.Id(IdPacking)) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
