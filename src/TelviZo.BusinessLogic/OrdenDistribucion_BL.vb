' Distribution orders move through states by guarded updates: nuevo inserts them in 26, activarOD
' moves 26 to 06, logistics then sets its flag, and treasury closes them to 10; anular sets 05.
' Each of these moves goes through Estado, which extends the order's audit trail and runs an
' UPDATE whose extra condition is the precondition, so a False result means the order was not in
' the required state. The cash liquidation writes the totals, the bank targets and the received
' cheques in one Datos.Lote. Those cheques can later be listed as still held and marked as
' deposited. The listings and sales reports share the Cabecera and Venta SQL texts, and the RPT
' functions return empty column layouts for report screens.
Imports System.Collections.Generic

''' <summary>Distribution orders (orden_distribucion): a seller's route, the guides (kardex.iddistribucion) loaded on it,
''' its approval by logistics (dispatch) and treasury (closed), and the cash liquidation of what it brought back
''' (cash, cheques: orden_distribucion_cheque). States: 26 created, 01 active, 10 closed, 05 annulled.</summary>
Public Class OrdenDistribucion_BL

    ''' <summary>
    ''' Header query shared by the list methods. It ends in WHERE 1 = 1 so that callers append
    ''' conditions starting with AND. documento renders an id of 42 as OD-42, and total_liquidacion
    ''' is cash plus non-cash.
    ''' </summary>
    Private Const Cabecera As String = "SELECT a.iddistribucion, 'OD-' || CAST(a.iddistribucion AS varchar(10)) AS documento, a.fecha_emision, a.fecha_liquidacion, a.idvendedor, " &
        "v.vendedor, a.idzona, z.zona, a.observacion, a.observacion AS observaciones, a.codigo_estado, e.estado, a.flag_logistica, a.flag_tesoreria, a.flag_liquidado, a.caja, " &
        "a.importe_anticipo, a.total_efectivo, a.total_noefectivo, a.por_rendir, a.total_efectivo + a.total_noefectivo AS total_liquidacion, a.idauditoria FROM orden_distribucion a " &
        "LEFT JOIN vendedor v ON v.codigo_vendedor = a.idvendedor LEFT JOIN zona_comercial z ON z.idzona = a.idzona LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1"

    Public Shared Function nuevo(ByVal BE As OrdenDistribucion_BE) As Integer
        ' Every new order starts a fresh audit record, whose id goes into the insert.
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' A default Date means no date was set, so the current time is used.
        If BE.Fecha_emision = Date.MinValue Then BE.Fecha_emision = Now
        ' The state is fixed at 26 whatever BE holds, and the new id is returned as well as stored
        ' in BE.
        BE.Iddistribucion = Datos.Insertar("INSERT INTO orden_distribucion (fecha_emision, idvendedor, idzona, observacion, codigo_estado, idauditoria) " &
                                           "VALUES (@Fecha_emision, @Idvendedor, @Idzona, @Observacion, '26', @Idauditoria)", Datos.DeBE(BE))
        Return BE.Iddistribucion
    End Function

    Public Shared Function actualizar(ByVal BE As OrdenDistribucion_BE) As Boolean
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        ' Annulled orders are not updated; the audit id in BE is extended even when no row
        ' changes.
        Return Datos.Ejecutar("UPDATE orden_distribucion SET fecha_emision = @Fecha_emision, idvendedor = @Idvendedor, idzona = @Idzona, observacion = @Observacion, " &
                              "idauditoria = @Idauditoria WHERE iddistribucion = @Iddistribucion AND codigo_estado <> '05'", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function obtenerCabecera(ByVal Iddistribucion As Object) As OrdenDistribucion_BE
        ' A Nothing or non-numeric id becomes 0.
        Dim BE = Datos.Obtener(Of OrdenDistribucion_BE)("SELECT * FROM orden_distribucion WHERE iddistribucion = @id", "@id", CInt(Val(If(Iddistribucion, 0))))
        ' An unknown order returns an empty object, not Nothing.
        If BE Is Nothing Then Return New OrdenDistribucion_BE
        ' Cheques are loaded in secuencia order, the numbering the liquidation wrote.
        BE.Cheques = Datos.Lista(Of OrdenDistribucion_BE.ChequesBE)("SELECT * FROM orden_distribucion_cheque WHERE iddistribucion = @id ORDER BY secuencia", "@id", BE.Iddistribucion)
        Return BE
    End Function

    ''' <summary>The guides (kardex) loaded on the order.</summary>
    Public Shared Function obtenerDetalle(ByVal Iddistribucion As Object) As DataTable
        ' The document number is series-dash-number, for example 1-250. A blank kardex name falls
        ' back to the person's name. Annulled guides are excluded.
        Return Datos.Tabla("SELECT k.idkardex, k.codigo_documento, d.documento AS tipo_documento, CAST(k.numero_serie AS varchar(5)) || '-' || CAST(k.numero_documento AS varchar(10)) AS numero_documento, " &
                           "k.fecha AS fecha_emision, COALESCE(NULLIF(k.nombre, ''), p.persona) AS nombre, k.idpersona, k.codigo_estado FROM kardex k LEFT JOIN documento d ON d.codigo_documento = k.codigo_documento " &
                           "LEFT JOIN persona p ON p.idpersona = k.idpersona WHERE k.iddistribucion = @id AND k.codigo_estado <> '05' ORDER BY k.idkardex", "@id", CInt(Val(If(Iddistribucion, 0))))
    End Function

    ''' <summary>Moves a guide (and the sales documents issued for it) from one order to another; "S" in SoloKardex keeps the documents where they are.</summary>
    Public Shared Function actualizaKardexConNuevaOD(ByVal IddistribucionOrigen As Object, ByVal IddistribucionDestino As Object, ByVal Idkardex As Object, ByVal SoloKardex As String) As Boolean
        ' Both updates share one batch, so the guide and its documents are moved together.
        Using l As New Datos.Lote()
            Dim n = l.Ejecutar("UPDATE kardex SET iddistribucion = @d WHERE idkardex = @k", "@d", CInt(Val(If(IddistribucionDestino, 0))), "@k", CInt(Val(If(Idkardex, 0))))
            ' The documents are matched by idkardex. Only the exact string S skips them; any other
            ' value, including an empty one, moves them too.
            If SoloKardex <> "S" Then l.Ejecutar("UPDATE cabecera_documento SET iddistribucion = @d WHERE idkardex = @k", "@d", CInt(Val(If(IddistribucionDestino, 0))), "@k", CInt(Val(If(Idkardex, 0))))
            l.Confirmar()
            ' The result reflects only the kardex update: False when no guide has that id.
            Return n > 0
        End Using
    End Function

    ''' <summary>Activation opens a created order (26) for its route and liquidation: state 06, the one the liquidation screens pick.</summary>
    Public Shared Function activarOD(ByVal Iddistribucion As Object) As Boolean
        ' Only an order still in 26 can be activated; any other state leaves it unchanged and
        ' returns False.
        Return Estado(Iddistribucion, "codigo_estado = '06'", "codigo_estado = '26'", "ACTIVACION")
    End Function

    ''' <summary>Logistics approves the dispatch of an active order (flag_logistica).</summary>
    Public Shared Function aprobacionLogisticaOD(ByVal Iddistribucion As Object) As Boolean
        ' Requires state 06, so a created, closed or annulled order cannot receive logistics
        ' approval.
        Return Estado(Iddistribucion, "flag_logistica = 'S'", "codigo_estado = '06'", "APROBACION LOGISTICA")
    End Function

    ''' <summary>Treasury approves the liquidation, which closes the order (10) with its voucher.</summary>
    Public Shared Function aprobacionTesoreriaOD(ByVal Iddistribucion As Object, ByVal BEVou As Voucher_BE) As Boolean
        ' Closing needs state 06 and logistics approval together. Both flags and the state are set
        ' in one update.
        If Not Estado(Iddistribucion, "flag_tesoreria = 'S', codigo_estado = '10'", "codigo_estado = '06' AND flag_logistica = 'S'", "APROBACION TESORERIA") Then Return False
        ' The voucher is linked in a second statement, run only after the close succeeded. Its row
        ' count does not affect the result.
        If BEVou IsNot Nothing AndAlso BEVou.IdVoucher > 0 Then Datos.Ejecutar("UPDATE orden_distribucion SET idvoucher_liquidacion = @v WHERE iddistribucion = @id", "@v", BEVou.IdVoucher, "@id", CInt(Val(If(Iddistribucion, 0))))
        Return True
    End Function

    Public Shared Function anular(ByVal Iddistribucion As Object, ByVal Idauditoria As Object) As Boolean
        ' An order that still carries any non-annulled guide cannot be annulled. Guides must first
        ' be moved with actualizaKardexConNuevaOD or annulled.
        If CInt(Datos.Escalar("SELECT COUNT(*) FROM kardex WHERE iddistribucion = @id AND codigo_estado <> '05'", "@id", CInt(Val(If(Iddistribucion, 0))))) > 0 Then Return False
        ' Annulment also requires that the order has no cash liquidation (flag_liquidado N). The
        ' Idauditoria argument is not used; Estado reads the stored one.
        Return Estado(Iddistribucion, "codigo_estado = '05'", "flag_liquidado = 'N'", "ANULACION")
    End Function

    ''' <summary>
    ''' Shared state transition. Cambio is the SET list and Condicion the precondition, both spliced
    ''' as SQL text, and Glosa labels the audit entry.
    ''' </summary>
    Private Shared Function Estado(ByVal Iddistribucion As Object, ByVal Cambio As String, ByVal Condicion As String, ByVal Glosa As String) As Boolean
        Dim id = CInt(Val(If(Iddistribucion, 0)))
        ' The audit is extended from the id currently stored on the order, not from one the caller
        ' holds.
        Dim aud = Datos.Auditar(CInt(Val(If(Datos.Escalar("SELECT idauditoria FROM orden_distribucion WHERE iddistribucion = @id", "@id", id), 0))), Glosa)
        ' For activarOD this becomes SET codigo_estado = '06', idauditoria = @aud … AND
        ' codigo_estado = '26'. A count of 0 means the precondition failed or the id does not
        ' exist.
        Return Datos.Ejecutar("UPDATE orden_distribucion SET " & Cambio & ", idauditoria = @aud WHERE iddistribucion = @id AND " & Condicion, "@aud", aud, "@id", id) > 0
    End Function

    Public Shared Function listaCabecerasPorFecha(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Idvendedor As Object) As DataTable
        ' A seller of 0, or Nothing, lists every seller. The period condition comes from
        ' Pedidos_BL.Periodo on fecha_emision, with @ini and @fin passed alongside it.
        Return Datos.Tabla(Cabecera & " AND (@v = 0 OR a.idvendedor = @v)" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_emision") & " ORDER BY a.iddistribucion DESC",
                           "@v", CInt(Val(If(Idvendedor, 0))), "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>Orders with their cash liquidation; Filtro is given SQL over a.</summary>
    Public Shared Function traerODLiquidacionCaja(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Only liquidated orders are listed, within the period on fecha_liquidacion and then
        ' further narrowed by the Filtro fragment. The latest liquidation comes first.
        Return Datos.Tabla(Cabecera & " AND a.flag_liquidado = 'S'" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_liquidacion") & Datos.Filtro(Filtro) & " ORDER BY a.fecha_liquidacion DESC",
                           "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>Saves the cash liquidation of the order: totals, the bank accounts and movements where cash and cheques went, the cheques received.</summary>
    Public Shared Function actualizaCajaActualizaBanco(ByVal BE As OrdenDistribucion_BE, ByVal BEMovEfectivo As Movimiento_Cuenta_Banco_BE, ByVal BEMovCheques As Movimiento_Cuenta_Banco_BE,
                                                       ByVal BEVou As Voucher_BE) As Boolean
        ' The header, the old cheques' removal and the new cheques all run in one batch, confirmed
        ' only after every statement succeeds.
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "LIQUIDACION CAJA")
            ' The bank and movement values are copied into BE before DeBE builds the parameters. A
            ' Nothing movement leaves BE's existing values in place.
            If BEMovEfectivo IsNot Nothing Then BE.Codigo_banco = BEMovEfectivo.Codigo_Banco : BE.Cuenta_banco = BEMovEfectivo.Cuenta_Banco : BE.Idmovimiento = BEMovEfectivo.Movimiento
            If BEMovCheques IsNot Nothing Then BE.Codigo_banco_cheques = BEMovCheques.Codigo_Banco : BE.Cuenta_banco_cheques = BEMovCheques.Cuenta_Banco : BE.Idmovimiento_cheques = BEMovCheques.Movimiento
            ' A voucher replaces Idvoucher_liquidacion only when it has a positive id.
            If BEVou IsNot Nothing AndAlso BEVou.IdVoucher > 0 Then BE.Idvoucher_liquidacion = BEVou.IdVoucher
            ' Marks the order liquidated. Annulled orders are skipped, and that skip is what n
            ' reports.
            Dim n = l.Ejecutar("UPDATE orden_distribucion SET fecha_liquidacion = @Fecha_liquidacion, caja = @Caja, importe_anticipo = @Importe_anticipo, total_efectivo = @Total_efectivo, " &
                "total_noefectivo = @Total_noefectivo, por_rendir = @Por_rendir, codigo_banco = @Codigo_banco, cuenta_banco = @Cuenta_banco, idmovimiento = @Idmovimiento, " &
                "codigo_banco_cheques = @Codigo_banco_cheques, cuenta_banco_cheques = @Cuenta_banco_cheques, idmovimiento_cheques = @Idmovimiento_cheques, " &
                "idvoucher_liquidacion = @Idvoucher_liquidacion, flag_liquidado = 'S', idauditoria = @Idauditoria WHERE iddistribucion = @Iddistribucion AND codigo_estado <> '05'", Datos.DeBE(BE))
            ' Delete-then-insert renumbers the cheques: three cheques get secuencia 1, 2 and 3.
            l.Ejecutar("DELETE FROM orden_distribucion_cheque WHERE iddistribucion = @id", "@id", BE.Iddistribucion)
            Dim s = 0
            ' A Nothing Cheques list leaves the order with no cheques.
            For Each c In If(BE.Cheques, New List(Of OrdenDistribucion_BE.ChequesBE))
                s += 1
                l.Ejecutar("INSERT INTO orden_distribucion_cheque (iddistribucion, secuencia, banco, codigo_moneda, fecha_emision, fecha_pago, flag_diferido, idpersona, importe) " &
                           "VALUES (@id, @s, @Banco, @Codigo_moneda, @Fecha_emision, @Fecha_pago, COALESCE(@Flag_diferido, 'N'), @Idpersona, @Importe)", Datos.DeBE(c, "@id", BE.Iddistribucion, "@s", s))
            Next
            l.Confirmar()
            ' The result comes from the header update only; the cheque statements do not affect
            ' it.
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' Reverses a cash liquidation while treasury has not approved it.
    ''' </summary>
    Public Shared Function anulaLiquidacionCaja(ByVal Iddistribucion As Object, ByVal Idauditoria As Object) As Boolean
        Dim id = CInt(Val(If(Iddistribucion, 0)))
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(CInt(Val(If(Idauditoria, 0))), "ANULA LIQUIDACION CAJA")
            ' The totals and the anticipo are reset to 0 and the order is marked not liquidated.
            ' The bank, movement and voucher columns are not cleared.
            Dim n = l.Ejecutar("UPDATE orden_distribucion SET flag_liquidado = 'N', fecha_liquidacion = NULL, total_efectivo = 0, total_noefectivo = 0, por_rendir = 0, importe_anticipo = 0, " &
                               "idauditoria = @aud WHERE iddistribucion = @id AND flag_tesoreria = 'N'", "@aud", aud, "@id", id)
            ' Cheques already deposited (flag_transferido not N) are kept; only those still held
            ' are removed.
            l.Ejecutar("DELETE FROM orden_distribucion_cheque WHERE iddistribucion = @id AND flag_transferido = 'N'", "@id", id)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Cheques received on the order (0: none, an empty list with the columns to fill).</summary>
    Public Shared Function chequesRecibios(ByVal Iddistribucion As Object) As DataTable
        ' An order with no cheques yields an empty table that still has all these columns.
        Return Datos.Tabla("SELECT secuencia, banco, numero_cheque, codigo_moneda, fecha_emision, fecha_pago, flag_diferido, idpersona, importe FROM orden_distribucion_cheque " &
                           "WHERE iddistribucion = @id ORDER BY secuencia", "@id", CInt(Val(If(Iddistribucion, 0))))
    End Function

    ''' <summary>Cheques received and not yet deposited (transferred to a bank account); 0 means any order and any customer.</summary>
    Public Shared Function chequesEnCartera(ByVal Iddistribucion As Object, ByVal Idpersona As Object) As DataTable
        ' ok starts as N and error as empty, so the screen can tick rows and report problems. Only
        ' cheques not yet deposited are listed, earliest payment date first. A 0 for either filter
        ' means all.
        Return Datos.Tabla("SELECT CAST('N' AS varchar(1)) AS ok, '' AS error, c.iddistribucion, c.secuencia, c.banco, c.numero_cheque, c.codigo_moneda, c.fecha_emision, c.fecha_pago, " &
                           "c.flag_diferido, c.idpersona, p.persona, c.importe FROM orden_distribucion_cheque c LEFT JOIN persona p ON p.idpersona = c.idpersona WHERE c.flag_transferido = 'N' " &
                           "AND (@od = 0 OR c.iddistribucion = @od) AND (@p = 0 OR c.idpersona = @p) ORDER BY c.fecha_pago",
                           "@od", CInt(Val(If(Iddistribucion, 0))), "@p", CInt(Val(If(Idpersona, 0))))
    End Function

    ''' <summary>Deposits the ticked cheques (ok) in the bank account of each row (codigo_banco, cuenta_banco when the table has them).</summary>
    Public Shared Sub transferenciaCheques(ByVal TBCheques As DataTable)
        ' All ticked cheques are deposited in one batch.
        Using l As New Datos.Lote()
            For Each r As DataRow In TBCheques.Rows
                ' Deleted rows are skipped because reading their values would throw. Only rows
                ' whose ok value Marcado accepts are processed.
                If r.RowState = DataRowState.Deleted OrElse Not Marcado(Campo(r, "ok")) Then Continue For
                ' Each cheque is identified by order and secuencia. When the table has no bank
                ' columns, Campo passes Nothing for them.
                l.Ejecutar("UPDATE orden_distribucion_cheque SET flag_transferido = 'S', fecha_transferencia = CURRENT_TIMESTAMP, codigo_banco_destino = @b, cuenta_banco_destino = @c " &
                           "WHERE iddistribucion = @od AND secuencia = @s", "@b", Campo(r, "codigo_banco"), "@c", Campo(r, "cuenta_banco"), "@od", r("iddistribucion"), "@s", r("secuencia"))
            Next
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>
    ''' Accepts the text S, 1 or any casing of true, so a Boolean column holding True also counts.
    ''' NULL and any other value count as not ticked.
    ''' </summary>
    Private Shared Function Marcado(ByVal v As Object) As Boolean
        If v Is Nothing OrElse IsDBNull(v) Then Return False
        Return CStr(v) = "S" OrElse CStr(v) = "1" OrElse CStr(v).ToLower() = "true"
    End Function

    ''' <summary>
    ''' Returns Nothing instead of throwing when the row's table lacks the column.
    ''' </summary>
    Private Shared Function Campo(ByVal r As DataRow, ByVal c As String) As Object
        Return If(r.Table.Columns.Contains(c), r(c), Nothing)
    End Function

    ''' <summary>
    ''' One row per sales document line on the order, with annulled documents excluded. A zero price
    ''' puts the quantity in cantidad_promocion, valued at the product's list price. Otherwise,
    ''' payment code 001 puts the quantity in the contado columns and any other code in the credito
    ''' ones. For example, 5 units at price 0 give cantidad_promocion 5 and importe_promocion 5 ×
    ''' precio. importe_cobranza is the document's non-annulled collections and repeats on each of
    ''' its lines.
    ''' </summary>
    Private Const Venta As String = "SELECT c.iddistribucion, c.idtransaccion, c.codigo_documento, d.documento AS tipo_documento, c.documento AS numero_documento_venta, " &
        "k.numero_documento, c.fecha_documento AS fecha_emision, COALESCE(c.nombre, p.persona) AS nombre, f.forma_pago, dd.codigo_producto, pr.producto, pr.producto2, " &
        "pr.codigo_unimed, pr.codigo_unimed AS unidad_medida, pr.categoria, dd.precio_unitario, dd.cantidad, " &
        "CASE WHEN dd.precio_unitario = 0 THEN dd.cantidad ELSE 0 END AS cantidad_promocion, " &
        "CASE WHEN dd.precio_unitario <> 0 AND c.codigo_forpag = '001' THEN dd.cantidad ELSE 0 END AS cantidad_contado, " &
        "CASE WHEN dd.precio_unitario <> 0 AND c.codigo_forpag <> '001' THEN dd.cantidad ELSE 0 END AS cantidad_credito, " &
        "dd.importe_subtotal, dd.importe_impuesto, dd.importe_total, dd.importe_total AS importe_soles, " &
        "CASE WHEN c.codigo_forpag = '001' THEN dd.importe_total ELSE 0 END AS importe_contado, CASE WHEN c.codigo_forpag <> '001' THEN dd.importe_total ELSE 0 END AS importe_credito, " &
        "CASE WHEN dd.precio_unitario = 0 THEN dd.cantidad * COALESCE(pr.precio, 0) ELSE 0 END AS importe_promocion, " &
        "COALESCE((SELECT SUM(m.importe) FROM movimiento_documento m WHERE m.idtransaccion = c.idtransaccion AND m.iddistribucion = c.iddistribucion AND m.codigo_estado <> '05'), 0) AS importe_cobranza " &
        "FROM cabecera_documento c JOIN detalle_documento dd ON dd.idtransaccion = c.idtransaccion LEFT JOIN documento d ON d.codigo_documento = c.codigo_documento " &
        "LEFT JOIN kardex k ON k.idkardex = c.idkardex LEFT JOIN persona p ON p.idpersona = c.idpersona LEFT JOIN forma_pago f ON f.codigo_forpag = c.codigo_forpag " &
        "LEFT JOIN producto pr ON pr.codigo_producto = dd.codigo_producto " &
        "WHERE c.iddistribucion = @id AND c.codigo_estado <> '05'"

    ''' <summary>What the route sold, per product (cash, credit, free goods) and collected.</summary>
    Public Shared Function liquidacionReparto(ByVal Iddistribucion As Object) As DataTable
        ' Groups the Venta rows per product, summing the quantities and amounts. Per-document text
        ' columns are blanked so the layout matches the detailed version, with the highest unit
        ' price and the earliest date kept.
        Return Datos.Tabla("SELECT codigo_producto, producto, MAX(producto2) AS producto2, codigo_unimed, unidad_medida, categoria, MAX(precio_unitario) AS precio_unitario, " &
            "SUM(cantidad) AS cantidad, SUM(cantidad_contado) AS cantidad_contado, SUM(cantidad_credito) AS cantidad_credito, SUM(cantidad_promocion) AS cantidad_promocion, " &
            "SUM(importe_subtotal) AS importe_subtotal, SUM(importe_impuesto) AS importe_impuesto, SUM(importe_total) AS importe_total, SUM(importe_soles) AS importe_soles, " &
            "SUM(importe_contado) AS importe_contado, SUM(importe_credito) AS importe_credito, SUM(importe_promocion) AS importe_promocion, SUM(importe_cobranza) AS importe_cobranza, " &
            "MIN(fecha_emision) AS fecha_emision, '' AS nombre, '' AS forma_pago, '' AS tipo_documento, '' AS numero_documento, '' AS numero_documento_venta " &
            "FROM (" & Venta & ") x GROUP BY codigo_producto, producto, codigo_unimed, unidad_medida, categoria ORDER BY categoria, producto", "@id", CInt(Val(If(Iddistribucion, 0))))
    End Function

    ''' <summary>The same, one row per document line.</summary>
    Public Shared Function liquidacionRepartoDetallado(ByVal Iddistribucion As Object) As DataTable
        ' Ungrouped Venta, in document then line order.
        Return Datos.Tabla(Venta & " ORDER BY c.idtransaccion, dd.secuencia", "@id", CInt(Val(If(Iddistribucion, 0))))
    End Function

    ''' <summary>Lines to print: per document ("S" in Reparto) or per product.</summary>
    Public Shared Function liquidacionVentaPrint(ByVal Iddistribucion As Object, ByVal Reparto As Object) As DataTable
        ' Only S, exactly, selects the per-line version; Nothing or anything else gives the
        ' per-product totals.
        If CStr(If(Reparto, "")) = "S" Then Return liquidacionRepartoDetallado(Iddistribucion)
        Return liquidacionReparto(Iddistribucion)
    End Function

    ''' <summary>The day's liquidations per cash desk (Caja: "" for all) and seller: cash, cheques, advances; CCaja is given SQL over a.</summary>
    Public Shared Function resumenLiquidacionCajaDiario(ByVal Fecha As Object, ByVal Caja As Object, ByVal CCaja As Object) As DataTable
        ' Only liquidated, non-annulled orders from that date are counted. An empty Caja means
        ' every desk. CCaja is passed to Datos.Filtro only when it is a string containing =,
        ' otherwise Nothing is passed. Rows are totalled per desk and seller.
        Return Datos.Tabla("SELECT CAST(a.fecha_liquidacion AS date) AS fecha, a.caja, v.vendedor, SUM(a.total_efectivo) AS efectivo, SUM(a.total_noefectivo) AS cheques, " &
            "SUM(a.importe_anticipo) AS adelantos, SUM(a.por_rendir) AS regularizacion FROM orden_distribucion a LEFT JOIN vendedor v ON v.codigo_vendedor = a.idvendedor " &
            "WHERE a.flag_liquidado = 'S' AND a.codigo_estado <> '05' AND CAST(a.fecha_liquidacion AS date) = CAST(@f AS date) AND (@c = '' OR a.caja = @c)" & Datos.Filtro(If(TypeOf CCaja Is String AndAlso CStr(CCaja).Contains("="), CCaja, Nothing)) &
            " GROUP BY CAST(a.fecha_liquidacion AS date), a.caja, v.vendedor ORDER BY a.caja, v.vendedor", "@f", Fecha, "@c", CStr(If(Caja, "")))
    End Function

    Public Shared Function RPTliquidacionVenta() As DataSet
        ' Column layout of the sales liquidation report, with no rows.
        Return Esquema("botellas", "botellas_contado", "botellas_credito", "botellas_promocion", "cajas", "cajas_contado", "cajas_credito", "cajas_promocion", "cantidad",
            "cantidad_contado", "cantidad_credito", "cantidad_promocion", "categoria", "codigo_producto", "contado_importe_impuesto_item", "contado_importe_subtotal_item",
            "contado_importe_total_item", "credito_importe_impuesto_item", "credito_importe_subtotal_item", "credito_importe_total_item", "empresa_rs", "empresa_ruc",
            "fecha_distribucion", "fecha_emision", "forma_pago", "iddistribucion", "importe_cobranza", "importe_contado", "importe_credito", "importe_promocion", "numero_documento",
            "numero_documento_venta", "observacion", "persona", "precio_unitario", "producto", "promocion_importe_total_item", "tipo_documento", "total_cobranza", "total_liquidacion",
            "unidad_medida", "vendedor", "zona")
    End Function

    Public Shared Function RPTLiquidacionComodato() As DataSet
        ' Column layout of the loan (comodato) liquidation report.
        Return Esquema("acuenta", "botellas", "cajas", "categoria", "codigo_producto", "empresa_rs", "empresa_ruc", "fecha_distribucion", "fecha_emision", "iddistribucion",
                       "numero_documento", "ok", "persona", "producto", "unidad_medida", "vendedor")
    End Function

    Public Shared Function RPTResumenLiquidacionCajaDiario() As DataSet
        ' Column names match the aliases returned by resumenLiquidacionCajaDiario.
        Return Esquema("adelantos", "caja", "cheques", "efectivo", "empresa_rs", "empresa_ruc", "fecha", "regularizacion", "vendedor")
    End Function

    Public Shared Function RPTHistorialLiquidacionCaja() As DataSet
        ' Column layout of the cash liquidation history report.
        Return Esquema("anticipo", "cheque", "efectivo", "empresa", "empresa_ruc", "od", "por_rendir", "total", "total_liquidacion", "vendedor")
    End Function

    ''' <summary>The report's data set: one empty table with the columns its screen fills.</summary>
    Friend Shared Function Esquema(ByVal ParamArray Columnas() As String) As DataSet
        ' The data set always holds a single table named Tabla.
        Dim ds As New DataSet
        Dim t = ds.Tables.Add("Tabla")
        For Each c In Columnas
            ' Every column is typed Object, so any value type can be stored in it.
            t.Columns.Add(c, GetType(Object))
        Next
        Return ds
    End Function

End Class
