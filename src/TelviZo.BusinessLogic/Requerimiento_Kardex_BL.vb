''' <summary>Warehouse requirements (requerimiento_kardex and its lines): raised by an area (state 03 pending; usuario_creacion, who may approve it), approved (25) or
''' rejected, served by warehouse documents (detalle_kardex.idrequerimiento adds to cantidad_atendida), received by the
''' requester (flag_recepcionado), closed (10) or annulled (05).</summary>
Public Class Requerimiento_Kardex_BL

    ''' <summary>
    ''' The query ends in WHERE 1 = 1 so callers can append AND conditions. documento joins series
    ''' and number with a hyphen: series 1, number 25 gives "1-25". usuario_creacion is the smallest
    ''' user name among the audit's CREACION movements. cantidad and cantidad_atendida are sums over
    ''' the lines and are null when there are none.
    ''' </summary>
    Private Const Cabecera As String = "SELECT a.idrequerimiento, a.idalmacen, al.almacen, a.codigo_documento, a.numero_serie, a.numero_documento, " &
        "CAST(a.numero_serie AS varchar(10)) || '-' || CAST(a.numero_documento AS varchar(20)) AS documento, a.fecha_requerimiento, a.fecha_entrega, a.idpersona, " &
        "a.nombre_solicitante, a.centro_costo, a.area_trabajo, a.idproyecto, pr.proyecto, a.obs, a.tipo_persona, a.idproveedor, a.idpersona_cliente, a.idtipo_transferencia, " &
        "a.flag_aprobado, a.obs_aprobado, a.flag_rechazado, a.obs_rechazado, a.flag_recepcionado, a.obs_recepcionado, a.obs_reenviado, a.idlocal_origen, a.idlocal_destino, " &
        "(SELECT l.local FROM reposicion_local l WHERE l.idlocal = a.idlocal_destino) AS local_destino, a.idalmacen_origen, a.idalmacen_destino, a.idinterface, a.idtipo_reposicion, a.codigo_estado, e.estado, a.idauditoria, " &
        "(SELECT MIN(m.usuario) FROM auditoria_movimiento m WHERE m.idauditoria = a.idauditoria AND m.estado = 'CREACION') AS usuario_creacion, " &
        "(SELECT SUM(d.cantidad) FROM requerimiento_kardex_detalle d WHERE d.idrequerimiento = a.idrequerimiento) AS cantidad, " &
        "(SELECT SUM(d.cantidad_atendida) FROM requerimiento_kardex_detalle d WHERE d.idrequerimiento = a.idrequerimiento) AS cantidad_atendida " &
        "FROM requerimiento_kardex a LEFT JOIN almacen al ON al.idalmacen = a.idalmacen LEFT JOIN documento f ON f.codigo_documento = a.codigo_documento LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto " &
        "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1"

    ''' <summary>Requirements of the dates (MinValue: any) that meet the given SQL filter (alias a; f its document).</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        ' The upper bound is exclusive and taken one day after Hasta's date. So a Hasta at 15:00
        ' still includes the whole of that day. The 1900 and 2999 dates are the fallbacks handed
        ' to Kardex_BL.Fecha.
        Return Datos.Tabla(Cabecera & " AND a.fecha_requerimiento >= @d AND a.fecha_requerimiento < @h" & Datos.Filtro(Filtro) & " ORDER BY a.fecha_requerimiento DESC, a.idrequerimiento DESC",
                           "@d", Kardex_BL.Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Kardex_BL.Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    ''' <summary>Lines with product, pending quantity and the stock of the requirement's warehouse, and what it leaves (StockDisponible, which the fabric requirement checks); the unit also as codigo_unimed and the requirement's idauditoria, which the partes read.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdRequerimiento As Object) As DataTable
        ' StockDisponible subtracts the full requested quantity, not the pending one. With stock
        ' 10, cantidad 4 and atendida 1, pendiente is 3 and StockDisponible is 6. codigo_compra is
        ' the smallest purchase code of the product, or '' when there is none.
        Return Datos.Tabla("SELECT x.*, x.stock - x.cantidad AS ""StockDisponible"" FROM (SELECT rd.idrequerimiento, rd.secuencia, rd.codigo_producto, p.producto, p.codigo_unimed AS unidad_medida, p.codigo_unimed, r.idauditoria, rd.cantidad, rd.cantidad_atendida, " &
            "rd.cantidad - rd.cantidad_atendida AS cantidad_pendiente, COALESCE(rd.partida, '') AS partida, rd.idmaquinaria, " &
            "COALESCE((SELECT MIN(c.codigo_compra) FROM producto_compra c WHERE c.codigo_producto = rd.codigo_producto), '') AS codigo_compra, COALESCE((SELECT " & Kardex_BL.Stock & " " & Kardex_BL.Movs &
            " AND d.codigo_producto = rd.codigo_producto AND k.idalmacen = r.idalmacen), 0) AS stock FROM requerimiento_kardex_detalle rd " &
            "JOIN requerimiento_kardex r ON r.idrequerimiento = rd.idrequerimiento LEFT JOIN producto p ON p.codigo_producto = rd.codigo_producto " &
            "WHERE rd.idrequerimiento = @id) x ORDER BY x.secuencia", "@id", Kardex_BL.Id(IdRequerimiento))
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdRequerimiento As Object) As Requerimiento_Kardex_BE
        ' Cabecera is reused so the object gets the same fields as the list.
        Dim dt = Datos.Tabla(Cabecera & " AND a.idrequerimiento = @id", "@id", Kardex_BL.Id(IdRequerimiento))
        ' An unknown id returns Nothing rather than an empty object.
        If dt.Rows.Count = 0 Then Return Nothing
        Dim BE = Datos.Llenar(dt.Rows(0), New Requerimiento_Kardex_BE)
        ' Lines are loaded in secuencia order; saving them again through Lineas renumbers them
        ' from 1.
        BE.Detalles = Datos.Lista(Of Requerimiento_Kardex_BE.DetalleBE)("SELECT codigo_producto, cantidad, cantidad_atendida, partida, idmaquinaria FROM requerimiento_kardex_detalle " &
                                                                       "WHERE idrequerimiento = @id ORDER BY secuencia", "@id", BE.IdRequerimiento)
        Return BE
    End Function

    ''' <summary>Date of the last requirement (today when there is none).</summary>
    Public Shared Function Obtener_Fecha() As Date
        ' Annulled requirements (state 05) are left out of the maximum.
        Return CDate(If(Datos.Escalar("SELECT MAX(fecha_requerimiento) FROM requerimiento_kardex WHERE codigo_estado <> '05'"), Now))
    End Function

    ''' <summary>Saves a new requirement (pending unless its state and approval flag are given, numbered per document); Transferencia marks a transfer requirement. Returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Requerimiento_Kardex_BE, Optional ByVal Transferencia As Boolean = False) As Integer
        Using l As New Datos.Lote()
            ' A number of 0 asks for the next one within the same document code, with a null code
            ' counted as ''. For example, a highest number of 41 gives 42. The number is read
            ' inside the batch that inserts the row.
            If BE.Numero_Documento = 0 Then BE.Numero_Documento = Kardex_BL.Id(l.Escalar("SELECT COALESCE(MAX(numero_documento), 0) + 1 FROM requerimiento_kardex " &
                                                                                       "WHERE COALESCE(codigo_documento, '') = COALESCE(@d, '')", "@d", BE.Codigo_Documento))
            ' Dates before 1753, such as an unset Date, are treated as missing and replaced by the
            ' current time.
            If BE.Fecha_Requerimiento.Year < 1753 Then BE.Fecha_Requerimiento = Now
            ' The audit record is made first so the inserted row carries its id.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' An empty or null Flag_Aprobado becomes 'N', and an empty or null Codigo_Estado
            ' becomes '03' (pending).
            BE.IdRequerimiento = l.Insertar("INSERT INTO requerimiento_kardex (idalmacen, idproveedor, idpersona_cliente, idtipo_transferencia, fecha_requerimiento, codigo_documento, " &
                "numero_serie, numero_documento, idpersona, nombre_solicitante, centro_costo, area_trabajo, fecha_entrega, obs, tipo_persona, idproyecto, idlocal_origen, idlocal_destino, " &
                "idalmacen_origen, idalmacen_destino, idinterface, idtipo_reposicion, flag_transferencia, flag_aprobado, codigo_estado, idauditoria) VALUES (@IdAlmacen, @IdProveedor, @IdPersona_cliente, " &
                "@IdTipo_Transferencia, @Fecha_Requerimiento, @Codigo_Documento, @Numero_Serie, @Numero_Documento, @IdPersona, @Nombre_Solicitante, @Centro_Costo, @Area_Trabajo, " &
                "@Fecha_Entrega, @Obs, @Tipo_Persona, @IdProyecto, @Idlocal_origen, @Idlocal_destino, @IdAlmacen_origen, @IdAlmacen_destino, @Idinterface, @Idtipo_reposicion, @trf, " &
                "COALESCE(NULLIF(@Flag_Aprobado, ''), 'N'), COALESCE(NULLIF(@Codigo_Estado, ''), '03'), @IdAuditoria)", Datos.DeBE(BE, "@trf", If(Transferencia, "S", "N")))
            ' Lines go in after the header because they need BE.IdRequerimiento from the insert.
            Lineas(l, BE)
            ' its document's series moves on to the number used
            Documento_Serie_BL.Avanzar(l, BE.Codigo_Documento, BE.Numero_Serie, BE.Numero_Documento)
            l.Confirmar()
        End Using
        Return BE.IdRequerimiento
    End Function

    Public Shared Function Actualiza(ByVal BE As Requerimiento_Kardex_BE, Optional ByVal Transferencia As Boolean = False) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' State, flags and the document's code, series and number are not changed here. A null
            ' Fecha_Requerimiento keeps the stored date.
            Dim n = l.Ejecutar("UPDATE requerimiento_kardex SET idalmacen = @IdAlmacen, idproveedor = @IdProveedor, idpersona_cliente = @IdPersona_cliente, " &
                "idtipo_transferencia = @IdTipo_Transferencia, fecha_requerimiento = COALESCE(@Fecha_Requerimiento, fecha_requerimiento), idpersona = @IdPersona, " &
                "nombre_solicitante = @Nombre_Solicitante, centro_costo = @Centro_Costo, area_trabajo = @Area_Trabajo, fecha_entrega = @Fecha_Entrega, obs = @Obs, " &
                "tipo_persona = @Tipo_Persona, idproyecto = @IdProyecto, idlocal_origen = @Idlocal_origen, idlocal_destino = @Idlocal_destino, idalmacen_origen = @IdAlmacen_origen, " &
                "idalmacen_destino = @IdAlmacen_destino, idauditoria = @IdAuditoria WHERE idrequerimiento = @IdRequerimiento", Datos.DeBE(BE))
            ' Nothing leaves the lines untouched, while an empty list deletes them all. Replaced
            ' lines get cantidad_atendida from each DetalleBE, or 0 when it is null.
            If BE.Detalles IsNot Nothing Then
                l.Ejecutar("DELETE FROM requerimiento_kardex_detalle WHERE idrequerimiento = @id", "@id", BE.IdRequerimiento)
                Lineas(l, BE)
            End If
            l.Confirmar()
            ' n counts the header rows updated, so an unknown id returns False. The new lines are
            ' still written for that id.
            Return n > 0
        End Using
    End Function

    Private Shared Sub Lineas(l As Datos.Lote, BE As Requerimiento_Kardex_BE)
        Dim n = 0
        ' secuencia is numbered from 1 in list order; a null Detalles inserts nothing.
        For Each d In If(BE.Detalles, New List(Of Requerimiento_Kardex_BE.DetalleBE))
            n += 1
            l.Ejecutar("INSERT INTO requerimiento_kardex_detalle (idrequerimiento, secuencia, codigo_producto, cantidad, cantidad_atendida, partida, idmaquinaria) " &
                       "VALUES (@id, @n, @Codigo_Producto, @Cantidad, COALESCE(@Cantidad_Atendida, 0), @Partida, @Idmaquinaria)", Datos.DeBE(d, "@id", BE.IdRequerimiento, "@n", n))
        Next
    End Sub

    ''' <summary>Adds what the warehouse document serves to the requirement's lines (called when the document is saved): BE's lines,
    ''' which its screen works out from the document's lines, each capped at what the requirement had pending.</summary>
    Friend Shared Sub Atender(l As Datos.Lote, BE As Requerimiento_Kardex_BE)
        Dim IdRequerimiento = BE.IdRequerimiento
        For Each d In If(BE.Detalles, New List(Of Requerimiento_Kardex_BE.DetalleBE))
            ' Lines are matched by product, not secuencia, so every line of the requirement with
            ' that product gets the amount.
            l.Ejecutar("UPDATE requerimiento_kardex_detalle SET cantidad_atendida = cantidad_atendida + @c WHERE idrequerimiento = @r AND codigo_producto = @p",
                       "@r", IdRequerimiento, "@p", d.Codigo_Producto, "@c", d.Cantidad_Atendida)
        Next
        l.Ejecutar("UPDATE requerimiento_kardex SET codigo_estado = CASE WHEN NOT EXISTS (SELECT 1 FROM requerimiento_kardex_detalle d WHERE d.idrequerimiento = @r " &
                   "AND d.cantidad_atendida < d.cantidad) THEN '15' ELSE '37' END WHERE idrequerimiento = @r", "@r", IdRequerimiento)
    End Sub

    Private Shared Function Estado(Id As Object, IdAuditoria As Object, Accion As String, Glosa As Object, Sets As String) As Boolean
        ' An audit movement is recorded with the action and gloss. Sets is spliced in as SQL and
        ' may refer to @g, which is '' when there is no gloss.
        Dim aud = Datos.Auditar(Kardex_BL.Id(IdAuditoria), Accion, If(Glosa Is Nothing, Nothing, CStr(Glosa)))
        Return Datos.Ejecutar("UPDATE requerimiento_kardex SET " & Sets & ", idauditoria = @aud WHERE idrequerimiento = @id",
                              "@id", Kardex_BL.Id(Id), "@aud", aud, "@g", If(Glosa Is Nothing, "", CStr(Glosa))) > 0
    End Function

    Public Shared Function Aprueba(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object, ByVal Obs As Object, Optional ByVal Transferencia As Boolean = False) As Boolean
        ' Approval sets state 25 and the approval flag; the rejection flag is left as it was.
        Return Estado(IdRequerimiento, IdAuditoria, "APROBACION", Obs, "flag_aprobado = 'S', obs_aprobado = @g, codigo_estado = '25'")
    End Function

    Public Shared Function Rechaza(ByVal IdRequerimiento As Object, ByVal Obs As Object, ByVal IdAuditoria As Object) As Boolean
        ' Rejection clears approval but leaves codigo_estado unchanged.
        Return Estado(IdRequerimiento, IdAuditoria, "RECHAZO", Obs, "flag_rechazado = 'S', obs_rechazado = @g, flag_aprobado = 'N'")
    End Function

    Public Shared Function ReEnvia(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object, ByVal Obs As Object) As Boolean
        ' Resending clears the rejection and puts the requirement back to pending (03).
        Return Estado(IdRequerimiento, IdAuditoria, "REENVIO", Obs, "flag_rechazado = 'N', obs_reenviado = @g, codigo_estado = '03'")
    End Function

    Public Shared Function Recepciona(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object, ByVal Obs As Object) As Boolean
        ' Reception only sets the flag and its note; the state stays as it was.
        Return Estado(IdRequerimiento, IdAuditoria, "RECEPCION", Obs, "flag_recepcionado = 'S', obs_recepcionado = @g")
    End Function

    Public Shared Function Retornar(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object) As Boolean
        ' Returning puts the requirement back to pending and unapproved, but leaves any rejection
        ' flag set.
        Return Estado(IdRequerimiento, IdAuditoria, "RETORNO", Nothing, "flag_aprobado = 'N', codigo_estado = '03'")
    End Function

    Public Shared Function Cerrar(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object) As Boolean
        ' Closing only changes the state, to '10'; flags and lines stay as they are.
        Return Estado(IdRequerimiento, IdAuditoria, "CIERRE", Nothing, "codigo_estado = '10'")
    End Function

    Public Shared Function Anula(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object) As Boolean
        Return Estado(IdRequerimiento, IdAuditoria, "ANULACION", Nothing, "codigo_estado = '05'")
    End Function

    ''' <summary>Reverses the reception: the requirement is back to approved and not received.</summary>
    Public Shared Function Extorna(ByVal IdRequerimiento As Object, ByVal IdAuditoria As Object) As Boolean
        ' The reception note is cleared as well as the flag, and the state is forced to 25
        ' whatever it was before.
        Return Estado(IdRequerimiento, IdAuditoria, "EXTORNO", Nothing, "flag_recepcionado = 'N', obs_recepcionado = NULL, codigo_estado = '25'")
    End Function

End Class
