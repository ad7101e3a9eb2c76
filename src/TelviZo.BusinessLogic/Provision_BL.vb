''' <summary>Provisions: documents payable (and receivable) registered in accounting (provision), their lines (provision_detalle)
''' and their payments (movimiento_provision), with the voucher that records each.</summary>
Public Class Provision_BL

    Private Const Campos As String = "codigo_documento, documento, idpersona, tipo_persona, fecha, vencimiento, codigo_moneda, tipo_cambio, glosa, tipo_movimiento, " &
        "valor_venta_soles, valor_venta_dolares, igv_soles, igv_dolares, no_afecto_soles, no_afecto_dolares, total_soles, total_dolares, porcentaje_igv, tiene_detraccion, " &
        "detraccion_soles, detraccion_dolares, flag_fondo_garantia, fondo_garantia_soles, fondo_garantia_dolares, anio_contable, mes_contable, libro_contable, idproyecto, " &
        "codigo_recepcion, a_pagar, a_cobrar"
    ''' <summary>
    ''' Same double use as Campos for the line columns, so the same separator and naming rule
    ''' applies.
    ''' </summary>
    Private Const CamposDetalle As String = "secuencia, cuenta, dh, glosa, cantidad, importe_soles, importe_dolares, centro_costo, partida, codigo_concepto, codigo_documento, " &
        "documento, idpersona, tipo_persona, idanexo"

    ''' <summary>Inserts the provision with its lines and voucher; returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Provision_BE, ByVal IdAuditoria As Object, ByVal BE_Vou As Voucher_BE) As Integer
        ' Audit, voucher, provision, voucher back-link, lines and reception update share one
        ' batch, confirmed only after the last of them.
        Using l As New Datos.Lote()
            ' Without a currency code, the symbol "$" gives "02" and anything else gives "01".
            If BE.Codigo_Moneda Is Nothing Then BE.Codigo_Moneda = If(BE.Moneda = "$", "02", "01")
            ' The CREACION audit builds on the given audit id, with 0 when it is null.
            BE.IdAuditoria = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CREACION")
            If BE_Vou IsNot Nothing Then
                ' An empty book takes the codigo_libro_compra app setting.
                If String.IsNullOrEmpty(BE_Vou.Codigo_Libro) Then BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compra")
                ' A date before 1753, such as an unset Date, takes the provision's date.
                If BE_Vou.Fecha.Year < 1753 Then BE_Vou.Fecha = BE.Fecha
                ' IdVoucher is reset to 0 before Voucher_BL.Grabar, whose return is kept as the
                ' provision's IdVoucher. The voucher goes first so the provision row can store its
                ' id.
                BE_Vou.IdVoucher = 0
                BE.IdVoucher = Voucher_BL.Grabar(l, BE_Vou)
                ' The accounting year, month and book follow the voucher only when it got a
                ' positive id.
                If BE.IdVoucher > 0 Then BE.Anio_Contable = BE_Vou.Anio : BE.Mes_Contable = BE_Vou.Mes : BE.Libro_Contable = BE_Vou.Codigo_Libro
            End If
            ' Codigo_Estado defaults to '01' when null, and @vencimiento is passed explicitly
            ' alongside the BE values.
            BE.IdProvision = l.Insertar("INSERT INTO provision (" & Campos & ", moneda, codigo_estado, idvoucher, idauditoria) VALUES (@" & Campos.Replace(", ", ", @") &
                                        ", @Moneda, COALESCE(@Codigo_Estado, '01'), @IdVoucher, @IdAuditoria)", Datos.DeBE(BE, "@vencimiento", BE.Vencimiento))
            ' The back link needs the provision id, so it must follow the insert.
            If BE_Vou IsNot Nothing AndAlso BE.IdVoucher > 0 Then l.Ejecutar("UPDATE voucher SET idprovision = @p WHERE idvoucher = @v", "@p", BE.IdProvision, "@v", BE.IdVoucher)
            Dim n = 0
            If BE.Detalles IsNot Nothing Then
                For Each d In BE.Detalles
                    n += 1
                    ' Lines without a sequence take their position in the list: sequences 0, 5, 0
                    ' become 1, 5, 3, and explicit values are kept.
                    If d.Secuencia = 0 Then d.Secuencia = n
                    ' @idanexo is supplied explicitly besides the line's own values, and every
                    ' line gets the new provision id.
                    l.Ejecutar("INSERT INTO provision_detalle (idprovision, " & CamposDetalle & ") VALUES (@id, @" & CamposDetalle.Replace(", ", ", @") & ")",
                               Datos.DeBE(d, "@id", BE.IdProvision, "@idanexo", d.IdAnexo))
                Next
            End If
            ' A provision made from a received document processes it (Documento_Recepcion_BL.Extorna takes this back).
            If BE.Codigo_Recepcion > 0 Then l.Ejecutar("UPDATE documentos_recepcion_cabecera SET flag_procesado = 'S', idprovision = @p, obs_procesado = @o WHERE codigo_recepcion = @r",
                                                       "@p", BE.IdProvision, "@o", If(BE.Obs_Aprobado, ""), "@r", BE.Codigo_Recepcion)
            l.Confirmar()
        End Using
        ' Returns the new id, which is also stored in BE.IdProvision.
        Return BE.IdProvision
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdProvision As Object) As Provision_BE
        ' A missing or null id becomes 0; a missing row gives an empty entity.
        Return If(Datos.Obtener(Of Provision_BE)("SELECT * FROM provision WHERE idprovision = @id", "@id", CInt(Val(If(IdProvision, 0)))), New Provision_BE)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdProvision As Object) As DataTable
        ' Account names come from the chart of accounts of the provision's year; an account absent
        ' from it gives a null name, but the line still appears.
        Return Datos.Tabla("SELECT a.*, pc.descripcion AS cuenta_nombre FROM provision_detalle a INNER JOIN provision p ON p.idprovision = a.idprovision " &
                           "LEFT JOIN plan_contable pc ON pc.cuenta = a.cuenta AND pc.anio = EXTRACT(YEAR FROM p.fecha) WHERE a.idprovision = @id ORDER BY a.secuencia",
                           "@id", CInt(Val(If(IdProvision, 0))))
    End Function

    ''' <summary>Payments of the provision (movimiento_provision).</summary>
    Public Shared Function Listar_Todos_Movimientos(ByVal IdProvision As Object) As DataTable
        ' A null id becomes 0; payments come in secuencia order.
        Return Datos.Tabla("SELECT * FROM movimiento_provision WHERE idprovision = @id ORDER BY secuencia", "@id", CInt(Val(If(IdProvision, 0))))
    End Function

    ''' <summary>
    ''' Template in which {0} is the currency suffix and {1} the condition choosing which payments
    ''' count; the sum is taken as absolute, so the sign of the payments does not matter.
    ''' </summary>
    Private Const Pagado As String = "ABS((SELECT COALESCE(SUM(y.importe_{0}), 0) FROM movimiento_provision y WHERE y.idprovision = a.idprovision AND {1}))"

    ''' <summary>Provisions of the year and month (0: any) meeting the given SQL filter (a: provision, b: its document type, c: its person),
    ''' with what was paid on account and the balance of the total (negative for a credit note, so that it offsets an invoice), the guarantee fund and the detraction, in soles and dollars.
    ''' The flags of the callers choose among the same columns, which are all given.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Filtro As String, ByVal Flag1 As Boolean, ByVal Flag2 As Boolean,
                                                 ByVal Flag3 As Boolean, Optional ByVal Flag4 As Boolean = False, Optional ByVal Flag5 As Boolean = False,
                                                 Optional ByVal Extra As Object = Nothing) As DataTable
        Dim cols As New System.Text.StringBuilder
        ' Builds the same set of columns once for soles and once for dollars.
        For Each m In {"soles", "dolares"}
            ' Net payable is the absolute total less the guarantee fund and the detraction; the
            ' detraction is not subtracted when flag_autodetraccion is 'S'. Total 1180, fund 59
            ' and detraction 118 give 1003.
            Dim total = "(ABS(a.total_" & m & ") - ABS(a.fondo_garantia_" & m & ") - CASE WHEN a.flag_autodetraccion = 'S' THEN 0 ELSE ABS(a.detraccion_" & m & ") END)"
            ' Ordinary payments are those flagged neither as detraction nor as guarantee fund; the
            ' other two sums take only their own kind.
            Dim acTotal = String.Format(Pagado, m, "COALESCE(y.es_detraccion, 'N') <> 'S' AND COALESCE(y.flag_fondo_garantia, 'N') <> 'S'")
            Dim acFg = String.Format(Pagado, m, "y.flag_fondo_garantia = 'S'")
            Dim acDet = String.Format(Pagado, m, "y.es_detraccion = 'S'")
            ' The balance takes the sign of the total: a credit note of -500 with nothing paid
            ' gives saldo_total -500, while an invoice of 500 gives 500.
            cols.Append(", " & total & " AS neto_pagar_" & m & ", " & acTotal & " AS a_cuenta_total_" & m & ", SIGN(a.total_" & m & ") * (" & total & " - " & acTotal & ") AS saldo_total_" & m &
                        ", " & acFg & " AS a_cuenta_fondo_garantia_" & m & ", ABS(a.fondo_garantia_" & m & ") - " & acFg & " AS saldo_fondo_garantia_" & m &
                        ", " & acDet & " AS a_cuenta_detraccion_" & m & ", ABS(a.detraccion_" & m & ") - " & acDet & " AS saldo_detraccion_" & m)
        Next
        ' Year or month 0 skips that test; estado reads ANULADO for state '05' and ACTIVO
        ' otherwise.
        Return Datos.Tabla("SELECT a.idprovision, a.fecha, a.fecha AS fecha_documento, a.vencimiento, a.codigo_documento, a.documento, b.abreviado || ' ' || COALESCE(a.documento, '') AS doc, COALESCE(b.flag_notacredito, 'N') AS flag_notacredito, " &
            "a.idpersona, a.tipo_persona, c.persona, c.numero_identidad, a.codigo_moneda, m.abreviado AS mon, a.tipo_cambio, COALESCE(a.glosa, '') AS glosa, a.total_soles, a.total_dolares, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.total_dolares ELSE a.total_soles END AS total, a.detraccion_soles, a.detraccion_dolares, a.fondo_garantia_soles, " &
            "a.fondo_garantia_dolares, pr.proyecto, a.idvoucher, v.idauditoria AS idauditoria_vou, v.voucher, " &
            Voucher_BL.Comprobante & " AS comprobante, " &
            "a.codigo_estado, CASE WHEN a.codigo_estado = '05' THEN 'ANULADO' ELSE 'ACTIVO' END AS estado, a.idauditoria, CAST(0 AS boolean) AS ok" & cols.ToString() &
            " FROM provision a LEFT JOIN documento b ON b.codigo_documento = a.codigo_documento LEFT JOIN persona c ON c.idpersona = a.idpersona " &
            "LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto LEFT JOIN voucher v ON v.idvoucher = a.idvoucher " &
            "WHERE (@a = 0 OR EXTRACT(YEAR FROM a.fecha) = @a) AND (@m = 0 OR EXTRACT(MONTH FROM a.fecha) = @m)" & Datos.Filtro(Filtro) & " ORDER BY a.fecha, a.idprovision",
            "@a", Anio, "@m", Mes)
    End Function

End Class
