''' <summary>Accounting vouchers (asientos): header (voucher) numbered per year, month and book, lines (voucher_detalle) with
''' the amount in soles and dollars on the debit (D) or credit (H) side. The other treasury classes record theirs through Grabar.</summary>
Public Class Voucher_BL

    Private Const Campos As String = "anio, mes, codigo_libro, fecha, glosa, tipo_cambio, codigo_moneda, moneda, flag_automatico, asiento_descuadrado, flag_asiento_venta, " &
        "flag_asiento_cobranza, flag_asiento_letraxcobrar, flag_asiento_cierre_pos, flag_asiento_adelanto, comprobante_externo, idprovision, idcompensacion, codigo_banco, " &
        "cuenta_banco, movimiento, cheque, codigo_transferencia, idtransaccion, idliquidacion"
    Private Const CamposDetalle As String = "secuencia, cuenta, glosa, fecha, codigo_documento, documento, centro_costo, dh, importe_soles, importe_dolares, moneda, " &
        "codigo_moneda, tipo_cambio, analitico, fecha_vencimiento, flag_inafecto, flag_afecto, idpersona, tipo_persona, codigo_concepto, partida, idproyecto, idanexo, " &
        "cantidad, codigo_producto"

    Public Shared Function Nuevo(ByVal BE As Voucher_BE) As Integer
        Using l As New Datos.Lote()
            BE.IdVoucher = 0
            Grabar(l, BE)
            l.Confirmar()
        End Using
        Return BE.IdVoucher
    End Function

    ''' <summary>The voucher of a credit sale: recorded as any other.</summary>
    Public Shared Function Nuevo_Credito(ByVal BE As Voucher_BE) As Integer
        Return Nuevo(BE)
    End Function

    ''' <summary>The voucher's number as the lists show it (book-month-number), over alias v.</summary>
    Friend Const Comprobante As String = "v.codigo_libro || '-' || RIGHT('0' || CAST(v.mes AS varchar(2)), 2) || '-' || RIGHT('000000' || CAST(v.voucher AS varchar(6)), 6)"

    Public Shared Function Actualiza(ByVal BE As Voucher_BE) As Boolean
        Using l As New Datos.Lote()
            Grabar(l, BE)
            l.Confirmar()
        End Using
        Return BE.IdVoucher > 0
    End Function

    ''' <summary>Inserts the voucher (IdVoucher 0, numbered next in its year, month and book) or rewrites it with its lines;
    ''' marks it unbalanced when debits and credits differ; sets and returns BE.IdVoucher. Nothing or a voucher without
    ''' lines records nothing and returns 0.</summary>
    Friend Shared Function Grabar(ByVal l As Datos.Lote, ByVal BE As Voucher_BE) As Integer
        If BE Is Nothing OrElse BE.Detalles Is Nothing OrElse BE.Detalles.Count = 0 Then Return 0
        If BE.Anio = 0 AndAlso BE.Fecha.Year > 1 Then BE.Anio = BE.Fecha.Year : BE.Mes = BE.Fecha.Month
        Dim ds As Decimal = 0, dd As Decimal = 0
        For Each d In BE.Detalles
            ds += If(d.DH = "H", -d.Importe_Soles, d.Importe_Soles)
            dd += If(d.DH = "H", -d.Importe_Dolares, d.Importe_Dolares)
        Next
        BE.Asiento_Descuadrado = If(ds <> 0 OrElse dd <> 0, "S", "N")
        If BE.IdVoucher > 0 Then
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            l.Ejecutar("UPDATE voucher SET " & String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                       ", idauditoria = @IdAuditoria WHERE idvoucher = @IdVoucher", Datos.DeBE(BE))
            l.Ejecutar("DELETE FROM voucher_detalle WHERE idvoucher = @id", "@id", BE.IdVoucher)
        Else
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            BE.Voucher = CInt(l.Escalar("SELECT COALESCE(MAX(voucher), 0) + 1 FROM voucher WHERE anio = @a AND mes = @m AND codigo_libro = @l",
                                        "@a", BE.Anio, "@m", BE.Mes, "@l", BE.Codigo_Libro))
            BE.IdVoucher = l.Insertar("INSERT INTO voucher (" & Campos & ", voucher, codigo_estado, idauditoria) VALUES (@" & Campos.Replace(", ", ", @") &
                                      ", @Voucher, '01', @IdAuditoria)", Datos.DeBE(BE))
        End If
        Dim n = 0
        For Each d In BE.Detalles
            n += 1
            If d.Secuencia = 0 Then d.Secuencia = n
            If d.Fecha.Year < 1753 Then d.Fecha = BE.Fecha
            l.Ejecutar("INSERT INTO voucher_detalle (idvoucher, secuencia_origen, " & CamposDetalle & ") VALUES (@id, @Secuencia, @" & CamposDetalle.Replace(", ", ", @") & ")",
                       Datos.DeBE(d, "@id", BE.IdVoucher, "@analitico", If(d.Analitico, "")))
        Next
        Return BE.IdVoucher
    End Function

    ''' <summary>Deletes the voucher and its lines (when a document that recorded it is deleted).</summary>
    Friend Shared Sub Borrar(ByVal l As Datos.Lote, ByVal IdVoucher As Object)
        Dim id = CInt(Val(If(IdVoucher, 0)))
        If id <= 0 Then Return
        l.Ejecutar("DELETE FROM voucher_detalle WHERE idvoucher = @id", "@id", id)
        l.Ejecutar("DELETE FROM voucher WHERE idvoucher = @id", "@id", id)
    End Sub

    Public Shared Function Obtener_Cabecera(ByVal IdVoucher As Object) As Voucher_BE
        Return If(Datos.Obtener(Of Voucher_BE)("SELECT * FROM voucher WHERE idvoucher = @id", "@id", CInt(Val(If(IdVoucher, 0)))), New Voucher_BE)
    End Function

    Public Shared Function Obtener_IdAuditoria(ByVal IdVoucher As Object) As Integer
        Return CInt(Val(If(Datos.Escalar("SELECT idauditoria FROM voucher WHERE idvoucher = @id", "@id", CInt(Val(If(IdVoucher, 0)))), 0)))
    End Function

    ''' <summary>The voucher's number within its book and month (the callers format it); 0 when there is none.</summary>
    Public Shared Function Obtener_Voucher(ByVal IdVoucher As Object) As Integer
        Return CInt(If(Datos.Escalar("SELECT voucher FROM voucher WHERE idvoucher = @id", "@id", CInt(Val(If(IdVoucher, 0)))), 0))
    End Function

    ''' <summary>Vouchers of the month and book with their debit, credit and balance totals.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Object, ByVal Mes As Object, ByVal Codigo_Libro As Object) As DataTable
        Return Datos.Tabla("SELECT a.idvoucher, a.anio, a.mes, a.codigo_libro, a.voucher, a.fecha, a.glosa, a.tipo_cambio, a.moneda AS mon, a.codigo_moneda, a.anulado, " &
            "a.flag_automatico, a.asiento_descuadrado, a.codigo_estado, CASE WHEN a.anulado = 'S' THEN 'ANULADO' ELSE 'ACTIVO' END AS estado, a.idauditoria, " &
            "t.debe_soles, t.haber_soles, t.debe_soles - t.haber_soles AS saldo_soles, t.debe_dolares, t.haber_dolares, t.debe_dolares - t.haber_dolares AS saldo_dolares " &
            "FROM voucher a CROSS JOIN LATERAL (SELECT COALESCE(SUM(CASE WHEN d.dh = 'D' THEN d.importe_soles END), 0) AS debe_soles, " &
            "COALESCE(SUM(CASE WHEN d.dh = 'H' THEN d.importe_soles END), 0) AS haber_soles, COALESCE(SUM(CASE WHEN d.dh = 'D' THEN d.importe_dolares END), 0) AS debe_dolares, " &
            "COALESCE(SUM(CASE WHEN d.dh = 'H' THEN d.importe_dolares END), 0) AS haber_dolares FROM voucher_detalle d WHERE d.idvoucher = a.idvoucher) t WHERE a.anio = @a AND a.mes = @m AND (a.codigo_libro = @l OR COALESCE(@l, '') = '') ORDER BY a.voucher",
            "@a", CInt(Val(If(Anio, 0))), "@m", CInt(Val(If(Mes, 0))), "@l", If(Codigo_Libro Is Nothing, "", CStr(Codigo_Libro)))
    End Function

    ''' <summary>Lines of the voucher (a) with the names of account, person, project and annex, debit/credit split and
    ''' running balance columns; Filtro is given SQL over a.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdVoucher As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idvoucher, a.secuencia, a.cuenta, c.descripcion AS cuenta_nombre, a.partida, a.codigo_concepto, a.tipo_persona, a.idpersona, " &
            "p.persona, a.glosa, a.codigo_documento, a.documento, d.abreviado AS tipo_doc, tp.descripcion AS tipo_per, a.centro_costo, a.dh, a.analitico, a.fecha, " &
            "a.fecha_vencimiento, a.idproyecto, pr.proyecto, a.flag_inafecto, a.flag_afecto, a.tipo_cambio, a.codigo_moneda, a.moneda AS mon, a.importe_soles, " &
            "a.importe_dolares, CASE WHEN a.codigo_moneda = '02' THEN a.importe_dolares ELSE a.importe_soles END AS importe, a.idanexo, '' AS anexo, " &
            "CASE WHEN a.dh = 'D' THEN a.importe_soles ELSE 0 END AS debe_soles, CASE WHEN a.dh = 'H' THEN a.importe_soles ELSE 0 END AS haber_soles, " &
            "CASE WHEN a.dh = 'D' THEN a.importe_dolares ELSE 0 END AS debe_dolares, CASE WHEN a.dh = 'H' THEN a.importe_dolares ELSE 0 END AS haber_dolares, " &
            "CASE WHEN a.dh = 'D' THEN a.importe_soles ELSE -a.importe_soles END AS saldo_soles, CASE WHEN a.dh = 'D' THEN a.importe_dolares ELSE -a.importe_dolares END AS saldo_dolares " &
            "FROM voucher_detalle a INNER JOIN voucher v ON v.idvoucher = a.idvoucher " &
            "LEFT JOIN plan_contable c ON c.cuenta = a.cuenta AND c.anio = v.anio LEFT JOIN persona p ON p.idpersona = a.idpersona " &
            "LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento LEFT JOIN tipo_persona tp ON tp.tipo_persona = a.tipo_persona " &
            "LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto WHERE a.idvoucher = @id" & Datos.Filtro(Filtro) & " ORDER BY a.secuencia",
            "@id", CInt(Val(If(IdVoucher, 0))))
    End Function

    ''' <summary>Annuls the voucher (anulado S, estado 05) and keeps the audit trail.</summary>
    Public Shared Function Anula(ByVal IdVoucher As Object, ByVal IdAuditoria As Object) As Boolean
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        Return Datos.Ejecutar("UPDATE voucher SET anulado = 'S', codigo_estado = '05', idauditoria = @aud WHERE idvoucher = @id",
                              "@aud", aud, "@id", CInt(Val(If(IdVoucher, 0)))) > 0
    End Function

    ''' <summary>Balance in soles of the account (credits less debits) for the person with that identity number in the year:
    ''' what is left of the advances (anticipos) the person gave.</summary>
    Public Shared Function buscarSaldoAnticipo(ByVal Anio As Object, ByVal Cuenta As String, ByVal Numero_Identidad As Object) As Decimal
        Return CDec(If(Datos.Escalar("SELECT SUM(CASE WHEN d.dh = 'H' THEN d.importe_soles ELSE -d.importe_soles END) FROM voucher_detalle d " &
            "INNER JOIN voucher v ON v.idvoucher = d.idvoucher INNER JOIN persona p ON p.idpersona = d.idpersona " &
            "WHERE v.anio = @a AND COALESCE(v.anulado, 'N') <> 'S' AND d.cuenta LIKE @c AND p.numero_identidad = @n",
            "@a", CInt(Val(If(Anio, 0))), "@c", Cuenta & "%", "@n", CStr(If(Numero_Identidad, ""))), 0D))
    End Function

End Class
