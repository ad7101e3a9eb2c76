''' <summary>Customer orders (pedido, pedido_detalle, pedido_movimiento): wholesale and online orders, their approval
''' (01 active, 29 sent to approval, 25 approved, 05 annulled), the documents and transfers generated from them.</summary>
Public Class Pedidos_BL

    ' The invoicing screens (64, 66) take importe_descuento as the order's global discount with IGV (descuento_importe is without it,
    ' as PedidosEdit takes it off the net), less what the order's invoices not annulled already took, so an order invoiced in parts
    ' has it taken once; the order's own importe_descuento stays on the order (traerPedidoPorId).
    Friend Const Cabecera As String = "SELECT a.idpedido, a.numero_pedido, a.numero_serie, a.codigo_documento, " &
        "COALESCE(d.abreviado, 'PED') || '-' || CAST(a.numero_serie AS varchar(5)) || '-' || CAST(a.numero_pedido AS varchar(10)) AS documento, a.fecha, a.fecha_vencimiento, " &
        "a.idpersona, p.persona, p.numero_identidad AS NUMERO_IDENTIDAD, a.idalmacen, al.almacen, a.codigo_moneda, m.moneda, a.codigo_forpag, f.forma_pago, a.idvendedor, " &
        "v.vendedor, z.zona, a.idlocal, l.agencia AS local, a.importe_neto, GREATEST(ROUND(a.descuento_importe * (1 + a.porcentaje_impuesto / 100), 2) - " &
        "COALESCE((SELECT SUM(cd.importe_descuento) FROM cabecera_documento cd WHERE cd.idpedido = a.idpedido AND cd.codigo_estado <> '05'), 0), 0) AS importe_descuento, a.importe_impuesto, a.importe_total, a.descuento_importe, a.importe_flete, " &
        "CASE WHEN a.codigo_moneda = '02' THEN 0 ELSE a.importe_total END AS importe_soles, CASE WHEN a.codigo_moneda = '02' THEN a.importe_total ELSE 0 END AS importe_dolares, " &
        "a.porcentaje_impuesto AS igv, COALESCE(a.comentario, '') AS comentario, a.direccion_entrega, a.orden_cliente, a.codigo_estado, e.estado, a.flag_aprobado, a.fecha_aprobacion, a.usuario_aprobador, " &
        "a.idecommerce AS IDECOMMERCE, a.idorder AS IDORDER, a.idpedido_tipo AS IDPEDIDO_TIPO, t.descripcion AS tipo, a.idinterface_pedido AS IDINTERFACE_PEDIDO, a.idusuario, " &
        "a.idusuario AS usuario_creacion, a.obs_rechazado, a.idauditoria, a.idsucursal, a.porc_descuento, a.flag_cola, COALESCE(a.codigo_documento_generar, '') AS codigo_documento_generar, COALESCE(a.payment_gateway, '') AS payment_gateway, COALESCE(a.flag_precio_imponible, 'N') AS flag_precio_imponible, (SELECT SUM(x.cantidad) FROM pedido_detalle x WHERE x.idpedido = a.idpedido) AS cantidad " &
        "FROM pedido a LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN almacen al ON al.idalmacen = a.idalmacen " &
        "LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN forma_pago f ON f.codigo_forpag = a.codigo_forpag " &
        "LEFT JOIN vendedor v ON v.codigo_vendedor = a.idvendedor LEFT JOIN zona_comercial z ON z.idzona = v.idzona LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
        "LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento LEFT JOIN pedido_tipo t ON t.idpedido_tipo = a.idpedido_tipo " &
        "LEFT JOIN persona_local l ON l.idpersona = a.idpersona AND l.secuencia = a.idlocal WHERE 1 = 1"

    ''' <summary>What the order line a has gone out in exits (guides) not yet invoiced: the invoiced part is in its cantidad_atendida.</summary>
    Private Const AtendidoAlmacen As String = "COALESCE((SELECT SUM(x.cantidad - x.cantidad_facturada) FROM detalle_kardex x JOIN kardex k ON k.idkardex = x.idkardex WHERE x.idpedido = a.idpedido " &
        "AND x.codigo_producto = a.codigo_producto AND k.tipo_movimiento = 'S' AND k.codigo_estado <> '05'), 0)"

    ''' <summary>An approved order served in full, invoiced or gone out in its guides, is attended (10), served in part is partly attended (37),
    ''' as the order screen shows them; the orders are given after it (IN (SELECT idpedido ...)).</summary>
    Friend Const Estado As String = "UPDATE pedido SET codigo_estado = CASE WHEN NOT EXISTS (SELECT 1 FROM pedido_detalle a WHERE a.idpedido = pedido.idpedido AND a.cantidad_atendida + " & AtendidoAlmacen & " < a.cantidad) THEN '10' " &
        "WHEN EXISTS (SELECT 1 FROM pedido_detalle a WHERE a.idpedido = pedido.idpedido AND a.cantidad_atendida + " & AtendidoAlmacen & " > 0) THEN '37' ELSE '25' END WHERE codigo_estado IN ('25', '37', '10') AND idpedido IN "

    ''' <summary>Estado for the orders that the lines of the warehouse document @k serve.</summary>
    Friend Const EstadoDeKardex As String = Estado & "(SELECT idpedido FROM detalle_kardex WHERE idkardex = @k)"

    ' FacturarGuiasMasiva reads the unit price by position, as the fifth column.
    Private Const Detalle As String = "SELECT a.idpedido, a.secuencia, a.codigo_padre, a.codigo_producto, a.precio_unitario, COALESCE(a.producto, pr.producto) AS producto, COALESCE(a.sku_cliente, '') AS sku_cliente, " &
        "a.cantidad, a.cantidad_atendida, " & AtendidoAlmacen & " AS atendido_almacen, a.precio_bruto, a.precio_publico, a.porcentaje_descuento, a.descuento, " &
        "a.porcentaje_impuesto, a.importe, a.importe AS importes, a.importe_neto, a.importe_impuesto, a.importe_total, a.flag_inafecto, 'N' AS flag_titulo, 0 AS idoferta, 0 AS precio_titulo, " &
        "COALESCE(a.obs, '') AS obs, a.flag_gasto_envio, a.codigo_estado, pr.codigo_unimed, pr.codigo_unimed AS unidad_medida, (SELECT u.codigo_tributario FROM unidad_medida u WHERE u.codigo_unimed = pr.codigo_unimed) AS codigo_sunat, b.idempresa, b.idsucursal, b.idalmacen, 0 AS tipo_interface, " &
        "a.cantidad + COALESCE((SELECT SUM(s.saldo) FROM almacen_saldo s WHERE s.codigo_producto = a.codigo_producto AND s.idalmacen = b.idalmacen), 0) AS ""StockDisponible"" " &
        "FROM pedido_detalle a JOIN pedido b ON b.idpedido = a.idpedido LEFT JOIN producto pr ON pr.codigo_producto = a.codigo_producto"

    ''' <summary>Records the order with its lines and payments; numbers it in its series and leaves its id in BE.IDPEDIDO.</summary>
    Public Function nuevo(ByVal BE As Pedidos_BE) As Boolean
        ' Every read and write of the new order goes through the one batch l, which is confirmed
        ' only after the header, lines and payments are written, so the numbering query and the
        ' inserts share it.
        Using l As New Datos.Lote()
            ' Company and branch fall back to the session's when the caller left them at 0.
            If BE.IDEMPRESA = 0 Then BE.IDEMPRESA = Datos.IdEmpresa()
            If BE.IDSUCURSAL = 0 Then BE.IDSUCURSAL = Datos.IdSucursal()
            ' An unset Date is Date.MinValue, so an order built without a date takes the current
            ' date and time.
            If BE.FECHA = Date.MinValue Then BE.FECHA = Now
            ' Defaults: series 1 and state 01 (active) when the caller gives none.
            If BE.NUMERO_SERIE = 0 Then BE.NUMERO_SERIE = 1
            If String.IsNullOrEmpty(BE.CODIGO_ESTADO) Then BE.CODIGO_ESTADO = "01"
            ' The number is the highest in the same company and series plus one, and COALESCE
            ' makes the first order of a series number 1. For example, series 1 with a highest
            ' number of 57 gives 58. Branch plays no part in the count.
            BE.NUMERO_PEDIDO = CInt(l.Escalar("SELECT COALESCE(MAX(numero_pedido), 0) + 1 FROM pedido WHERE idempresa = @e AND numero_serie = @s", "@e", BE.IDEMPRESA, "@s", BE.NUMERO_SERIE))
            ' A fresh audit entry is opened for the new order, and its id is stored with it;
            ' actualizar later passes that id back with MODIFICACION.
            BE.IDAUDITORIA = l.Auditar(0, "CREACION")
            ' The parameters come from the BE's properties, plus @usuario from the session. Flags
            ' the caller leaves null are defaulted in SQL: aprobado, cola and canje_letras to N,
            ' cliente and vendedor to S. Insertar returns the new idpedido, and Grabar needs it
            ' for the lines.
            BE.IDPEDIDO = l.Insertar("INSERT INTO pedido (fecha, idempresa, numero_serie, numero_pedido, codigo_documento, idpersona, codigo_moneda, codigo_forpag, idalmacen, " &
                "idvendedor, codigo_comprador, idsucursal, idlista, porcentaje_impuesto, importe_neto, importe_descuento, importe_impuesto, importe_total, importe_inafecto, " &
                "descuento_importe, importe_flete, porc_descuento, tipo_cambio, codigo_documento_generar, comentario, flag_aprobado, flag_precio_imponible, orden_cliente, idlocal, " &
                "fecha_vencimiento, contacto_nombre, contacto_email, nom_contacto, email_contacto, dni_contacto, nro_telefono, direccion_entrega, ubigeo_torbetor, idagencia, " &
                "idpedido_tipo, idtipo_transferencia, idinterface_pedido, idecommerce, idorder, metodo_pago, payment_gateway, flag_cola, flag_canje_letras, idpersona_local, idusuario, codigo_estado, idauditoria, flag_cliente, flag_vendedor) " &
                "VALUES (@FECHA, @IDEMPRESA, @NUMERO_SERIE, @NUMERO_PEDIDO, @CODIGO_DOCUMENTO, @IDPERSONA, @CODIGO_MONEDA, @CODIGO_FORPAG, @IDALMACEN, @IDVENDEDOR, " &
                "@CODIGO_COMPRADOR, @IDSUCURSAL, @IDLISTA, @PORCENTAJE_IMPUESTO, @IMPORTE_NETO, @IMPORTE_DESCUENTO, @IMPORTE_IMPUESTO, @IMPORTE_TOTAL, @IMPORTE_INAFECTO, " &
                "@DESCUENTO_IMPORTE, @IMPORTE_FLETE, @PORC_DESCUENTO, @TIPO_CAMBIO, @CODIGO_DOCUMENTO_GENERAR, @COMENTARIO, COALESCE(@FLAG_APROBADO, 'N'), @FLAG_PRECIO_IMPONIBLE, " &
                "@ORDEN_CLIENTE, @IDLOCAL, @FECHA_VENCIMIENTO, @CONTACTO_NOMBRE, @CONTACTO_EMAIL, @NOM_CONTACTO, @EMAIL_CONTACTO, @DNI_CONTACTO, @NRO_TELEFONO, @DIRECCION_ENTREGA, " &
                "@UBIGEO_TORBETOR, @IDAGENCIA, @IDPEDIDO_TIPO, @IDTIPO_TRANSFERENCIA, @IDINTERFACE_PEDIDO, @IDECOMMERCE, @IDORDER, @METODO_PAGO, @PAYMENT_GATEWAY, COALESCE(@FLAG_COLA, 'N'), " &
                "COALESCE(@FLAG_CANJE_LETRAS, 'N'), @IDPERSONA_LOCAL, @usuario, @CODIGO_ESTADO, @IDAUDITORIA, COALESCE(@FLAG_CLIENTE, 'S'), COALESCE(@FLAG_VENDEDOR, 'S'))", Datos.DeBE(BE, "@usuario", Datos.Usuario()))
            ' Lines and payments are written after the header, because they are keyed by the id
            ' just assigned.
            Grabar(l, BE)
            l.Confirmar()
        End Using
        ' The saved order is what the caller publishes on the orders queue (pedidos_up).
        General.ListaDetMQ_Pedido = BE
        ' Success is judged by the order having received an id, not by a row count.
        Return BE.IDPEDIDO > 0
    End Function

    ''' <summary>
    ''' Rewrites the header and replaces all lines and payments. Number, series, company, state and
    ''' approval fields are not in the SET list, so an edit keeps them as they were.
    ''' </summary>
    Public Function actualizar(ByVal BE As Pedidos_BE) As Boolean
        Using l As New Datos.Lote()
            ' The audit entry is updated from the order's current id. The id it returns replaces
            ' BE.IDAUDITORIA and is written with the header.
            BE.IDAUDITORIA = l.Auditar(BE.IDAUDITORIA, "MODIFICACION")
            ' n is the number of header rows updated, which is 0 when no order has that id.
            ' flag_cliente, flag_vendedor and flag_canje_letras keep their stored values when the
            ' BE leaves them null.
            Dim n = l.Ejecutar("UPDATE pedido SET fecha = @FECHA, idpersona = @IDPERSONA, codigo_moneda = @CODIGO_MONEDA, codigo_forpag = @CODIGO_FORPAG, idalmacen = @IDALMACEN, " &
                "idvendedor = @IDVENDEDOR, idlista = @IDLISTA, porcentaje_impuesto = @PORCENTAJE_IMPUESTO, importe_neto = @IMPORTE_NETO, importe_descuento = @IMPORTE_DESCUENTO, " &
                "importe_impuesto = @IMPORTE_IMPUESTO, importe_total = @IMPORTE_TOTAL, importe_inafecto = @IMPORTE_INAFECTO, descuento_importe = @DESCUENTO_IMPORTE, " &
                "importe_flete = @IMPORTE_FLETE, codigo_documento_generar = @CODIGO_DOCUMENTO_GENERAR, comentario = @COMENTARIO, orden_cliente = @ORDEN_CLIENTE, idlocal = @IDLOCAL, " &
                "fecha_vencimiento = @FECHA_VENCIMIENTO, direccion_entrega = @DIRECCION_ENTREGA, idagencia = @IDAGENCIA, idpedido_tipo = @IDPEDIDO_TIPO, idinterface_pedido = @IDINTERFACE_PEDIDO, " &
                "idtipo_transferencia = @IDTIPO_TRANSFERENCIA, codigo_comprador = @CODIGO_COMPRADOR, flag_cliente = COALESCE(@FLAG_CLIENTE, flag_cliente), " &
                "flag_vendedor = COALESCE(@FLAG_VENDEDOR, flag_vendedor), flag_canje_letras = COALESCE(@FLAG_CANJE_LETRAS, flag_canje_letras), idauditoria = @IDAUDITORIA WHERE idpedido = @IDPEDIDO", Datos.DeBE(BE))
            ' Lines and payments are deleted and written again from the BE. Any cantidad_atendida
            ' the caller does not carry in its lines is replaced by what it does carry. Secuencias
            ' are renumbered in list order, which matters to TransferirConsignacion, since it
            ' updates lines by secuencia.
            l.Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @id", "@id", BE.IDPEDIDO)
            l.Ejecutar("DELETE FROM pedido_movimiento WHERE idpedido = @id", "@id", BE.IDPEDIDO)
            Grabar(l, BE)
            l.Confirmar()
            ' The result reflects only the header update.
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' Shared by nuevo and actualizar, on their batch. Lines get secuencia 1, 2, 3… and payments
    ''' get movimiento 1, 2, 3… in the order of the BE's lists. An empty or Nothing list writes no
    ''' rows of that kind.
    ''' </summary>
    Private Shared Sub Grabar(ByVal l As Datos.Lote, ByVal BE As Pedidos_BE)
        Dim s = 0
        If BE.Detalles IsNot Nothing Then
            For Each d In BE.Detalles
                s += 1
                ' When the line's total is 0 or null, it is built as importe plus tax. When the
                ' tax is also 0 or null, the tax is importe times the order's IGV. For example,
                ' importe 100, tax 0 and IGV 18 give 100 + 100*18/100 = 118. The importe_impuesto
                ' column itself keeps the value given. Inafecto and gasto_envio default to N, and
                ' the line state defaults to 01.
                l.Ejecutar("INSERT INTO pedido_detalle (idpedido, secuencia, codigo_padre, codigo_producto, producto, sku_cliente, cantidad, cantidad_atendida, precio_unitario, " &
                    "precio_bruto, precio_publico, porcentaje_descuento, descuento, porcentaje_impuesto, importe, importe_neto, importe_impuesto, importe_total, flag_inafecto, " &
                    "flag_gasto_envio, obs, codigo_estado) VALUES (@id, @s, @CODIGO_PADRE, @CODIGO_PRODUCTO, @PRODUCTO, @SKU_CLIENTE, @CANTIDAD, @CANTIDAD_ATENDIDA, @PRECIO_UNITARIO, " &
                    "@PRECIO_BRUTO, @PRECIO_PUBLICO, @PORCENTAJE_DESCUENTO, @DESCUENTO, @PORCENTAJE_IMPUESTO, @IMPORTE, @IMPORTE_NETO, @IMPORTE_IMPUESTO, " &
                    "COALESCE(NULLIF(@IMPORTE_TOTAL, 0), @IMPORTE + COALESCE(NULLIF(@IMPORTE_IMPUESTO, 0), @IMPORTE * @igv / 100)), " &
                    "COALESCE(@FLAG_INAFECTO, 'N'), COALESCE(@flag_gasto_envio, 'N'), @obs, COALESCE(@CODIGO_ESTADO, '01'))", Datos.DeBE(d, "@id", BE.IDPEDIDO, "@s", s, "@igv", BE.PORCENTAJE_IMPUESTO))
            Next
        End If
        ' The counter restarts, so payment numbers start at 1 whatever the number of lines.
        s = 0
        If BE.MOVIMIENTOS IsNot Nothing Then
            For Each m In BE.MOVIMIENTOS
                s += 1
                ' A payment with no date takes the database's current timestamp.
                l.Ejecutar("INSERT INTO pedido_movimiento (idpedido, movimiento, fecha, codigo_forma_pagoventa, codigo_moneda, importe, importe_mn, importe_me, tipo_cambio, " &
                    "codigo_banco, cuenta_banco, numero_cheque, banco_cheque, glosa) VALUES (@id, @s, COALESCE(@fecha, CURRENT_TIMESTAMP), @codigo_forma_pagoventa, @codigo_moneda, " &
                    "@importe, @importe_mn, @importe_me, @tipo_cambio, @codigo_banco, @cuenta_banco, @numero_cheque, @banco_cheque, @glosa)", Datos.DeBE(m, "@id", BE.IDPEDIDO, "@s", s))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the stored row as it is, not through Cabecera. Nothing or a non-numeric id becomes 0,
    ''' and Val takes the leading number of a string. An unknown id yields an empty Pedidos_BE
    ''' instead of Nothing.
    ''' </summary>
    Public Function traerPedidoPorId(ByVal Idpedido As Object) As Pedidos_BE
        Dim BE = Datos.Obtener(Of Pedidos_BE)("SELECT a.* FROM pedido a WHERE a.idpedido = @id", "@id", CInt(Val(If(Idpedido, 0))))
        If BE Is Nothing Then Return New Pedidos_BE
        ' The customer's name is looked up on its own and is empty when no person row is found.
        BE.persona = CStr(If(Datos.Escalar("SELECT persona FROM persona WHERE idpersona = @id", "@id", BE.IDPERSONA), ""))
        Return BE
    End Function

    ''' <summary>
    ''' Lines in secuencia order, with what has left in uninvoiced exits (atendido_almacen) beside
    ''' cantidad_atendida.
    ''' </summary>
    Public Function traerDetallePorId(ByVal Idpedido As Object) As DataTable
        ' StockDisponible is the line's own quantity plus every balance of the product in the
        ' order's warehouse. For example, a line of 5 with a balance of 20 shows 25.
        Return Datos.Tabla(Detalle & " WHERE a.idpedido = @id ORDER BY a.secuencia", "@id", CInt(Val(If(Idpedido, 0))))
    End Function

    Public Function traerMovimientosPorID(ByVal Idpedido As Object) As DataTable
        ' The LEFT JOIN keeps payments whose method code has no name, and they come in the order
        ' Grabar numbered them.
        Return Datos.Tabla("SELECT a.movimiento, a.fecha, a.codigo_forma_pagoventa, f.forma_pagoventa, a.codigo_moneda, a.importe, a.importe_mn, a.importe_me, a.tipo_cambio, " &
                           "a.codigo_banco, a.cuenta_banco, a.numero_cheque, a.banco_cheque, a.glosa FROM pedido_movimiento a " &
                           "LEFT JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = a.codigo_forma_pagoventa WHERE a.idpedido = @id ORDER BY a.movimiento", "@id", CInt(Val(If(Idpedido, 0))))
    End Function

    ''' <summary>Orders of the period; Filtro is given SQL over alias a (pedido) and p (persona).</summary>
    Public Function traerPedidos(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Cabecera ends in WHERE 1 = 1, so the period and filter can each append an AND clause.
        ' Without both dates, Periodo adds nothing and every order matches. @ini and @fin are
        ' passed even when unused. Newest orders come first, and ties go to the higher id.
        Return Datos.Tabla(Cabecera & Periodo(FechaInicio, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC, a.idpedido DESC", "@ini", FechaInicio, "@fin", FechaFin)
    End Function

    Public Function TRAERPEDIDOS_Online(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Narrows the same listing to orders that came from an e-commerce channel (idecommerce not
        ' 0).
        Return traerPedidos(FechaInicio, FechaFin, Filtro & " AND a.idecommerce <> 0")
    End Function

    Public Function traerPedidosEC(ByVal FechaInicio As Date, ByVal FechaFin As Date, ByVal Filtro As String) As DataTable
        ' The dates are typed and compared as dates, so the whole end day is included. The quoted
        ' aliases are the screen's column titles. DOCUMENTO here omits the series, unlike
        ' Cabecera's.
        Return Datos.Tabla("SELECT a.idpedido, a.idorder AS ""NUM. PEDIDO WEB"", a.fecha AS ""FECHA"", p.persona AS ""CLIENTE"", p.numero_identidad AS ""NUM. DOC"", " &
            "COALESCE(d.abreviado, 'PED') || '-' || CAST(a.numero_pedido AS varchar(10)) AS ""DOCUMENTO"", al.almacen AS ""ALMACEN"", a.direccion_entrega AS ""DIRECCION_ENTREGA"", " &
            "p.departamento AS ""DEPARTAMENTO"", p.ciudad AS ""PROVINCIA"", p.distrito AS ""DISTRITO"", a.ubigeo_torbetor AS ""UBIGEO_TORBETOR"", a.importe_total AS ""IMPORTE TOTAL"", " &
            "a.flag_cola AS ""ENVIADO TORBETOR"", a.fecha_envio_aprobacion AS ""FECHA ENVIO TORBETOR"", a.codigo_estado AS ""CODIGO_ESTADO_ENVIO"", a.codigo_estado, a.idauditoria, " &
            "a.idorder AS IDORDER, a.idecommerce AS IDECOMMERCE, a.numero_pedido, a.flag_aprobado, a.idusuario FROM pedido a LEFT JOIN persona p ON p.idpersona = a.idpersona " &
            "LEFT JOIN almacen al ON al.idalmacen = a.idalmacen LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento " &
            "WHERE a.idecommerce <> 0 AND CAST(a.fecha AS date) BETWEEN @ini AND @fin" & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC", "@ini", FechaInicio.Date, "@fin", FechaFin.Date)
    End Function

    ''' <summary>The e-commerce channels (IDECOMMERCE, ECOMMERCE) that web orders come from; Filtro is given SQL over alias a.</summary>
    Public Function traerPedidosEcommerce(ByVal Filtro As String) As DataTable
        ' Only active (01) channels, by name.
        Return Datos.Tabla("SELECT a.idecommerce AS IDECOMMERCE, a.ecommerce AS ECOMMERCE FROM ecommerce a WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.ecommerce")
    End Function

    Public Function PedidosECEnviadosTorbetor() As DataTable
        ' Online orders already queued (flag_cola S) and not annulled, newest first.
        Return Datos.Tabla("SELECT a.idpedido, a.idorder AS ""PEDIDO"", a.nom_contacto AS ""NOM CONTACTO"", a.dni_contacto AS ""DNI CONTACTO"", a.email_contacto AS ""EMAIL CONTACTO"", " &
                           "a.nro_telefono AS ""NRO. TELEFONO"", a.direccion_entrega AS ""DIRECCION ENTREGA"", a.ubigeo_torbetor AS ""UBIGEO TORBETOR"", a.fecha FROM pedido a " &
                           "WHERE a.idecommerce <> 0 AND a.flag_cola = 'S' AND a.codigo_estado <> '05' ORDER BY a.fecha DESC")
    End Function

    Public Function listarTodosTipo() As DataTable
        ' Active order types, with the flags the screens read per type.
        Return Datos.Tabla("SELECT idpedido_tipo, descripcion AS tipo, descripcion, flag_txd, flag_cola FROM pedido_tipo WHERE codigo_estado = '01' ORDER BY idpedido_tipo")
    End Function

    Public Function listarTodosVendedoresMayorista() As DataTable
        ' Only active wholesale sellers. codigo_vendedor is also given as idvendedor because
        ' pedido.idvendedor holds that code, as Cabecera's join shows.
        Return Datos.Tabla("SELECT codigo_vendedor AS idvendedor, vendedor, codigo_vendedor, abreviado FROM vendedor WHERE codigo_estado = '01' AND flag_mayorista = 'S' ORDER BY vendedor")
    End Function

    ''' <summary>The customer's delivery points (persona_local); SECUENCIA is "place-ubigeo-agency", as the orders screen splits it.</summary>
    Public Function TraerLocales(ByVal Idpersona As Object) As DataTable
        ' For example, secuencia 3 with no ubigeo and no agency gives "3--", so missing parts
        ' still leave three segments to split. idlocal is secuencia, which matches Cabecera's join
        ' on l.secuencia = a.idlocal.
        Return Datos.Tabla("SELECT secuencia AS idlocal, CAST(secuencia AS varchar(10)) || '-' || COALESCE(ubigeo, '') || '-' || COALESCE(idagencia, '') AS ""SECUENCIA"", " &
                           "agencia AS local, direccion, departamento, provincia, distrito, ubigeo, numero_identidad FROM persona_local " &
                           "WHERE idpersona = @id ORDER BY secuencia", "@id", CInt(Val(If(Idpersona, 0))))
    End Function

    ''' <summary>The transport agencies (agencia).</summary>
    Public Function Pedidos_Agencia() As DataTable
        ' Active agencies, by id.
        Return Datos.Tabla("SELECT idagencia, identificado, numero_identidad, agencia, direccion, glosa FROM agencia WHERE codigo_estado = '01' ORDER BY idagencia")
    End Function

    ''' <summary>Adds the agency under the id the screen proposes (False when that id is taken).</summary>
    Public Function Nuevo_Agencia(ByVal BE As Pedido_Agencia_BE) As Boolean
        ' The count ignores codigo_estado, so an id held by an inactive agency also counts as
        ' taken. New agencies start active (01).
        If CInt(Datos.Escalar("SELECT COUNT(*) FROM agencia WHERE idagencia = @idagencia", Datos.DeBE(BE))) > 0 Then Return False
        Return Datos.Ejecutar("INSERT INTO agencia (idagencia, identificado, numero_identidad, agencia, direccion, glosa, codigo_estado) VALUES (@idagencia, @identificado, " &
                              "@numero_identidad, @agencia, @direccion, @glosa, '01')", Datos.DeBE(BE)) > 0
    End Function

    Public Function Actualiza_Agencia(ByVal BE As Pedido_Agencia_BE) As Boolean
        ' Updates by id and returns False when none matched; the agency's state is left as it is.
        Return Datos.Ejecutar("UPDATE agencia SET identificado = @identificado, numero_identidad = @numero_identidad, agencia = @agencia, direccion = @direccion, glosa = @glosa " &
                              "WHERE idagencia = @idagencia", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>The documents generated from the order (FLAG_ENVIADO, CODIGO_ESTADO): an approved order may be undone
    ''' only while they are unsent or complete.</summary>
    Public Function ValidacionPedidos(ByVal Idpedido As Object) As DataTable
        ' Lists the order's documents in every state, annulled ones included.
        Return Datos.Tabla("SELECT idtransaccion, documento, flag_enviado AS FLAG_ENVIADO, codigo_estado AS CODIGO_ESTADO FROM cabecera_documento WHERE idpedido = @id",
                           "@id", CInt(Val(If(Idpedido, 0))))
    End Function

    ''' <summary>
    ''' Puts the order in 29 and records the given user as usuario_aprobador.
    ''' pedidosPorAprobarPorUsuario then finds it by that user.
    ''' </summary>
    Public Sub envioAprobacion(ByVal Idpedido As Object, ByVal Codigo_Usuario As String)
        Dim id = CInt(Val(If(Idpedido, 0)))
        ' The order's current audit id is read first, and 0 is used when the order is not found.
        Dim aud = Datos.Auditar(CInt(Val(If(Datos.Escalar("SELECT idauditoria FROM pedido WHERE idpedido = @id", "@id", id), 0))), "ENVIO A APROBACION", Codigo_Usuario)
        ' Applies from any state but annulled (05), including one already approved.
        Datos.Ejecutar("UPDATE pedido SET codigo_estado = '29', usuario_aprobador = @u, fecha_envio_aprobacion = CURRENT_TIMESTAMP, idauditoria = @aud " &
                       "WHERE idpedido = @id AND codigo_estado <> '05'", "@u", Codigo_Usuario, "@aud", aud, "@id", id)
    End Sub

    ''' <summary>The same for an online order, found by its store and order number.</summary>
    Public Sub envioAprobacion2(ByVal Idorder As Object, ByVal Idecommerce As Object, ByVal Codigo_Usuario As String)
        ' One online order number may match several orders, and each is sent separately. No match
        ' sends none.
        For Each r As DataRow In PorOrden(Idorder, Idecommerce).Rows
            envioAprobacion(r("idpedido"), Codigo_Usuario)
        Next
    End Sub

    Public Function pedidosPorAprobarPorUsuario(ByVal Codigo_Usuario As String) As DataTable
        ' Only orders waiting in 29 for this user, oldest first.
        Return Datos.Tabla(Cabecera & " AND a.codigo_estado = '29' AND a.usuario_aprobador = @u ORDER BY a.fecha", "@u", Codigo_Usuario)
    End Function

    ''' <summary>Approves an order sent to approval; the approved order is what the caller publishes on pedidos_up (General.ListaDetMQ_Pedido_Aprobar).</summary>
    Public Function aprobarPedido(ByVal Idpedido As Object, ByVal IdAuditoria As Object) As Boolean
        ' The audit entry is recorded whether or not the update below finds the order in 29.
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "APROBACION")
        ' Only an order waiting in 29 moves to 25. In any other state this returns False and
        ' changes nothing.
        Dim ok = Datos.Ejecutar("UPDATE pedido SET codigo_estado = '25', flag_aprobado = 'S', fecha_aprobacion = CURRENT_TIMESTAMP, idauditoria = @aud " &
                                "WHERE idpedido = @id AND codigo_estado = '29'", "@aud", aud, "@id", CInt(Val(If(Idpedido, 0)))) > 0
        ' The order is reloaded whether or not it was approved; an unknown id gives an empty
        ' Pedidos_BE.
        General.ListaDetMQ_Pedido_Aprobar = traerPedidoPorId(Idpedido)
        Return ok
    End Function

    ''' <summary>
    ''' Returns the order to 01 with flag_aprobado N and the reason, in whatever state it was.
    ''' </summary>
    Public Sub desaprobarPedido(ByVal Idpedido As Object, ByVal IdAuditoria As Object, ByVal Motivo As String)
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "DESAPROBACION", Motivo)
        Datos.Ejecutar("UPDATE pedido SET codigo_estado = '01', flag_aprobado = 'N', obs_rechazado = @m, idauditoria = @aud WHERE idpedido = @id",
                       "@m", Motivo, "@aud", aud, "@id", CInt(Val(If(Idpedido, 0))))
        ' The reloaded order is left for the caller to publish as disapproved.
        General.ListaDetMQ_Pedido_Desaprobar = traerPedidoPorId(Idpedido)
    End Sub

    ''' <summary>
    ''' Each order of the online number is disapproved with its own audit id, as read by PorOrden.
    ''' </summary>
    Public Sub desaprobarPedido2(ByVal Idorder As Object, ByVal Idecommerce As Object, ByVal Idpedido As Object, ByVal IdAuditoria As Object, ByVal Motivo As String)
        For Each r As DataRow In PorOrden(Idorder, Idecommerce).Rows
            desaprobarPedido(r("idpedido"), r("idauditoria"), Motivo)
        Next
    End Sub

    ''' <summary>
    ''' Sets 05 in any state. Lines and documents generated from the order are not touched here.
    ''' </summary>
    Public Function Anula(ByVal Idpedido As Object, ByVal IdAuditoria As Object) As Boolean
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        Dim ok = Datos.Ejecutar("UPDATE pedido SET codigo_estado = '05', idauditoria = @aud WHERE idpedido = @id", "@aud", aud, "@id", CInt(Val(If(Idpedido, 0)))) > 0
        General.ListaDetMQ_Pedido_Anular = traerPedidoPorId(Idpedido)
        Return ok
    End Function

    ''' <summary>
    ''' Each order matching the store and order number is annulled with its own audit id.
    ''' </summary>
    Public Sub Anula2(ByVal Idorder As Object, ByVal Idecommerce As Object, ByVal Idpedido As Object, ByVal IdAuditoria As Object)
        For Each r As DataRow In PorOrden(Idorder, Idecommerce).Rows
            Anula(r("idpedido"), r("idauditoria"))
        Next
    End Sub

    ''' <summary>Puts the orders of the online order number in the state given; Adicional is given SQL for SET (e.g. flag_aprobado='N').</summary>
    Public Function cambiaEstado(ByVal Idorder As Object, ByVal IdAuditoria As Object, ByVal Codigo_Estado As String, ByVal Glosa As String, ByVal Adicional As String) As Boolean
        ' Matches by idorder alone, without the store, so every order with that number changes and
        ' all get the same audit id. A non-empty Adicional is joined after a comma. For example,
        ' flag_aprobado='N' gives SET codigo_estado = @e, idauditoria = @aud, flag_aprobado='N'.
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), Glosa)
        Return Datos.Ejecutar("UPDATE pedido SET codigo_estado = @e, idauditoria = @aud" & If(String.IsNullOrEmpty(Adicional), "", ", " & Adicional) &
                              " WHERE idorder = @o", "@e", Codigo_Estado, "@aud", aud, "@o", CInt(Val(If(Idorder, 0)))) > 0
    End Function

    Private Shared Function PorOrden(ByVal Idorder As Object, ByVal Idecommerce As Object) As DataTable
        ' Both the order number and the store must match; Nothing becomes 0 for either.
        Return Datos.Tabla("SELECT idpedido, idauditoria FROM pedido WHERE idorder = @o AND idecommerce = @e", "@o", CInt(Val(If(Idorder, 0))), "@e", CInt(Val(If(Idecommerce, 0))))
    End Function

    Public Function analisisPedido(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Idpersona As Object, ByVal Idzona As Object, ByVal Idpedido_Tipo As Object) As DataTable
        ' One row per order line, annulled orders left out. A 0 customer, zone or type means no
        ' filter on it. NRO_FACTURA is the highest document number and CANTIDAD_NRO_FACTURA the
        ' count, both over documents in any state. A customer with several persona_canal rows
        ' gives one row per channel.
        Return Datos.Tabla("SELECT a.idpedido AS IDPEDIDO, a.numero_pedido AS NUMERO_PEDIDO, a.fecha AS FECHA_PEDIDO, p.persona AS PERSONA, p.departamento AS DEPARTAMENTO, " &
            "p.ciudad AS PROVINCIA, p.distrito AS DISTRITO, v.vendedor AS VENDEDOR, z.zona, t.descripcion AS tipo, e.estado AS ESTADO, f.forma_pago AS FORMA_PAGO, c.canal AS CANAL, " &
            "b.codigo_producto AS CODIGO_PRODUCTO, pr.producto AS PRODUCTO, mk.marca AS MARCA, b.cantidad AS CANTIDAD, b.importe_total AS IMPORTE, b.importe_neto AS IMPORTE_SUBTOTAL, " &
            "(SELECT MAX(cd.documento) FROM cabecera_documento cd WHERE cd.idpedido = a.idpedido) AS NRO_FACTURA, " &
            "(SELECT COUNT(*) FROM cabecera_documento cd WHERE cd.idpedido = a.idpedido) AS CANTIDAD_NRO_FACTURA, 1 AS TPEDIDO " &
            "FROM pedido a JOIN pedido_detalle b ON b.idpedido = a.idpedido LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN vendedor v ON v.codigo_vendedor = a.idvendedor " &
            "LEFT JOIN zona_comercial z ON z.idzona = v.idzona LEFT JOIN pedido_tipo t ON t.idpedido_tipo = a.idpedido_tipo LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
            "LEFT JOIN forma_pago f ON f.codigo_forpag = a.codigo_forpag LEFT JOIN persona_canal pc ON pc.idpersona = a.idpersona LEFT JOIN canal c ON c.idcanal = pc.idcanal " &
            "LEFT JOIN producto pr ON pr.codigo_producto = b.codigo_producto LEFT JOIN marca mk ON mk.codigo_marca = pr.codigo_marca " &
            "WHERE CAST(a.fecha AS date) BETWEEN @ini AND @fin AND a.codigo_estado <> '05' AND (@per = 0 OR a.idpersona = @per) AND (@z = 0 OR v.idzona = @z) " &
            "AND (@t = 0 OR a.idpedido_tipo = @t) ORDER BY a.fecha", "@ini", FechaInicio, "@fin", FechaFin, "@per", CInt(Val(If(Idpersona, 0))),
            "@z", CInt(Val(If(Idzona, 0))), "@t", CInt(Val(If(Idpedido_Tipo, 0))))
    End Function

    ''' <summary>Transfers to consignment customers requested by orders (idtipo_transferencia &lt;&gt; 0); Filtro is given SQL over a.</summary>
    Public Function tranferenciaPedidos(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' The period is appended after the transfer condition. ESTADO_COLA reads ENVIADO when
        ' flag_cola is S and PENDIENTE otherwise.
        Return Datos.Tabla("SELECT a.idpedido, a.fecha AS fecha_emision, a.fecha_vencimiento, a.comentario AS glosa, al.almacen AS almacen_origen, p.persona AS almacen_destino, " &
            "e.estado, a.codigo_estado, a.idpedido_tipo AS IDPEDIDO_TIPO, t.descripcion AS tipo, a.flag_cola AS CODIGO_ESTADO_COLA, " &
            "CASE WHEN a.flag_cola = 'S' THEN 'ENVIADO' ELSE 'PENDIENTE' END AS ESTADO_COLA, a.idauditoria FROM pedido a LEFT JOIN almacen al ON al.idalmacen = a.idalmacen " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN pedido_tipo t ON t.idpedido_tipo = a.idpedido_tipo " &
            "WHERE a.idtipo_transferencia <> 0" & Periodo(FechaInicio, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC", "@ini", FechaInicio, "@fin", FechaFin)
    End Function

    Public Function tranferenciaPedidosComercial(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' The commercial screen gets the same list.
        Return tranferenciaPedidos(FechaInicio, FechaFin, Filtro)
    End Function

    Public Function tranferenciaPedidosId(ByVal Idpedido As Object) As DataTable
        ' The transfer screen's lines. The product code and quantity are given twice, as
        ' codigo_producto_conversion and cantidad_solicitada, besides the served quantity.
        Return Datos.Tabla("SELECT a.idpedido, a.secuencia, a.codigo_producto, a.codigo_producto AS codigo_producto_conversion, pr.producto, pr.codigo_unimed AS unidad_medida, " &
            "a.cantidad, a.cantidad AS cantidad_solicitada, a.cantidad_atendida AS CANTIDAD_ATENDIDA FROM pedido_detalle a LEFT JOIN producto pr ON pr.codigo_producto = a.codigo_producto " &
            "WHERE a.idpedido = @id ORDER BY a.secuencia", "@id", CInt(Val(If(Idpedido, 0))))
    End Function

    ''' <summary>Transfer of the order's goods on consignment, in one transaction: the exit BE (warehouse, person: the order's when 0),
    ''' its entry BEInverso into the destination (when 0, the consignee's warehouse of configuracion_consignacion; none: no entry), the lines at the origin's average cost, and
    ''' the lines' quantities added to the order's cantidad_atendida (by Secuencia_Pedido). Returns the exit's idkardex.</summary>
    Public Shared Function TransferirConsignacion(ByVal IdPedido As Object, ByVal BE As Kardex_BE, ByVal BEInverso As Kardex_BE) As Integer
        ' Nothing or a non-numeric order id becomes 0, which finds no order.
        Dim id = CInt(Val(If(IdPedido, 0)))
        Using l As New Datos.Lote()
            ' The order is read inside the batch that will write the movements.
            Dim p = l.Tabla("SELECT idalmacen, idpersona FROM pedido WHERE idpedido = @id", "@id", id)
            ' With no such order, 0 is returned before anything is written or confirmed.
            If p.Rows.Count = 0 Then Return 0
            If BE.IdAlmacen = 0 Then BE.IdAlmacen = Kardex_BL.Id(p.Rows(0)("idalmacen"))
            If BE.IdPersona = 0 Then BE.IdPersona = Kardex_BL.Id(p.Rows(0)("idpersona"))
            ' This runs after the person is filled, because the lookup is keyed by BE.IdPersona.
            ' The lowest-numbered active consignment warehouse of that person is taken.
            If BE.Idalmacen_destino = 0 Then BE.Idalmacen_destino = Kardex_BL.Id(l.Escalar("SELECT MIN(idalmacen) FROM configuracion_consignacion WHERE idpersona = @p AND codigo_estado = '01'", "@p", BE.IdPersona))
            ' Without an origin warehouse, from the BE or the order, 0 is returned and nothing is
            ' written.
            If BE.IdAlmacen = 0 Then Return 0
            ' The goods leave the origin (and enter the consignee's warehouse) at the origin's average cost, in soles and in dollars (002), as a transfer's do.
            For Each d In BE.Detalles
                ' Costo gives the unit average cost, times the quantity. For example, 12.50 for 4
                ' units gives 50. It is set before either write, so the exit and the entry carry
                ' the same costs.
                d.Costo_Movimiento = Kardex_BL.Costo(d.Codigo_Producto, BE.IdAlmacen) * d.Cantidad : d.Costo_MovimientoD = Kardex_BL.Costo(d.Codigo_Producto, BE.IdAlmacen, "002") * d.Cantidad
            Next
            ' Writes the exit. The BE.IdKardex it leaves is the one linked and returned below.
            Kardex_BL.Grabar(l, BE)
            If BE.Idalmacen_destino > 0 Then
                ' The entry goes into the destination and records the exit's warehouse as its
                ' origin, with the same person.
                BEInverso.IdAlmacen = BE.Idalmacen_destino : BEInverso.idalmacen_origen = BE.IdAlmacen : BEInverso.IdPersona = BE.IdPersona
                ' The entry is given the exit's lines, with the costs set above.
                BEInverso.Detalles = BE.Detalles
                Kardex_BL.Grabar(l, BEInverso)
                ' The entry points back to the exit, and the next statement makes the exit point
                ' to the entry, so each can be found from the other.
                l.Ejecutar("UPDATE kardex SET idkardex_referencia = @o WHERE idkardex = @i", "@o", BE.IdKardex, "@i", BEInverso.IdKardex)
                l.Ejecutar("UPDATE kardex SET idkardex_destino = @i WHERE idkardex = @o", "@o", BE.IdKardex, "@i", BEInverso.IdKardex)
            End If
            ' Each moved quantity is added to the order line with the same secuencia. For example,
            ' 2 served plus 3 moved gives 5. A Secuencia_Pedido not on the order updates no line.
            For Each d In BE.Detalles
                l.Ejecutar("UPDATE pedido_detalle SET cantidad_atendida = COALESCE(cantidad_atendida, 0) + @c WHERE idpedido = @id AND secuencia = @s",
                           "@c", d.Cantidad, "@id", id, "@s", d.Secuencia_Pedido)
            Next
            ' Exit, entry, links and served quantities are confirmed together.
            l.Confirmar()
        End Using
        Return BE.IdKardex
    End Function

    Public Function tranferenciaPedidosIdComercial(ByVal Idpedido As Object) As DataTable
        ' The commercial screen gets the same lines.
        Return tranferenciaPedidosId(Idpedido)
    End Function

    ''' <summary>Wholesale receivables by customer and age of the balance; Filtro is given SQL over b (the report's row) and f (its seller's zone).</summary>
    Public Function VerReporteMayorista(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' The period on fecha_documento is appended inside Cartera's query, and ") b" closes it as
        ' a derived table that the seller's zone is joined to. Only rows with a non-zero balance
        ' are kept, by customer and then issue date.
        Return Datos.Tabla(Documento_Transaccion_BL.Cartera & Periodo(FechaInicio, FechaFin, "a.fecha_documento") & ") b" & VendedorZona & " WHERE b.saldo <> 0" & Datos.Filtro(Filtro) & " ORDER BY b.persona, b.fecha_emision",
                           "@ini", FechaInicio, "@fin", FechaFin)
    End Function

    ''' <summary>The screens filter the report by b.idvendedor (the document's seller) and f.idzona (the seller's zone).</summary>
    Private Const VendedorZona As String = " LEFT JOIN (SELECT codigo_vendedor, idzona FROM vendedor) f ON f.codigo_vendedor = b.idvendedor"

    ''' <summary>The same report for the orders of the period (what is ordered, delivered and owed).</summary>
    Public Function VerReporteMayoristaPed(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Limited to documents that come from an order. Zero balances stay, since the filter here
        ' is only 1 = 1.
        Return Datos.Tabla(Documento_Transaccion_BL.Cartera & " AND a.idpedido <> 0" & Periodo(FechaInicio, FechaFin, "a.fecha_documento") & ") b" & VendedorZona & " WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY b.persona, b.fecha_emision",
                           "@ini", FechaInicio, "@fin", FechaFin)
    End Function

    ''' <summary>" AND date BETWEEN @ini AND @fin" when both dates are given.</summary>
    Friend Shared Function Periodo(ByVal Ini As Object, ByVal Fin As Object, Optional ByVal Campo As String = "a.fecha") As String
        ' No period without both dates, whether they are Nothing or DBNull.
        If Ini Is Nothing OrElse IsDBNull(Ini) OrElse Fin Is Nothing OrElse IsDBNull(Fin) Then Return ""
        ' Only Ini is checked here. A non-date, or a year before 1753 (as in Date.MinValue, year
        ' 1), also gives no period.
        If Not IsDate(Ini) OrElse CDate(Ini).Year < 1753 Then Return ""
        ' Both sides are cast to date, so times are ignored and the whole end day is included.
        ' Campo lets reports filter on another column.
        Return " AND CAST(" & Campo & " AS date) BETWEEN CAST(@ini AS date) AND CAST(@fin AS date)"
    End Function


    ''' <summary>Deletes an order with its lines; not one already served (a line with cantidad_atendida).</summary>
    Public Function eliminar(ByVal IdPedido As Object) As Boolean
        ' Nothing or a non-numeric id becomes 0, which matches no order.
        Dim id = CInt(Val(If(IdPedido, 0)))
        Using l As New Datos.Lote()
            ' A line with any served quantity stops the deletion, and False is returned before
            ' anything is deleted or confirmed.
            If CInt(Val(If(l.Escalar("SELECT COUNT(*) FROM pedido_detalle WHERE idpedido = @id AND COALESCE(cantidad_atendida, 0) > 0", "@id", id), 0))) > 0 Then Return False
            ' Lines go first and the header last, in the same batch.
            l.Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @id", "@id", id)
            Dim n = l.Ejecutar("DELETE FROM pedido WHERE idpedido = @id", "@id", id)
            l.Confirmar()
            ' True only when the header row itself was deleted.
            Return n > 0
        End Using
    End Function

End Class
