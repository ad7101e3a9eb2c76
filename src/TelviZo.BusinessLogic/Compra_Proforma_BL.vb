' Reads and writes requests for quotation (proformas): the proforma header and its request lines,
' the suppliers asked and their priced answers, and the comparison tables built from those
' answers. Data flows one way. Proforma lines and suppliers are saved by Nuevo or Actualiza
' through Grabar. Answers arrive through Recepciona_Proveedores. nuevoComparativo copies the
' answered lines into a comparison table. Eleccion records the choices on it, and
' aprobarComparativo writes the winning supplier and prices back onto the proforma lines. Every
' multi-statement write runs on one Datos.Lote, and l.Confirmar is called only after the last
' statement. Id turns any incoming key into an Integer, with 0 for missing values.
Imports System.Collections.Generic

''' <summary>Requests for quotation (proformas) of request lines to several suppliers, their answers and the comparison
''' tables (compras_proforma_*). States: 03 generated, 25 approved, 05 annulled.</summary>
Public Class Compra_Proforma_BL

    ''' <summary>
    ''' The LEFT JOINs keep a proforma line even when its request rows are gone; the request columns
    ''' then come back null. ROW_NUMBER is computed after the WHERE added by Listar_Todos_Detalles,
    ''' so secuencia runs 1..n inside one proforma. It uses the same order as that ORDER BY. For
    ''' example, a proforma with lines (request 5, product A) and (request 5, product B) gets
    ''' secuencia 1 and 2. documento reads as 'SC-' followed by the request number.
    ''' </summary>
    Private Const Lineas As String = "SELECT d.idproforma, d.idsolicitud, 'SC-' || CAST(s.numero_solicitud AS varchar(10)) AS documento, d.codigo_producto, sd.descripcion_articulo AS producto, " &
        "sd.marca, sd.codigo_unimed, sd.cantidad_solicitada, sd.cantidad_atendida AS cantidad_atendida_solicitud, d.cantidad_proforma, d.cantidad_proforma_solicitud, s.idauditoria AS idauditoria_solicitud, " &
        "sd.tipo_compra AS codigo_compra, d.flag_inafecto, sd.obs_item, sd.fecha_entrega, sd.idalmacen, d.partida, d.flag_aprobado, d.idpersona_proveedor_seleccionado, " &
        "d.precio_sin_impuesto_aprobado, d.precio_con_impuesto_aprobado, d.porc_descuento, sd.codigo_estado, e.estado, " &
        "ROW_NUMBER() OVER (ORDER BY d.idsolicitud, d.codigo_producto) AS secuencia FROM compras_proforma_detalle d " &
        "LEFT JOIN compras_solicitud_cabecera s ON s.idsolicitud = d.idsolicitud LEFT JOIN compras_solicitud_detalle sd ON sd.idsolicitud = d.idsolicitud AND sd.codigo_producto = d.codigo_producto " &
        "LEFT JOIN estado e ON e.codigo_estado = sd.codigo_estado"

    ''' <summary>
    ''' glosa and codigo_forpag are selected twice under different aliases, so callers can read
    ''' either column name from the same row.
    ''' </summary>
    Private Const Proveedores As String = "SELECT v.idproforma, v.idpersona, p.persona, v.documento_referencia, v.glosa, v.glosa AS glosa_proforma_proveedor, v.proforma_proveedor, " &
        "v.fecha_envio_proforma, v.fecha_recepcion_proforma, v.codigo_forpag, v.codigo_forpag AS forma_pago, v.condiciones_pago, v.codigo_moneda, m.moneda, m.abreviado AS mon, " &
        "v.flag_precios_con_impuestos, v.porc_impuesto, v.importe_subtotal, v.importe_impuesto, v.importe_inafecto, v.importe_descuento, v.importe_total " &
        "FROM compras_proforma_proveedor v LEFT JOIN persona p ON p.idpersona = v.idpersona LEFT JOIN moneda m ON m.codigo_moneda = v.codigo_moneda"

    ''' <summary>The request lines of the proforma.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdProforma As Object) As DataTable
        Return Datos.Tabla(Lineas & " WHERE d.idproforma = @id ORDER BY d.idsolicitud, d.codigo_producto", "@id", Id(IdProforma))
    End Function

    ''' <summary>The suppliers asked, with their answer's totals.</summary>
    Public Shared Function Listar_Todos_Proveedores(ByVal IdProforma As Object) As DataTable
        Return Datos.Tabla(Proveedores & " WHERE v.idproforma = @id ORDER BY p.persona", "@id", Id(IdProforma))
    End Function

    ''' <summary>General: one row per supplier (their answer's data); else the supplier's quoted lines.</summary>
    Public Shared Function Listar_Todos_Proveedores_Detalles(ByVal IdProforma As Object, ByVal IdPersona As Object, ByVal General As Boolean) As DataTable
        ' In general mode IdPersona is ignored and the supplier-level rows of
        ' Listar_Todos_Proveedores are returned instead of lines.
        If General Then Return Listar_Todos_Proveedores(IdProforma)
        ' importe_total is recomputed here rather than read, from quantity, price with tax and
        ' discount percent, and rounded to 2 decimals. For example, 10 × 11.80 × (1 − 5/100) =
        ' 112.10.
        Return Datos.Tabla("SELECT x.idproforma, x.idpersona, x.idsolicitud, x.codigo_producto, sd.descripcion_articulo AS producto, sd.codigo_unimed, sd.tipo_compra AS codigo_compra, x.cantidad, " &
                           "x.precio_sin_impuesto, x.precio_sin_impuesto AS precio_unitario, x.precio_con_impuesto, x.impuesto, x.porc_impuesto, x.porc_descuento, x.flag_inafecto, x.flag_aprobado, " &
                           "x.cantidad_aprobada, x.fecha_entrega, x.obs, x.partida, ROUND(x.cantidad * x.precio_con_impuesto * (1 - x.porc_descuento / 100), 2) AS importe_total " &
                           "FROM compras_proforma_proveedor_detalle x LEFT JOIN compras_solicitud_detalle sd ON sd.idsolicitud = x.idsolicitud AND sd.codigo_producto = x.codigo_producto " &
                           "WHERE x.idproforma = @id AND x.idpersona = @p ORDER BY x.idsolicitud, x.codigo_producto", "@id", Id(IdProforma), "@p", Id(IdPersona))
    End Function

    ''' <summary>The lines of a comparison table with each supplier's offer (IdPersona 0: every supplier).</summary>
    Public Shared Function Listar_Todos_Proveedores_comparativo_Detalles(ByVal IdProforma As Object, ByVal IdComparativo As Object, ByVal IdPersona As Object) As DataTable
        ' Id maps Nothing or DBNull to 0, so a missing IdPersona also selects every supplier.
        ' Ordering by product and then unit price puts each product's offers together, from
        ' cheapest to dearest. The LEFT JOINs to the answer tables supply the supplier's dates,
        ' currency and inafecto flag, which the comparison row does not store.
        Return Datos.Tabla("SELECT c.idcomparativo, c.idpersona, p.persona, c.idsolicitud, c.codigo_producto, sd.descripcion_articulo AS producto, sd.codigo_unimed AS abreviado, " &
                           "sd.tipo_compra AS codigo_compra, c.cantidad, c.precio_unitario, c.precio_unitario AS precio_x, c.impuesto, c.porc_descuento, c.importe_total, c.flag_aprobado, " &
                           "c.cantidad_aprobada, c.fecha_entrega, c.obs, v.fecha_envio_proforma, v.fecha_recepcion_proforma, v.condiciones_pago, v.codigo_forpag AS forma_pago, " &
                           "v.flag_precios_con_impuestos, v.glosa AS glosa_proforma_proveedor, m.abreviado AS mon, v.codigo_moneda, x.flag_inafecto " &
                           "FROM compras_proforma_comparativo_detalle c JOIN compras_proforma_comparativo k ON k.idcomparativo = c.idcomparativo " &
                           "LEFT JOIN compras_proforma_proveedor v ON v.idproforma = k.idproforma AND v.idpersona = c.idpersona " &
                           "LEFT JOIN compras_proforma_proveedor_detalle x ON x.idproforma = k.idproforma AND x.idpersona = c.idpersona AND x.idsolicitud = c.idsolicitud AND x.codigo_producto = c.codigo_producto " &
                           "LEFT JOIN persona p ON p.idpersona = c.idpersona LEFT JOIN moneda m ON m.codigo_moneda = v.codigo_moneda " &
                           "LEFT JOIN compras_solicitud_detalle sd ON sd.idsolicitud = c.idsolicitud AND sd.codigo_producto = c.codigo_producto " &
                           "WHERE k.idproforma = @id AND c.idcomparativo = @c AND (@p = 0 OR c.idpersona = @p) ORDER BY c.codigo_producto, c.precio_unitario",
                           "@id", Id(IdProforma), "@c", Id(IdComparativo), "@p", Id(IdPersona))
    End Function

    ''' <summary>The proforma with its lines and suppliers; an empty entity when none.</summary>
    Public Shared Function Obtener_Cabecera(ByVal IdProforma As Object) As Compra_Proforma_BE
        ' The column lugar_entrega is aliased luegar_entrega to match the Luegar_entrega name that
        ' Nuevo and Actualiza bind as @Luegar_entrega.
        Dim BE = Datos.Obtener(Of Compra_Proforma_BE)("SELECT idproforma, numero_proforma, fecha, glosa, codigo_forpag, tiempo_entrega, lugar_entrega AS luegar_entrega, deadline, " &
                                                      "codigo_estado, idauditoria FROM compras_proforma_cabecera WHERE idproforma = @id", "@id", Id(IdProforma))
        ' The empty entity has no lines or suppliers loaded; callers can tell it apart because its
        ' IdProforma is not set from the database.
        If BE Is Nothing Then Return New Compra_Proforma_BE
        ' The request's idauditoria is joined in so each line carries the audit id of the request
        ' it came from.
        BE.Detalles = Datos.Lista(Of Compra_Proforma_BE.DetalleBE)("SELECT d.*, s.idauditoria AS idauditoria_solicitud FROM compras_proforma_detalle d LEFT JOIN compras_solicitud_cabecera s " &
                                                                  "ON s.idsolicitud = d.idsolicitud WHERE d.idproforma = @id", "@id", BE.IdProforma)
        BE.Proveedores = New List(Of Compra_Proforma_BE.ProveedorBE)
        ' Each supplier costs two further queries, through Obtener_Proveedores. The list keeps
        ' Listar_Todos_Proveedores' order by supplier name.
        For Each r As DataRow In Listar_Todos_Proveedores(BE.IdProforma).Rows
            BE.Proveedores.Add(Obtener_Proveedores(BE.IdProforma, r("idpersona")))
        Next
        Return BE
    End Function

    ''' <summary>The supplier's answer with its lines; an empty entity when the supplier wasn't asked.</summary>
    Public Shared Function Obtener_Proveedores(ByVal IdProforma As Object, ByVal IdPersona As Object) As Compra_Proforma_BE.ProveedorBE
        ' A supplier that was never asked has no compras_proforma_proveedor row. The function then
        ' returns an empty ProveedorBE, not Nothing.
        Dim p = Datos.Obtener(Of Compra_Proforma_BE.ProveedorBE)("SELECT * FROM compras_proforma_proveedor WHERE idproforma = @id AND idpersona = @p", "@id", Id(IdProforma), "@p", Id(IdPersona))
        If p Is Nothing Then Return New Compra_Proforma_BE.ProveedorBE
        p.Detalles = Datos.Lista(Of Compra_Proforma_BE.ProveedorBE.DetalleBE)("SELECT * FROM compras_proforma_proveedor_detalle WHERE idproforma = @id AND idpersona = @p", "@id", Id(IdProforma), "@p", Id(IdPersona))
        Return p
    End Function

    ''' <summary>
    ''' Creates the proforma. The audit id is obtained first, then the next number, then the header,
    ''' and Grabar runs last because the lines need the IdProforma returned by the insert.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Compra_Proforma_BE) As Integer
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' The next number is the current maximum plus one. With 57 as the highest it gives 58,
            ' and with no proformas COALESCE makes it 1.
            BE.Numero_Proforma = CInt(l.Escalar("SELECT COALESCE(MAX(numero_proforma), 0) + 1 FROM compras_proforma_cabecera"))
            ' A null Codigo_Estado defaults to '03' (generated). The company id comes from
            ' Datos.IdEmpresa, not from the entity.
            BE.IdProforma = l.Insertar("INSERT INTO compras_proforma_cabecera (numero_proforma, fecha, glosa, codigo_forpag, tiempo_entrega, lugar_entrega, deadline, codigo_estado, idempresa, idauditoria) " &
                                       "VALUES (@Numero_Proforma, @Fecha, @Glosa, @Codigo_forpag, @Tiempo_entrega, @Luegar_entrega, @Deadline, COALESCE(@Codigo_Estado, '03'), @e, @IdAuditoria)",
                                       Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
            Grabar(l, BE)
            l.Confirmar()
        End Using
        Return BE.IdProforma
    End Function

    ''' <summary>
    ''' Returns False when no header row matched IdProforma. In that case Grabar and Confirmar are
    ''' never reached.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Compra_Proforma_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' numero_proforma is never changed here. A null Codigo_Estado keeps the stored state,
            ' thanks to COALESCE over the current column.
            If l.Ejecutar("UPDATE compras_proforma_cabecera SET fecha = @Fecha, glosa = @Glosa, codigo_forpag = @Codigo_forpag, tiempo_entrega = @Tiempo_entrega, lugar_entrega = @Luegar_entrega, " &
                          "deadline = @Deadline, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), idauditoria = @IdAuditoria WHERE idproforma = @IdProforma", Datos.DeBE(BE)) = 0 Then Return False
            Grabar(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    ' Lines and suppliers replaced by the entity's (each when given); the suppliers' answers are kept for those still asked.
    Private Shared Sub Grabar(ByVal l As Datos.Lote, ByVal BE As Compra_Proforma_BE)
        ' Nothing leaves the stored lines untouched, while an empty list deletes them all. The
        ' lines are replaced wholesale: deleted, then reinserted from the entity.
        If BE.Detalles IsNot Nothing Then
            l.Ejecutar("DELETE FROM compras_proforma_detalle WHERE idproforma = @id", "@id", BE.IdProforma)
            For Each d In BE.Detalles
                l.Ejecutar("INSERT INTO compras_proforma_detalle (idproforma, idsolicitud, codigo_producto, cantidad_proforma, cantidad_proforma_solicitud, idpersona_proveedor_seleccionado, flag_aprobado, " &
                           "precio_sin_impuesto_aprobado, porc_impuesto, impuesto, precio_con_impuesto_aprobado, porc_descuento, flag_inafecto, partida) VALUES (@id, @IdSolicitud, @Codigo_Producto, " &
                           "@Cantidad_Proforma, @Cantidad_Proforma_Solicitud, @IdPersona_Proveedor_Seleccionado, COALESCE(@Flag_Aprobado, 'N'), @Precio_Sin_Impuesto_Aprobado, @Porc_Impuesto, @Impuesto, " &
                           "@Precio_Con_Impuesto_Aprobado, @Porc_Descuento, COALESCE(@Flag_InAfecto, 'N'), @Partida)", Datos.DeBE(d, "@id", BE.IdProforma))
                ' The request line's cantidad_proforma is overwritten with this proforma's
                ' quantity, matched by request and product.
                l.Ejecutar("UPDATE compras_solicitud_detalle SET cantidad_proforma = @c WHERE idsolicitud = @s AND codigo_producto = @p", "@c", d.Cantidad_Proforma, "@s", d.IdSolicitud, "@p", d.Codigo_Producto)
            Next
        End If
        If BE.Proveedores IsNot Nothing Then
            ' ids collects the suppliers still asked, for the NOT IN deletes below.
            Dim ids As New List(Of String)
            For Each p In BE.Proveedores
                ids.Add(CStr(p.IdPersona))
                ' Only glosa is updated for a supplier already present, and only when it is not
                ' null, so a stored answer and its lines survive. When zero rows match, the
                ' supplier is new and GrabarProveedor inserts it with its lines.
                If l.Ejecutar("UPDATE compras_proforma_proveedor SET glosa = COALESCE(@Glosa, glosa) WHERE idproforma = @id AND idpersona = @IdPersona", Datos.DeBE(p, "@id", BE.IdProforma)) = 0 Then
                    GrabarProveedor(l, BE.IdProforma, p)
                End If
            Next
            ' DefaultIfEmpty("0") keeps the SQL valid when the list is empty. Then "NOT IN (0)"
            ' removes every supplier. With ids 12 and 40 the clause reads "NOT IN (12,40)". Answer
            ' lines are deleted before their supplier rows, so no lines are left without a
            ' supplier.
            l.Ejecutar("DELETE FROM compras_proforma_proveedor_detalle WHERE idproforma = @id AND idpersona NOT IN (" & String.Join(",", ids.DefaultIfEmpty("0")) & ")", "@id", BE.IdProforma)
            l.Ejecutar("DELETE FROM compras_proforma_proveedor WHERE idproforma = @id AND idpersona NOT IN (" & String.Join(",", ids.DefaultIfEmpty("0")) & ")", "@id", BE.IdProforma)
        End If
    End Sub

    ''' <summary>
    ''' Replaces one supplier's answer completely: its lines and its row are deleted first, then
    ''' reinserted from p.
    ''' </summary>
    Private Shared Sub GrabarProveedor(ByVal l As Datos.Lote, ByVal IdProforma As Integer, ByVal p As Compra_Proforma_BE.ProveedorBE)
        ' Lines go before the supplier row, mirroring the delete order in Grabar.
        l.Ejecutar("DELETE FROM compras_proforma_proveedor_detalle WHERE idproforma = @id AND idpersona = @p", "@id", IdProforma, "@p", p.IdPersona)
        l.Ejecutar("DELETE FROM compras_proforma_proveedor WHERE idproforma = @id AND idpersona = @p", "@id", IdProforma, "@p", p.IdPersona)
        ' A null Flag_Precios_Con_Impuestos is stored as 'N'.
        l.Ejecutar("INSERT INTO compras_proforma_proveedor (idproforma, idpersona, documento_referencia, glosa, proforma_proveedor, fecha_envio_proforma, fecha_recepcion_proforma, codigo_forpag, " &
                   "condiciones_pago, codigo_moneda, flag_precios_con_impuestos, porc_impuesto, importe_subtotal, importe_impuesto, importe_inafecto, importe_descuento, importe_total) VALUES (@id, " &
                   "@IdPersona, @Documento_referencia, @Glosa, @Proforma_Proveedor, @Fecha_Envio_Proforma, @Fecha_Recepcion_Proforma, @Codigo_ForPag, @Condiciones_Pago, @Codigo_Moneda, " &
                   "COALESCE(@Flag_Precios_Con_Impuestos, 'N'), @Porc_impuesto, @Importe_subtotal, @Importe_impuesto, @Importe_inafecto, @Importe_descuento, @Importe_total)", Datos.DeBE(p, "@id", IdProforma))
        ' Without Detalles the supplier row is saved with no lines; any earlier lines were already
        ' deleted above.
        If p.Detalles Is Nothing Then Return
        For Each d In p.Detalles
            l.Ejecutar("INSERT INTO compras_proforma_proveedor_detalle (idproforma, idpersona, idsolicitud, codigo_producto, cantidad, precio_sin_impuesto, flag_aprobado, fecha_entrega, porc_impuesto, " &
                       "impuesto, precio_con_impuesto, porc_descuento, flag_inafecto, cantidad_aprobada, obs, partida) VALUES (@id, @per, @IdSolicitud, @Codigo_Producto, @Cantidad, @Precio_Sin_Impuesto, " &
                       "COALESCE(@Flag_Aprobado, 'N'), @Fecha_Entrega, @Porc_Impuesto, @Impuesto, @Precio_Con_Impuesto, @Porc_Descuento, COALESCE(@Flag_InAfecto, 'N'), @Cantidad_Aprobada, @Obs, @Partida)",
                       Datos.DeBE(d, "@id", IdProforma, "@per", p.IdPersona))
        Next
    End Sub

    ''' <summary>The supplier's answer received (BE.Proveedores: the supplier with prices), dated today when not dated.</summary>
    Public Shared Function Recepciona_Proveedores(ByVal BE As Compra_Proforma_BE, ByVal Proveedor As String) As Boolean
        ' With no suppliers given, nothing is audited or written and False is returned.
        If BE.Proveedores Is Nothing OrElse BE.Proveedores.Count = 0 Then Return False
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "RECEPCION PROFORMA", Proveedor)
            For Each p In BE.Proveedores
                ' A date before 1900, such as the Date default 01/01/0001, counts as not received
                ' and is set to the current date and time.
                If p.Fecha_Recepcion_Proforma.Year < 1900 Then p.Fecha_Recepcion_Proforma = Now
                GrabarProveedor(l, BE.IdProforma, p)
            Next
            ' The header points to the audit entry of this reception.
            l.Ejecutar("UPDATE compras_proforma_cabecera SET idauditoria = @a WHERE idproforma = @id", "@a", BE.IdAuditoria, "@id", BE.IdProforma)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The proforma sent: the suppliers not yet sent to get the date.</summary>
    Public Shared Sub actualizaFechaEnvio(ByVal IdProforma As Object, ByVal Fecha As Date, ByVal IdAuditoria As Object)
        ' Only suppliers without a send date get Fecha, so a later send does not overwrite earlier
        ' dates. This call and the audit run as two separate Datos calls, not on a Lote.
        Datos.Ejecutar("UPDATE compras_proforma_proveedor SET fecha_envio_proforma = @f WHERE idproforma = @id AND fecha_envio_proforma IS NULL", "@f", Fecha, "@id", Id(IdProforma))
        Datos.Auditar(Id(IdAuditoria), "ENVIO PROFORMA")
    End Sub

    ''' <summary>The proformas that quote the request's product.</summary>
    Public Shared Function ListaCabeceraPorSC(ByVal IdSolicitud As Object, ByVal Codigo_Producto As Object) As DataTable
        ' The inner JOIN to the lines means only proformas that contain this request's product are
        ' listed, oldest first. One row comes back for each such proforma line.
        Return Datos.Tabla("SELECT c.idproforma, c.numero_proforma, c.fecha, c.glosa, c.deadline, c.codigo_estado, e.estado, d.cantidad_proforma, d.flag_aprobado, " &
                           "d.idpersona_proveedor_seleccionado, p.persona FROM compras_proforma_cabecera c JOIN compras_proforma_detalle d ON d.idproforma = c.idproforma " &
                           "LEFT JOIN estado e ON e.codigo_estado = c.codigo_estado LEFT JOIN persona p ON p.idpersona = d.idpersona_proveedor_seleccionado " &
                           "WHERE d.idsolicitud = @s AND d.codigo_producto = @p ORDER BY c.fecha", "@s", Id(IdSolicitud), "@p", CStr(Codigo_Producto))
    End Function

    ''' <summary>
    ''' Comparison tables in state '05' (annulled) are left out.
    ''' </summary>
    Public Shared Function listaComparativos(ByVal IdProforma As Object) As DataTable
        Return Datos.Tabla("SELECT k.idcomparativo, k.idproforma, k.glosa, k.fecha, k.codigo_estado, e.estado, k.idauditoria FROM compras_proforma_comparativo k " &
                           "LEFT JOIN estado e ON e.codigo_estado = k.codigo_estado WHERE k.idproforma = @id AND k.codigo_estado <> '05' ORDER BY k.idcomparativo", "@id", Id(IdProforma))
    End Function

    ''' <summary>
    ''' When no row is found, an empty CuadroComparatiuvoBE is returned instead of Nothing.
    ''' </summary>
    Public Shared Function traerComparativo(ByVal IdComparativo As Object) As Compra_Proforma_BE.CuadroComparatiuvoBE
        Return If(Datos.Obtener(Of Compra_Proforma_BE.CuadroComparatiuvoBE)("SELECT * FROM compras_proforma_comparativo WHERE idcomparativo = @c", "@c", Id(IdComparativo)),
                  New Compra_Proforma_BE.CuadroComparatiuvoBE)
    End Function

    ''' <summary>A new comparison table with every quoted line of every supplier that answered (TB_Cabe: the suppliers).</summary>
    Public Shared Function nuevoComparativo(ByVal IdProforma As Object, ByVal IdAuditoria As Object, ByVal TB_Cabe As DataTable, ByVal BE_Cabecera As Compra_Proforma_BE, ByVal TB_Detalles As DataTable) As Boolean
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(Id(IdAuditoria), "CUADRO COMPARATIVO")
            ' A null BE_Cabecera or glosa is stored as an empty string. The new idcomparativo c is
            ' used by every insert that follows.
            Dim c = l.Insertar("INSERT INTO compras_proforma_comparativo (idproforma, glosa, idauditoria) VALUES (@id, @g, @a)", "@id", Id(IdProforma), "@g", If(BE_Cabecera?.Glosa, ""), "@a", aud)
            For Each r As DataRow In TB_Cabe.Rows
                ' The comparison lines are copied in SQL from each listed supplier's answer lines,
                ' with the price without tax as precio_unitario. importe_total uses the same
                ' formula as Listar_Todos_Proveedores_Detalles but is not rounded. A supplier
                ' listed twice in TB_Cabe gets its lines copied twice.
                l.Ejecutar("INSERT INTO compras_proforma_comparativo_detalle (idcomparativo, idpersona, idsolicitud, codigo_producto, cantidad, precio_unitario, impuesto, porc_descuento, importe_total, " &
                           "fecha_entrega, obs) SELECT @c, x.idpersona, x.idsolicitud, x.codigo_producto, x.cantidad, x.precio_sin_impuesto, x.impuesto, x.porc_descuento, " &
                           "x.cantidad * x.precio_con_impuesto * (1 - x.porc_descuento / 100), x.fecha_entrega, x.obs FROM compras_proforma_proveedor_detalle x WHERE x.idproforma = @id AND x.idpersona = @p",
                           "@c", c, "@id", Id(IdProforma), "@p", Id(r("idpersona")))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Saves the contest (TB: idpersona, idsolicitud, codigo_producto, flag_aprobado, cantidad_aprobada) in the comparison table.</summary>
    Public Shared Function Concurso_Proveedores(ByVal IdProforma As Object, ByVal IdAuditoria As Object, ByVal TB As DataTable, ByVal IdComparativo As Object) As Boolean
        ' Records the choices only; unlike aprobarComparativo, it leaves the comparison's and
        ' proforma's states unchanged.
        Using l As New Datos.Lote()
            l.Auditar(Id(IdAuditoria), "CONCURSO DE PROVEEDORES")
            Eleccion(l, TB, IdComparativo)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Approves the comparison table: the choices of TB saved, the winner and its prices kept on each proforma line.</summary>
    Public Shared Function aprobarComparativo(ByVal IdProforma As Object, ByVal IdComparativo As Object, ByVal IdAuditoria As Object, ByVal TB As DataTable) As Boolean
        ' Eleccion runs first so that the update from the comparison lines sees the flags just
        ' saved.
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(Id(IdAuditoria), "APROBACION CUADRO COMPARATIVO")
            Eleccion(l, TB, IdComparativo)
            ' '25' marks the comparison as approved, with the new audit entry.
            l.Ejecutar("UPDATE compras_proforma_comparativo SET codigo_estado = '25', idauditoria = @a WHERE idcomparativo = @c", "@a", aud, "@c", Id(IdComparativo))
            ' Only proforma lines with an approved comparison offer are changed; the others keep
            ' their values. The price with tax is derived as unit price plus tax, for example
            ' 10.00 + 1.80 = 11.80.
            l.Ejecutar("UPDATE compras_proforma_detalle d SET flag_aprobado = 'S', idpersona_proveedor_seleccionado = c.idpersona, precio_sin_impuesto_aprobado = c.precio_unitario, " &
                       "impuesto = c.impuesto, precio_con_impuesto_aprobado = c.precio_unitario + c.impuesto, porc_descuento = c.porc_descuento FROM compras_proforma_comparativo_detalle c " &
                       "WHERE c.idcomparativo = @c AND c.flag_aprobado = 'S' AND d.idproforma = @id AND d.idsolicitud = c.idsolicitud AND d.codigo_producto = c.codigo_producto",
                       "@c", Id(IdComparativo), "@id", Id(IdProforma))
            ' The whole proforma is marked approved, even when some lines got no approved offer.
            l.Ejecutar("UPDATE compras_proforma_cabecera SET codigo_estado = '25' WHERE idproforma = @id", "@id", Id(IdProforma))
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Writes each row's choice onto the matching comparison line, matched by comparison, supplier,
    ''' request and product. Rows that match no line change nothing.
    ''' </summary>
    Private Shared Sub Eleccion(ByVal l As Datos.Lote, ByVal TB As DataTable, ByVal IdComparativo As Object)
        ' Concurso_Proveedores and aprobarComparativo still confirm their Lote when TB is Nothing.
        If TB Is Nothing Then Return
        For Each r As DataRow In TB.Rows
            ' A deleted DataRow's current values can't be read, so such rows are skipped rather
            ' than written.
            If r.RowState = DataRowState.Deleted Then Continue For
            ' A null flag is written as 'N'. A missing cantidad_aprobada column, or a null value
            ' in it, is written as 0.
            l.Ejecutar("UPDATE compras_proforma_comparativo_detalle SET flag_aprobado = @f, cantidad_aprobada = @q WHERE idcomparativo = @c AND idpersona = @p AND idsolicitud = @s AND codigo_producto = @cp",
                       "@f", If(IsDBNull(r("flag_aprobado")), "N", CStr(r("flag_aprobado"))), "@q", If(TB.Columns.Contains("cantidad_aprobada") AndAlso Not IsDBNull(r("cantidad_aprobada")), r("cantidad_aprobada"), 0),
                       "@c", Id(IdComparativo), "@p", Id(r("idpersona")), "@s", Id(r("idsolicitud")), "@cp", CStr(r("codigo_producto")))
        Next
    End Sub

    ''' <summary>The data set the proforma's report prints: table "proforma", one row per line, the company's and requester's data.</summary>
    Public Shared Function preparaProformaImpresion() As DataSet
        ' Builds only the report's schema and adds no rows. The logo is a byte array, the dates
        ' are Date, and the idproforma and secuencia columns are Integer. The quantity is Decimal,
        ' and every other column is String.
        Dim t As New DataTable("proforma")
        t.Columns.Add("empresa_logo", GetType(Byte()))
        For Each c In {"empresa_nombre", "empresa_ruc", "empresa_direccion", "empresa_telefono", "proveedor", "idsolicitud", "condiciones_pago", "codigo_producto", "producto",
                       "codigo_compra", "obs", "unidad_medida", "lugar_entrega", "forma_pago", "tiempo_entrega", "correo_solicitante", "nombre_solicitante", "telefono_solicitante"}
            t.Columns.Add(c, GetType(String))
        Next
        For Each c In {"fecha_emision", "fecha_envio_proforma", "deadline"}
            t.Columns.Add(c, GetType(Date))
        Next
        t.Columns.Add("idproforma", GetType(Integer))
        t.Columns.Add("secuencia", GetType(Integer))
        t.Columns.Add("cantidad", GetType(Decimal))
        Dim ds As New DataSet("Proforma")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>
    ''' Converts any key to an Integer. Nothing and DBNull give 0, and so does text without a
    ''' leading number, because Val returns 0 for it.
    ''' </summary>
    Private Shared Function Id(ByVal v As Object) As Integer
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        ' Val reads the leading number and CInt rounds it. For example, "12abc" gives 12 and "3.7"
        ' gives 4.
        Return CInt(Val(v.ToString()))
    End Function

End Class
