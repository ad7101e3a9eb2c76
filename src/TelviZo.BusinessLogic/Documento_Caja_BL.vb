Imports System.Collections.Generic

''' <summary>The register's documents as the closing, manual-document and collection screens read them (Documento_Caja_BE), over the
''' same tables as DocumentoVenta_BL.</summary>
Public Class Documento_Caja_BL

    ''' <summary>The document by its number at the register; an empty entity when none.</summary>
    Public Shared Function ObtenerCabecera(ByVal Codigo_Movimiento_Caja As Object) As Documento_Caja_BE
        Return Llenar(Datos.Tabla(DocumentoVenta_BL.Cabecera & " WHERE c.idtransaccion = @id", "@id", CInt(Val(If(Codigo_Movimiento_Caja, 0)))))
    End Function

    ''' <summary>The document by its "serie-numero" (as "001-0000045"), type and manual flag; Filtro is given SQL over the header. An
    ''' empty entity (Fecha unset) when it is not registered.</summary>
    Public Shared Function ObtenerCabecera_Documento(ByVal Documento As Object, ByVal Codigo_Documento As Object, ByVal Flag_DocManual As Object, ByVal Filtro As Object) As Documento_Caja_BE
        Dim serie = 0, numero = 0
        Partes(Documento, serie, numero)
        Return Llenar(Datos.Tabla(DocumentoVenta_BL.Cabecera & " WHERE c.codigo_documento = @doc AND c.numero_serie = @s AND c.numero_documento = @n AND c.flag_docmanual = @m" &
                                  Datos.Filtro(Filtro) & " ORDER BY c.idtransaccion DESC", "@doc", CStr(Codigo_Documento), "@s", serie, "@n", numero,
                                  "@m", If(CStr(If(Flag_DocManual, "N")) = "S", "S", "N")))
    End Function

    ''' <summary>The preferred series of the document on this register (Numero_Serie).</summary>
    Public Shared Function ObtenerCBSerie(ByVal Flag_Manual As Object, ByVal Codigo_Documento As Object) As Documento_Caja_BE
        Dim BE As New Documento_Caja_BE With {.Codigo_Documento = CStr(Codigo_Documento), .Flag_DocManual = CStr(If(Flag_Manual, "N"))}
        BE.Numero_Serie = CInt(If(Datos.Escalar("SELECT numero_serie FROM documento_serie WHERE codigo_documento = @doc AND codigo_estado = '01' " &
                                                "ORDER BY CASE WHEN cuenta_banco = @cta THEN 0 ELSE 1 END, flag_predeterminado DESC, numero_serie LIMIT 1",
                                                "@doc", BE.Codigo_Documento, "@cta", ConfigurationManager.AppSettings("cuenta_banco")), 0))
        Return BE
    End Function

    ''' <summary>The next number of the series for a manual document: one past the last one registered (Numero_Documento).</summary>
    Public Shared Function ObtenerCBNro(ByVal Numero_Serie As Integer, ByVal Flag_Manual As Object, ByVal Codigo_Documento As Object) As Documento_Caja_BE
        Dim BE As New Documento_Caja_BE With {.Codigo_Documento = CStr(Codigo_Documento), .Numero_Serie = Numero_Serie, .Flag_DocManual = CStr(If(Flag_Manual, "N"))}
        BE.Numero_Documento = CInt(Datos.Escalar("SELECT COALESCE(MAX(numero_documento), 0) + 1 FROM cabecera_documento WHERE codigo_documento = @doc AND numero_serie = @s AND flag_docmanual = @m",
                                                 "@doc", BE.Codigo_Documento, "@s", Numero_Serie, "@m", If(BE.Flag_DocManual = "S", "S", "N")))
        Return BE
    End Function

    ''' <summary>"SIN DATOS" when the manual number is free, else the date it was registered on.</summary>
    Public Shared Function Comprobar_Documento(ByVal Numero_Serie As String, ByVal Numero_Documento As String, ByVal Codigo_Documento As Object) As String
        Dim f = Datos.Escalar("SELECT MIN(fecha_documento) FROM cabecera_documento WHERE codigo_documento = @doc AND numero_serie = @s AND numero_documento = @n AND codigo_estado <> '05'",
                              "@doc", CStr(Codigo_Documento), "@s", CInt(Val(Numero_Serie)), "@n", CInt(Val(Numero_Documento)))
        Return If(f Is Nothing, "SIN DATOS", CDate(f).ToString("dd/MM/yyyy"))
    End Function

    ''' <summary>The register's number (codigo_movimiento_caja, 0 when none) of the document "serie-numero" of the type.</summary>
    Public Shared Function Listar_CodMovCaja(ByVal Documento As Object, ByVal Codigo_Documento As Object, ByVal Flag_DocManual As Object) As DataTable
        Dim serie = 0, numero = 0
        Partes(Documento, serie, numero)
        Return Datos.Tabla("SELECT COALESCE(MAX(codigo_movimiento_caja), 0) AS codigo_movimiento_caja FROM cabecera_documento WHERE codigo_documento = @doc AND numero_serie = @s " &
                           "AND numero_documento = @n AND codigo_estado <> '05'", "@doc", CStr(If(Codigo_Documento, "")), "@s", serie, "@n", numero)
    End Function

    ''' <summary>The document's lines, each numbered in codigo_detalle (its secuencia), the number the cash screens give the lines they add;
    ''' their amounts in soles, as the collection screen reads them (a dollar document's at its rate).</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Movimiento_Caja As Object) As DataTable
        Dim t = DocumentoVenta_BL.Listar_Todos_Detalles(Codigo_Movimiento_Caja)
        Dim cambio = CDec(If(Datos.Escalar("SELECT tipo_cambio FROM cabecera_documento WHERE idtransaccion = @id AND codigo_moneda = '02'", "@id", CInt(Val(If(Codigo_Movimiento_Caja, 0)))), 1D))
        t.Columns.Add("codigo_detalle", GetType(Integer))
        For Each r As DataRow In t.Rows
            r("codigo_detalle") = r("secuencia")
            For Each c In {"precio_unitario", "importe_subtotal", "importe_impuesto", "importe_total"}
                If Not r.IsNull(c) Then r(c) = CDec(r(c)) * cambio
            Next
        Next
        t.AcceptChanges()
        Return t
    End Function

    Public Shared Function Listar_Todos_Movimientos(ByVal Codigo_Movimiento_Caja As Object, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return DocumentoVenta_BL.Listar_Todos_Movimientos(Codigo_Movimiento_Caja, Desde, Hasta)
    End Function

    ''' <summary>The documents not yet sent to the head office.</summary>
    Public Shared Function ListarNoEnviados() As DataTable
        Return Datos.Tabla(DocumentoVenta_BL.Cabecera & " WHERE c.flag_enviado = 'N' AND c.codigo_estado <> '05' ORDER BY c.idtransaccion")
    End Function

    ''' <summary>The documents of the type between the dates that carry the product ("" any), the manual flag also as flag_pos_manual.</summary>
    Public Shared Function ListaCabecera_Documento(ByVal Codigo_Producto As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal Codigo_Documento As Object) As DataTable
        Return Datos.Tabla("SELECT c.*, c.flag_docmanual AS flag_pos_manual FROM (" & DocumentoVenta_BL.Cabecera & " WHERE c.fecha_documento >= @d AND c.fecha_documento < @h " &
                           "AND (@doc = '' OR c.codigo_documento = @doc) AND (@p = '' OR EXISTS (SELECT 1 FROM detalle_documento l WHERE l.idtransaccion = c.idtransaccion " &
                           "AND l.codigo_producto = @p))) c ORDER BY c.fecha_documento",
                           "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1), "@doc", CStr(If(Codigo_Documento, "")), "@p", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>A collection on a credit document: its payments (BE.Movimientos) are added to the document and, once paid in full, the
    ''' document is cancelled (12).</summary>
    ''' <summary>Records the collection's payments on the document, settles its balance and, when the screen prepared one (Grabar), the cash it
    ''' leaves in the register (movimiento_caja).</summary>
    Public Shared Function NuevoMovimiento(ByVal BE As Documento_Caja_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE) As Boolean
        Dim id = If(BE.Codigo_Movimiento_Caja > 0, BE.Codigo_Movimiento_Caja, BE.Idtransaccion)
        If id = 0 OrElse BE.Movimientos Is Nothing OrElse BE.Movimientos.Count = 0 Then Return False
        Using l As New Datos.Lote()
            Dim previos = CInt(l.Escalar("SELECT COALESCE(MAX(secuencia_movimiento), 0) FROM movimiento_caja_venta WHERE idtransaccion = @id", "@id", id)), sec = previos
            For Each m In BE.Movimientos
                sec += 1 : m.Secuencia_Movimiento = sec
            Next
            DocumentoVenta_BL.GrabarMovimientos(l, BE, Nothing, id)
            ' The payments (but the credit form 017) are the document's collections where its receivables, cancellation and posting read them too.
            l.Ejecutar("INSERT INTO movimiento_documento (idtransaccion, movimiento, fecha, fecha_cobranza, codigo_forma_pagoventa, codigo_moneda, importe, importe_mn, importe_me, " &
                       "tipo_cambio, flag_contabilizado, codigo_estado) SELECT y.idtransaccion, (SELECT COALESCE(MAX(m.movimiento), 0) FROM movimiento_documento m WHERE m.idtransaccion = @id) + " &
                       "ROW_NUMBER() OVER (ORDER BY y.secuencia_movimiento), y.fecha, y.fecha, y.codigo_forma_pagoventa, y.codigo_moneda, y.importe_total, y.importe_mn, y.importe_me, y.tipo_cambio, " &
                       "'N', '01' FROM movimiento_caja_venta y WHERE y.idtransaccion = @id AND y.secuencia_movimiento > @sec AND y.codigo_forma_pagoventa <> '017'",
                       "@id", id, "@sec", previos)
            ' The register keeps each payment's importe_total in the document's currency, as the sale's own payments.
            l.Ejecutar("UPDATE movimiento_caja_venta y SET importe_total = CASE WHEN d.codigo_moneda = '02' THEN y.importe_me ELSE y.importe_mn END FROM cabecera_documento d " &
                       "WHERE d.idtransaccion = y.idtransaccion AND y.idtransaccion = @id AND y.secuencia_movimiento > @sec", "@id", id, "@sec", previos)
            Saldar(l, id)
            If BE_Mov_CajaVenta IsNot Nothing AndAlso BE_Mov_CajaVenta.Grabar Then
                l.Ejecutar("INSERT INTO movimiento_caja (codigo_banco, cuenta_banco, fecha, glosa, codigo_moneda, codigo_tipo_movimientocaja, codigo_movimiento_caja, tipo_cambio, " &
                           "indicador, importe, flag_automatico, codigo_vale, idsucursal, usuario) VALUES (@Codigo_Banco, @Cuenta_Banco, @Fecha, @Glosa, @Codigo_Moneda, " &
                           "@Codigo_Tipo_MovimientoCaja, @id, @Tipo_Cambio, @Indicador, @Importe, COALESCE(@Flag_Automatico, 'S'), @Codigo_Vale, @s, @u)",
                           Datos.DeBE(BE_Mov_CajaVenta, "@id", id, "@s", Datos.IdSucursal(), "@u", Datos.Usuario()))
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Cancels (12, on the day) the credit document whose payments (but the credit form 017), each in the document's currency
    ''' (the register's importe_total), reach its total; one not yet paid off stays pending (09). A wholesale document's (flag_pos 'N') payments are its collections
    ''' (movimiento_documento, not annulled: those of the receivables' Ver Cancelacion with the copies of these), as the receivables count them.</summary>
    Friend Shared Sub Saldar(l As Datos.Lote, id As Integer)
        l.Ejecutar("UPDATE cabecera_documento c SET importe_acuenta = p.pagado, codigo_estado = CASE WHEN p.pagado >= c.importe_total THEN '12' ELSE '09' END, " &
                   "fecha_cancelacion = CASE WHEN p.pagado >= c.importe_total THEN CURRENT_TIMESTAMP END FROM (SELECT COALESCE(SUM(y.importe_total), 0) + (SELECT COALESCE(SUM(CASE WHEN d.codigo_moneda = '02' THEN m.importe_me ELSE m.importe_mn END), 0) " &
                   "FROM movimiento_documento m JOIN cabecera_documento d ON d.idtransaccion = m.idtransaccion WHERE m.idtransaccion = @id AND m.codigo_estado <> '05' AND d.flag_pos = 'N') AS pagado " &
                   "FROM movimiento_caja_venta y JOIN cabecera_documento d ON d.idtransaccion = y.idtransaccion " &
                   "WHERE y.idtransaccion = @id AND y.codigo_forma_pagoventa <> '017' AND d.flag_pos <> 'N') p WHERE c.idtransaccion = @id", "@id", id)
    End Sub

    Friend Shared Sub Partes(Documento As Object, ByRef Serie As Integer, ByRef Numero As Integer)
        Dim s = CStr(If(Documento, "")).Split("-"c)
        If s.Length >= 2 Then
            Serie = CInt(Val(New String(s(0).Where(Function(ch) Char.IsDigit(ch)).ToArray())))
            Numero = CInt(Val(s(1)))
        Else
            Numero = CInt(Val(s(0)))
        End If
    End Sub

    Private Shared Function Llenar(dt As DataTable) As Documento_Caja_BE
        Dim BE As New Documento_Caja_BE
        If dt.Rows.Count = 0 Then Return BE
        Datos.Llenar(dt.Rows(0), BE)
        BE.Flag_DocManual = CStr(If(dt.Rows(0)("flag_docmanual"), "N"))
        BE.Flag_pos_manual = BE.Flag_DocManual
        Return BE
    End Function

End Class
