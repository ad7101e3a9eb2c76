''' <summary>Consumption vouchers (vales_consumo): issued to a customer (by hand, or won on a sale), redeemed as a payment form of
''' another sale (flag_aplicado S).</summary>
Public Class ValesConsumo_BL

    Private Const Columnas As String = "SELECT v.idvale, v.numero_vale, v.idpersona, v.acreedor, v.importe, v.idmotivo, m.motivo, v.codigo_moneda, v.codigo_estado, e.estado, " &
        "v.flag_aplicado, v.fecha_emision, v.fecha_caducidad, v.idtransaccion, v.flag_automatico, v.idpromocion_cruzada, v.porc_vale, v.idtransaccion_aplicacion, " &
        "v.tienda_aplicacion, v.tienda_aplicacion AS sucursal_aplicacion, v.documento_aplicacion, v.importe_aplicado, v.fecha_aplicacion, p.persona, s.sucursal, " &
        "r.documento AS documento_referencia, v.idauditoria FROM vales_consumo v LEFT JOIN vales_motivo m ON m.idmotivo = v.idmotivo " &
        "LEFT JOIN estado e ON e.codigo_estado = v.codigo_estado LEFT JOIN cabecera_documento r ON r.idtransaccion = v.idtransaccion " &
        "LEFT JOIN persona p ON p.idpersona = v.idpersona LEFT JOIN m_sucursales s ON s.idsucursal = v.idsucursal"

    ''' <summary>Issues the voucher(s) of BE (cantidad_vales, at least one); True when issued.</summary>
    Public Shared Function nuevo(ByVal BE As ValesConsumo_BE) As Boolean
        Using l As New Datos.Lote()
            Dim numero = BE.numero_vale
            For i = 1 To Math.Max(1, BE.cantidad_vales)
                Emitir(l, BE, If(i = 1, numero, Nothing))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Function actualizar(ByVal BE As ValesConsumo_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE vales_consumo SET idpersona = @idpersona, acreedor = @acreedor, importe = @importe, idmotivo = @idmotivo, codigo_moneda = @codigo_moneda, " &
                              "fecha_emision = @fecha_emision, fecha_caducidad = @fecha_caducidad, idauditoria = @idauditoria WHERE idvale = @idvale AND flag_aplicado = 'N'", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Voids the voucher (not when already redeemed).</summary>
    Public Function anula(ByVal IdVale As Object, ByVal IdAuditoria As Object) As Boolean
        Dim a = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        Return Datos.Ejecutar("UPDATE vales_consumo SET codigo_estado = '05', idauditoria = @a WHERE idvale = @id AND flag_aplicado = 'N'", "@a", a, "@id", CInt(Val(If(IdVale, 0)))) > 0
    End Function

    Public Function eliminar(ByVal IdVale As Object) As Boolean
        Return Datos.Ejecutar("DELETE FROM vales_consumo WHERE idvale = @id AND flag_aplicado = 'N'", "@id", CInt(Val(If(IdVale, 0)))) > 0
    End Function

    Public Function traerPorID(ByVal IdVale As Object) As ValesConsumo_BE
        Return If(Datos.Obtener(Of ValesConsumo_BE)(Columnas & " WHERE v.idvale = @id", "@id", CInt(Val(If(IdVale, 0)))), New ValesConsumo_BE)
    End Function

    ''' <summary>The voucher by its number that meets the given SQL filter and is still valid today; Nothing when none.</summary>
    Public Function buscarCupon(ByVal Numero As Object, ByVal Filtro As Object) As ValesConsumo_BE
        Return If(Datos.Obtener(Of ValesConsumo_BE)(Columnas & " WHERE v.numero_vale = @n AND v.codigo_estado = '01' AND (v.fecha_caducidad IS NULL OR v.fecha_caducidad >= @hoy)" &
                                                 Datos.Filtro(Filtro), "@n", CStr(If(Numero, "")).Trim(), "@hoy", Today), New ValesConsumo_BE)
    End Function

    ''' <summary>The customer's valid voucher by its number (IdPersona 0: anyone's), meeting the given SQL filter; Nothing when none.</summary>
    Public Function traerPorNumero(ByVal Numero As Object, ByVal IdPersona As Object, ByVal Filtro As Object) As ValesConsumo_BE
        Return If(Datos.Obtener(Of ValesConsumo_BE)(Columnas & " WHERE v.numero_vale = @n AND v.codigo_estado = '01' AND (@p = 0 OR v.idpersona = @p) " &
                                                 "AND (v.fecha_caducidad IS NULL OR v.fecha_caducidad >= @hoy)" & Datos.Filtro(Filtro),
                                                 "@n", CStr(If(Numero, "")).Trim(), "@p", CInt(Val(If(IdPersona, 0))), "@hoy", Today), New ValesConsumo_BE)
    End Function

    ''' <summary>Vouchers issued between the dates (by issue date); Filtro is given SQL over alias v.</summary>
    Public Function traerTodosComercial(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE v.fecha_emision >= @d AND v.fecha_emision < @h" & Datos.Filtro(Filtro) & " ORDER BY v.idvale",
                           "@d", CDate(Desde).Date, "@h", CDate(Hasta).Date.AddDays(1))
    End Function

    ''' <summary>The vouchers a sale issued or redeemed.</summary>
    Public Function traerPorIDTransaccion(ByVal Idtransaccion As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE v.idtransaccion = @id OR v.idtransaccion_aplicacion = @id ORDER BY v.idvale", "@id", CInt(Val(If(Idtransaccion, 0))))
    End Function

    Public Function traerPorIDTransaccionLocal(ByVal Idtransaccion As Object) As DataTable
        Return traerPorIDTransaccion(Idtransaccion)
    End Function

    ''' <summary>Issues one voucher of BE with the number typed (Numero), else numbered by branch and id (sets BE.idvale and BE.numero_vale).</summary>
    Friend Shared Sub Emitir(l As Datos.Lote, BE As ValesConsumo_BE, Optional Numero As String = Nothing)
        BE.idauditoria = l.Auditar(0, "CREACION")
        BE.idvale = l.Insertar("INSERT INTO vales_consumo (idpersona, acreedor, importe, idmotivo, codigo_moneda, codigo_estado, flag_aplicado, fecha_emision, fecha_caducidad, " &
                               "idtransaccion, flag_automatico, idpromocion_cruzada, porc_vale, idsucursal, idauditoria) VALUES (@idpersona, @acreedor, @importe, @idmotivo, " &
                               "COALESCE(@codigo_moneda, '01'), COALESCE(@codigo_estado, '01'), 'N', COALESCE(@fecha_emision, CURRENT_TIMESTAMP), @fecha_caducidad, @idtransaccion, " &
                               "COALESCE(@flag_automatico, 'N'), @idpromocion_cruzada, @porc_vale, @suc, @idauditoria)", Datos.DeBE(BE, "@suc", Datos.IdSucursal()))
        BE.numero_vale = CStr(l.Escalar("UPDATE vales_consumo SET numero_vale = @n WHERE idvale = @id RETURNING numero_vale",
                                        "@n", If(String.IsNullOrEmpty(Numero), Format(Datos.IdSucursal(), "000") & Format(BE.idvale, "0000000"), Numero), "@id", BE.idvale))
    End Sub

    ''' <summary>Redeems the voucher on the sale; fails when it is not valid (voided, redeemed, expired).</summary>
    Friend Shared Sub Aplicar(l As Datos.Lote, IdVale As Integer, Idtransaccion As Integer, Importe As Decimal, Documento As String)
        If l.Ejecutar("UPDATE vales_consumo SET flag_aplicado = 'S', idtransaccion_aplicacion = @t, importe_aplicado = @i, documento_aplicacion = @doc, tienda_aplicacion = @tienda, " &
                      "fecha_aplicacion = CURRENT_TIMESTAMP WHERE idvale = @id AND flag_aplicado = 'N' AND codigo_estado = '01' AND (fecha_caducidad IS NULL OR fecha_caducidad >= @hoy)",
                      "@t", Idtransaccion, "@i", Importe, "@doc", Documento, "@tienda", ConfigurationManager.AppSettings("nombre_tienda_pos"), "@id", IdVale, "@hoy", Today) = 0 Then
            Throw New InvalidOperationException("El vale " & IdVale & " no está vigente o ya fue aplicado.")
        End If
    End Sub

    ''' <summary>The customer's vouchers that can still be redeemed (active, not applied, not automatic, valid today).</summary>
    Public Function traerPendientes(ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE v.idpersona = @p AND v.codigo_estado = '01' AND v.flag_aplicado = 'N' AND v.flag_automatico = 'N' " &
                           "AND (v.fecha_caducidad IS NULL OR v.fecha_caducidad >= @hoy) ORDER BY v.fecha_emision, v.idvale", "@p", CInt(Val(If(IdPersona, 0))), "@hoy", Today)
    End Function

    ''' <summary>The customer's automatic vouchers (won on sales) redeemable today: issued by now, active, not applied, not expired.
    ''' Cliente is the customer's idpersona or identity number (the quick-sale screens pass either).</summary>
    Public Function traerPendientesAutomaticos(ByVal Cliente As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE (CAST(v.idpersona AS varchar(20)) = @c OR p.numero_identidad = @c) " &
                           "AND v.codigo_estado = '01' AND v.flag_aplicado = 'N' AND v.flag_automatico = 'S' AND (v.fecha_emision IS NULL OR v.fecha_emision <= @ahora) " &
                           "AND (v.fecha_caducidad IS NULL OR v.fecha_caducidad >= @hoy) ORDER BY v.fecha_caducidad, v.idvale",
                           "@c", CStr(If(Cliente, "")).Trim(), "@ahora", Now, "@hoy", Today)
    End Function

End Class
