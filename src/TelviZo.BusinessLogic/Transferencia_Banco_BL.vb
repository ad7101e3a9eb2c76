''' <summary>Transfers between two bank accounts (transferencia_banco): an egreso on the origin account and an ingreso on the
''' destination one (movimiento_cuenta_banco, codigo_tranferencia), recorded by one voucher (book codigo_libro_transferencia).</summary>
Public Class Transferencia_Banco_BL

    Private Const Campos As String = "fecha, tipo_cambio, codigo_banco_origen, cuenta_banco_origen, codigo_banco_destino, cuenta_banco_destino, codigo_moneda, glosa, " &
        "codigo_documento, documento, importe, importe_destino, codigo_moneda_destino"

    ''' <summary>
    ''' Everything runs in one Lote and is confirmed only after the header, voucher and movements
    ''' are written. The order matters: the audit id goes into the INSERT, and the new transfer code
    ''' is needed by Grabar.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Transferencia_Banco_BE, ByVal BE_I As Movimiento_Cuenta_Banco_BE, ByVal BE_E As Movimiento_Cuenta_Banco_BE, ByVal BE_Vou As Voucher_BE) As Integer
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' Replace turns "fecha, tipo_cambio, …" into "fecha, @tipo_cambio, …", and the literal
            ' "@" covers the first column. This holds only while every separator in Campos is
            ' exactly ", ".
            BE.Codigo_Transferencia = l.Insertar("INSERT INTO transferencia_banco (" & Campos & ", idauditoria) VALUES (@" & Campos.Replace(", ", ", @") & ", @IdAuditoria)", Datos.DeBE(BE))
            Grabar(l, BE, BE_I, BE_E, BE_Vou, True)
            l.Confirmar()
        End Using
        Return BE.Codigo_Transferencia
    End Function

    ''' <summary>
    ''' Returns True whenever no exception is raised, even if no transfer row matched the code.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Transferencia_Banco_BE, ByVal BE_I As Movimiento_Cuenta_Banco_BE, ByVal BE_E As Movimiento_Cuenta_Banco_BE, ByVal BE_Vou As Voucher_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' Splits Campos on commas and trims each piece to build "fecha = @fecha, tipo_cambio =
            ' @tipo_cambio, …".
            l.Ejecutar("UPDATE transferencia_banco SET " & String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                       ", idauditoria = @IdAuditoria WHERE codigo_transferencia = @Codigo_Transferencia", Datos.DeBE(BE))
            ' The old movements are replaced by the new ones.
            l.Ejecutar("DELETE FROM movimiento_cuenta_banco_detalle WHERE EXISTS (SELECT 1 FROM movimiento_cuenta_banco m WHERE m.codigo_banco = movimiento_cuenta_banco_detalle.codigo_banco AND m.cuenta_banco = movimiento_cuenta_banco_detalle.cuenta_banco " &
                       "AND m.movimiento = movimiento_cuenta_banco_detalle.movimiento AND m.codigo_tranferencia = @t)", "@t", BE.Codigo_Transferencia)
            ' Runs after the detail delete above, because that delete finds its rows through these
            ' movements; once the movements are gone, its EXISTS matches nothing.
            l.Ejecutar("DELETE FROM movimiento_cuenta_banco WHERE codigo_tranferencia = @t", "@t", BE.Codigo_Transferencia)
            ' Nuevo = False keeps BE.IdVoucher, so the existing voucher is written again instead
            ' of a new one being created.
            Grabar(l, BE, BE_I, BE_E, BE_Vou, False)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The voucher is written first so its id can be stamped on both movements and on the transfer.
    ''' </summary>
    Private Shared Sub Grabar(ByVal l As Datos.Lote, ByVal BE As Transferencia_Banco_BE, ByVal BE_I As Movimiento_Cuenta_Banco_BE, ByVal BE_E As Movimiento_Cuenta_Banco_BE,
                              ByVal BE_Vou As Voucher_BE, ByVal Nuevo As Boolean)
        If BE_Vou IsNot Nothing Then
            ' An empty book code falls back to the configured transfer book.
            If String.IsNullOrEmpty(BE_Vou.Codigo_Libro) Then BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_transferencia")
            ' A year below 1753 (an unset Date is year 1) is treated as no date, and the
            ' transfer's date is used.
            If BE_Vou.Fecha.Year < 1753 Then BE_Vou.Fecha = BE.Fecha
            BE_Vou.Codigo_Transferencia = BE.Codigo_Transferencia
            BE_Vou.IdVoucher = If(Nuevo, 0, BE.IdVoucher)
            Dim idv = Voucher_BL.Grabar(l, BE_Vou)
            ' Only a positive id replaces BE.IdVoucher; otherwise the id the transfer already
            ' carried stays.
            If idv > 0 Then BE.IdVoucher = idv
        End If
        ' Egreso first, then ingreso; a Nothing movement is skipped.
        For Each m In New Movimiento_Cuenta_Banco_BE() {BE_E, BE_I}
            If m Is Nothing Then Continue For
            m.Codigo_Tranferencia = BE.Codigo_Transferencia
            m.IdVoucher = BE.IdVoucher
            ' Each movement's reference is the other side of the transfer: the egreso points at
            ' the destination account, the ingreso at the origin.
            If m.Codigo_Banco_Ref Is Nothing Then
                m.Codigo_Banco_Ref = If(m Is BE_E, BE.Codigo_Banco_Destino, BE.Codigo_Banco_Origen)
                m.Cuenta_Banco_Ref = If(m Is BE_E, BE.Cuenta_Banco_Destino, BE.Cuenta_Banco_Origen)
            End If
            Movimiento_Cuenta_Banco_BL.Grabar(l, m, Nothing, True)
            ' Re-stamps the movement by its key after it is saved. The flag follows the id:
            ' IdVoucher 0 gives 'N', and any positive id gives 'S'.
            l.Ejecutar("UPDATE movimiento_cuenta_banco SET idvoucher = @v, flag_contabilizado = CASE WHEN @v > 0 THEN 'S' ELSE 'N' END WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m",
                       "@v", BE.IdVoucher, "@b", m.Codigo_Banco, "@c", m.Cuenta_Banco, "@m", m.Movimiento)
        Next
        ' Runs even when BE_Vou is Nothing, so the header flag reflects whatever IdVoucher the
        ' entity carries.
        l.Ejecutar("UPDATE transferencia_banco SET idvoucher = @v, flag_contabilizado = CASE WHEN @v > 0 THEN 'S' ELSE 'N' END WHERE codigo_transferencia = @t",
                   "@v", BE.IdVoucher, "@t", BE.Codigo_Transferencia)
    End Sub

    ''' <summary>
    ''' Val tolerates null and text, so Nothing becomes 0 and "12abc" becomes 12. A missing row
    ''' yields an empty entity with code 0, which callers test, as Contabiliza does.
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Transferencia As Object) As Transferencia_Banco_BE
        Return If(Datos.Obtener(Of Transferencia_Banco_BE)("SELECT * FROM transferencia_banco WHERE codigo_transferencia = @t", "@t", CInt(Val(If(Codigo_Transferencia, 0)))),
                  New Transferencia_Banco_BE)
    End Function

    ''' <summary>Transfers of the month with origin and destination accounts, the egreso's movement and cheque and the voucher's number.</summary>
    Public Shared Function Listar_Todos(ByVal Anio As Object, ByVal Mes As Object) As DataTable
        ' A month of 0 (or Nothing) lists the whole year. The LEFT JOINs keep transfers without
        ' accounts, an egreso movement or a voucher.
        Return Datos.Tabla("SELECT a.codigo_transferencia, a.fecha, a.tipo_cambio, a.glosa, a.importe, a.importe_destino, a.codigo_moneda, a.codigo_moneda_destino, " &
            "a.codigo_banco_origen || ' - ' || a.cuenta_banco_origen || ' ' || COALESCE(o.descripcion, '') AS origen, " &
            "a.codigo_banco_destino || ' - ' || a.cuenta_banco_destino || ' ' || COALESCE(d.descripcion, '') AS destino, e.movimiento, e.cheque, e.descripcion AS concepto, " &
            "a.idvoucher, v.voucher, v.idauditoria AS idauditoria_vou, " & Voucher_BL.Comprobante & " AS comprobante, " &
            "a.codigo_estado, a.idauditoria FROM transferencia_banco a LEFT JOIN cuenta_banco o ON o.codigo_banco = a.codigo_banco_origen AND o.cuenta_banco = a.cuenta_banco_origen " &
            "LEFT JOIN cuenta_banco d ON d.codigo_banco = a.codigo_banco_destino AND d.cuenta_banco = a.cuenta_banco_destino " &
            "LEFT JOIN movimiento_cuenta_banco e ON e.codigo_tranferencia = a.codigo_transferencia AND e.ingreso_egreso = 'E' LEFT JOIN voucher v ON v.idvoucher = a.idvoucher " &
            "WHERE EXTRACT(YEAR FROM a.fecha) = @a AND (@m = 0 OR EXTRACT(MONTH FROM a.fecha) = @m) ORDER BY a.fecha, a.codigo_transferencia",
            "@a", CInt(Val(If(Anio, 0))), "@m", CInt(Val(If(Mes, 0))))
    End Function

    ''' <summary>Records (or records again) the voucher of the transfer from what is stored: the destination account's ledger
    ''' account on the debit side for importe_destino, the origin's on the credit side for importe, in book codigo_libro_transferencia;
    ''' ties it to the transfer and its two movements.</summary>
    Public Shared Function Contabiliza(ByVal Codigo_Transferencia As Object, ByVal IdAuditoria As Object) As Boolean
        Dim BE = Obtener(Codigo_Transferencia)
        ' A transfer not found (code 0) is reported as False before anything is written.
        If BE.Codigo_Transferencia = 0 Then Return False
        Dim Vou As New Voucher_BE
        Vou.IdVoucher = BE.IdVoucher
        ' Carries the existing voucher's audit id so rewriting the voucher keeps its trail.
        Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(BE.IdVoucher)
        Vou.Anio = BE.Fecha.Year
        Vou.Mes = BE.Fecha.Month
        Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_transferencia")
        Vou.Fecha = BE.Fecha
        Vou.Glosa = BE.Glosa
        Vou.Tipo_Cambio = BE.Tipo_Cambio
        Vou.Flag_Automatico = "S"
        Vou.Codigo_Moneda = BE.Codigo_Moneda
        ' Currency "01" maps to "S"; every other code maps to "$".
        Vou.Moneda = If(BE.Codigo_Moneda = "01", "S", "$")
        Vou.Codigo_Transferencia = BE.Codigo_Transferencia
        ' Debit the destination for importe_destino in its currency, and credit the origin for
        ' importe in its own currency.
        Vou.Detalles = New List(Of Voucher_BE.DetalleBE) From {
            Linea(BE, 1, BE.Codigo_Banco_Destino, BE.Cuenta_Banco_Destino, "D", BE.Importe_Destino, BE.Codigo_Moneda_Destino),
            Linea(BE, 2, BE.Codigo_Banco_Origen, BE.Cuenta_Banco_Origen, "H", BE.Importe, BE.Codigo_Moneda)}
        Using l As New Datos.Lote()
            Dim idv = Voucher_BL.Grabar(l, Vou)
            ' Leaves the Lote without Confirmar, so the transfer and movements are not marked.
            If idv = 0 Then Return False
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CONTABILIZACION")
            ' voucher_contable is read by subquery from the voucher row just written in this same
            ' Lote.
            l.Ejecutar("UPDATE transferencia_banco SET idvoucher = @v, flag_contabilizado = 'S', anio_contable = @a, mes_contable = @m, libro_contable = @lib, " &
                       "voucher_contable = (SELECT voucher FROM voucher WHERE idvoucher = @v), idauditoria = @aud WHERE codigo_transferencia = @t",
                       "@v", idv, "@a", Vou.Anio, "@m", Vou.Mes, "@lib", Vou.Codigo_Libro, "@aud", aud, "@t", BE.Codigo_Transferencia)
            ' Marks every movement of the transfer, both the ingreso and the egreso.
            l.Ejecutar("UPDATE movimiento_cuenta_banco SET idvoucher = @v, flag_contabilizado = 'S' WHERE codigo_tranferencia = @t", "@v", idv, "@t", BE.Codigo_Transferencia)
            l.Confirmar()
            Return True
        End Using
    End Function

    ''' <summary>
    ''' Builds one voucher line. The ledger account comes from the bank account for the transfer's
    ''' year, and amounts are kept in both soles and dollars.
    ''' </summary>
    Private Shared Function Linea(ByVal BE As Transferencia_Banco_BE, ByVal Secuencia As Integer, ByVal Banco As String, ByVal Cuenta As String, ByVal DH As String,
                                  ByVal Importe As Decimal, ByVal Moneda As String) As Voucher_BE.DetalleBE
        Dim d As New Voucher_BE.DetalleBE
        d.Secuencia = Secuencia
        d.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(Banco, Cuenta, BE.Fecha.Year)
        d.Glosa = BE.Glosa
        d.Codigo_Documento = BE.Codigo_Documento
        d.Documento = BE.Documento
        d.Centro_Costo = ""
        d.DH = DH
        d.Analitico = ""
        d.Fecha = BE.Fecha
        d.Flag_Inafecto = "S"
        d.Flag_Afecto = "N"
        d.Tipo_Cambio = BE.Tipo_Cambio
        d.Codigo_Moneda = Moneda
        d.Moneda = If(Moneda = "01", "S", "$")
        ' In soles, 350 at a rate of 3.5 gives 350.00 soles and 100.00 dollars. In dollars, 100 at
        ' 3.5 gives 350.00 soles and 100.00 dollars. A rate of 0 yields 0 dollars instead of
        ' dividing by zero.
        If Moneda = "01" Then
            d.Importe_Soles = Math.Round(Importe, 2)
            d.Importe_Dolares = If(BE.Tipo_Cambio = 0, 0, Math.Round(Importe / BE.Tipo_Cambio, 2))
        Else
            d.Importe_Soles = Math.Round(Importe * BE.Tipo_Cambio, 2)
            d.Importe_Dolares = Math.Round(Importe, 2)
        End If
        Return d
    End Function

    ''' <summary>Moves the transfer, its two movements and its voucher to another date, noting the reason in the audit trails.</summary>
    Public Shared Function Cambio_Periodo(ByVal Codigo_Transferencia As Object, ByVal IdAuditoria As Object, ByVal Fecha As Object, ByVal Obs As Object) As Boolean
        Using l As New Datos.Lote()
            ' CDate throws if Fecha is not a date, and nothing in the Lote is confirmed in that
            ' case.
            Dim f = CDate(Fecha), t = CInt(Val(If(Codigo_Transferencia, 0)))
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CAMBIO DE PERIODO", CStr(If(Obs, "")))
            ' n is the count of transfer rows changed and becomes the result; the movement and
            ' voucher updates do not affect it.
            Dim n = l.Ejecutar("UPDATE transferencia_banco SET fecha = @f, anio_contable = @a, mes_contable = @m, idauditoria = @aud WHERE codigo_transferencia = @t",
                               "@f", f, "@a", f.Year, "@m", f.Month, "@aud", aud, "@t", t)
            l.Ejecutar("UPDATE movimiento_cuenta_banco SET fecha = @f, anio_contable = @a, mes_contable = @m WHERE codigo_tranferencia = @t", "@f", f, "@a", f.Year, "@m", f.Month, "@t", t)
            ' The INNER JOIN returns no row when the transfer has no voucher, and the voucher step
            ' is then skipped.
            Dim v = l.Tabla("SELECT v.idvoucher, v.idauditoria FROM transferencia_banco a INNER JOIN voucher v ON v.idvoucher = a.idvoucher WHERE a.codigo_transferencia = @t", "@t", t)
            If v.Rows.Count > 0 Then Movimiento_Cuenta_Banco_BL.CambiarPeriodoVoucher(l, v.Rows(0)("idvoucher"), v.Rows(0)("idauditoria"), f, Obs)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Deletes the transfer, its two movements and its voucher.</summary>
    Public Shared Function Elimina(ByVal Codigo_Transferencia As Object, ByVal IdVoucher As Object) As Boolean
        ' Details go before their movements (their delete finds rows through them), and the
        ' transfer row follows.
        Using l As New Datos.Lote()
            Dim t = CInt(Val(If(Codigo_Transferencia, 0)))
            l.Ejecutar("DELETE FROM movimiento_cuenta_banco_detalle WHERE EXISTS (SELECT 1 FROM movimiento_cuenta_banco m WHERE m.codigo_banco = movimiento_cuenta_banco_detalle.codigo_banco AND m.cuenta_banco = movimiento_cuenta_banco_detalle.cuenta_banco " &
                       "AND m.movimiento = movimiento_cuenta_banco_detalle.movimiento AND m.codigo_tranferencia = @t)", "@t", t)
            l.Ejecutar("DELETE FROM movimiento_cuenta_banco WHERE codigo_tranferencia = @t", "@t", t)
            Dim n = l.Ejecutar("DELETE FROM transferencia_banco WHERE codigo_transferencia = @t", "@t", t)
            ' The voucher removed is the one the caller passes, not one read from the transfer
            ' row.
            Voucher_BL.Borrar(l, IdVoucher)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
