''' <summary>Bank and cash movements (movimiento_cuenta_banco: I ingreso, E egreso) numbered per account, their accounting lines
''' (movimiento_cuenta_banco_detalle) and the voucher that records each (book codigo_libro_ingreso / codigo_libro_egreso).</summary>
Public Class Movimiento_Cuenta_Banco_BL

    Private Const Campos As String = "fecha, secuencia, cheque, codigo_moneda, ingreso_egreso, descripcion, tipo_cambio, importe, codigo_concepto_movimiento, " &
        "codigo_documento, documento, cuenta, codigo_tranferencia, codigo_banco_ref, cuenta_banco_ref, automatico, responsable, fecha_documento_caja, " &
        "codigo_liquidacion, secuencia_liquidacion, idprovision, codigo_transaccion, codigo_guia_almacen, flag_inicial, idpersona, tipo_persona, idproyecto"
    Private Const CamposDetalle As String = "secuencia, cuenta, codigo_moneda, importe, importe_soles, importe_dolares, dh, glosa, analitico_contable, codigo_documento, " &
        "documento, fecha_emision, fecha_vence, centro_costo, idpersona, tipo_persona, codigo_concepto, partida, idanexo, idtransaccion"

    ''' <summary>Records the movement (numbered next in its account), its lines and its voucher; returns the movement's number.</summary>
    Public Shared Function Nuevo(ByVal BE As Movimiento_Cuenta_Banco_BE, ByVal BE_Vou As Voucher_BE, Optional ByVal BE_Cheques As Object = Nothing) As Integer
        ' Grabar and Confirmar run on the same Lote, so the number, voucher, header and lines are
        ' written inside one unit, and Confirmar is reached only if every earlier step returns.
        Using l As New Datos.Lote()
            Grabar(l, BE, BE_Vou, True)
            l.Confirmar()
        End Using
        ' Grabar stores the newly computed number on BE, so the caller's object and the return
        ' value carry the same number.
        Return BE.Movimiento
    End Function

    Public Shared Function Actualiza(ByVal BE As Movimiento_Cuenta_Banco_BE, ByVal BE_Vou As Voucher_BE) As Boolean
        Using l As New Datos.Lote()
            Grabar(l, BE, BE_Vou, False)
            l.Confirmar()
        End Using
        ' Returns True whenever the Using block finishes; nothing here produces False.
        Return True
    End Function

    ''' <summary>Writes the movement in the open transaction (a new number when Nuevo), with its lines and voucher.</summary>
    Friend Shared Sub Grabar(ByVal l As Datos.Lote, ByVal BE As Movimiento_Cuenta_Banco_BE, ByVal BE_Vou As Voucher_BE, ByVal Nuevo As Boolean)
        ' A zero header amount is filled from the lines whatever their dh; for example, lines of
        ' 100 and 50 give an amount of 150. A nonzero amount is kept as given.
        If BE.Importe = 0 AndAlso BE.Detalles IsNot Nothing Then
            For Each d In BE.Detalles : BE.Importe += d.Importe : Next
        End If
        If BE_Vou IsNot Nothing Then
            ' The book is only defaulted when empty: "E" takes codigo_libro_egreso, and any other
            ' value, "I" included, takes codigo_libro_ingreso from the application settings.
            If String.IsNullOrEmpty(BE_Vou.Codigo_Libro) Then BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings(If(BE.Ingreso_Egreso = "E", "codigo_libro_egreso", "codigo_libro_ingreso"))
            ' A year below 1753 means the date was never set, as with an unassigned Date, so the
            ' voucher takes the movement's date.
            If BE_Vou.Fecha.Year < 1753 Then BE_Vou.Fecha = BE.Fecha
            BE_Vou.IdVoucher = BE.IdVoucher
            BE_Vou.Codigo_Banco = BE.Codigo_Banco : BE_Vou.Cuenta_Banco = BE.Cuenta_Banco
        End If
        If Nuevo Then
            ' The number is the highest one in this bank and account plus one, or 1 when the
            ' account has none; for example, an account holding 1 to 7 gets 8. It is read on the
            ' same Lote that then inserts the row.
            BE.Movimiento = CInt(l.Escalar("SELECT COALESCE(MAX(movimiento), 0) + 1 FROM movimiento_cuenta_banco WHERE codigo_banco = @b AND cuenta_banco = @c",
                                           "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco))
            If BE_Vou IsNot Nothing Then BE_Vou.Movimiento = BE.Movimiento
            ' The voucher is saved before the header so its id can go into the INSERT. The call is
            ' made even when BE_Vou is Nothing, and its result becomes IdVoucher either way.
            BE.IdVoucher = Voucher_BL.Grabar(l, BE_Vou)
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' Column and parameter lists come from Campos: the Replace turns "fecha, secuencia"
            ' into "@fecha, @secuencia". flag_contabilizado is "S" only when a voucher id above 0
            ' came back; year, month and book are 0, 0 and Nothing without a voucher.
            l.Ejecutar("INSERT INTO movimiento_cuenta_banco (codigo_banco, cuenta_banco, movimiento, " & Campos & ", idvoucher, flag_contabilizado, anio_contable, mes_contable, " &
                       "libro_contable, idauditoria) VALUES (@Codigo_Banco, @Cuenta_Banco, @Movimiento, @" & Campos.Replace(", ", ", @") & ", @IdVoucher, @cont, @anio, @mes, @libro, @IdAuditoria)",
                       Datos.DeBE(BE, "@cont", If(BE.IdVoucher > 0, "S", "N"), "@anio", If(BE_Vou Is Nothing, 0, BE_Vou.Anio), "@mes", If(BE_Vou Is Nothing, 0, BE_Vou.Mes),
                                  "@libro", If(BE_Vou Is Nothing, Nothing, BE_Vou.Codigo_Libro)))
        Else
            If BE_Vou IsNot Nothing Then BE_Vou.Movimiento = BE.Movimiento
            Dim idv = Voucher_BL.Grabar(l, BE_Vou)
            ' A result of 0 or less keeps the id the movement already had, rather than detaching
            ' it from its voucher.
            If idv > 0 Then BE.IdVoucher = idv
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' The SET list splits Campos on commas and trims each name, giving "fecha = @fecha,
            ' secuencia = @secuencia, …". The key columns are not changed, and unlike the insert,
            ' anio_contable, mes_contable and libro_contable are left as they were. The flag is
            ' derived in SQL from @IdVoucher.
            l.Ejecutar("UPDATE movimiento_cuenta_banco SET " & String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                       ", idvoucher = @IdVoucher, flag_contabilizado = CASE WHEN @IdVoucher > 0 THEN 'S' ELSE 'N' END, idauditoria = @IdAuditoria " &
                       "WHERE codigo_banco = @Codigo_Banco AND cuenta_banco = @Cuenta_Banco AND movimiento = @Movimiento", Datos.DeBE(BE))
        End If
        ' Nothing leaves the stored lines as they are, while an empty list deletes them all and
        ' inserts none.
        If BE.Detalles Is Nothing Then Return
        ' Lines are replaced as a whole, delete then insert, so the new set is the only one stored
        ' for this movement.
        l.Ejecutar("DELETE FROM movimiento_cuenta_banco_detalle WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m", "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco, "@m", BE.Movimiento)
        Dim n = 0
        For Each d In BE.Detalles
            n += 1
            ' A zero sequence takes the line's 1-based position, and a nonzero one is kept; for
            ' example, lines with 0, 0 and 5 get 1, 2 and 5.
            If d.Secuencia = 0 Then d.Secuencia = n
            ' idtransaccion is passed from the header's Idtransaccion, so every line gets the
            ' header's value.
            l.Ejecutar("INSERT INTO movimiento_cuenta_banco_detalle (codigo_banco, cuenta_banco, movimiento, " & CamposDetalle & ") VALUES (@b, @c, @m, @" &
                       CamposDetalle.Replace(", ", ", @") & ")", Datos.DeBE(d, "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco, "@m", BE.Movimiento, "@idtransaccion", BE.Idtransaccion))
        Next
    End Sub

    Public Shared Function Obtener_Cabecera(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Movimiento As Object) As Movimiento_Cuenta_Banco_BE
        ' Nothing arguments become "" and 0, and Val turns non-numeric text into 0. When Obtener
        ' yields Nothing, a new empty object is returned instead.
        Return If(Datos.Obtener(Of Movimiento_Cuenta_Banco_BE)("SELECT * FROM movimiento_cuenta_banco WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m",
            "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@m", CInt(Val(If(Movimiento, 0)))), New Movimiento_Cuenta_Banco_BE)
    End Function

    ''' <summary>Lines of the movement with the names of account, person and document type (codigo/descripcion: the account).</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Movimiento As Object) As DataTable
        ' The account name is looked up in the chart of accounts for the year of the movement's
        ' date. tipo is always 'C' and anexo always empty.
        Return Datos.Tabla("SELECT a.*, a.cuenta AS codigo, c.descripcion, 'C' AS tipo, p.persona, d.abreviado AS doc, '' AS anexo FROM movimiento_cuenta_banco_detalle a " &
            "INNER JOIN movimiento_cuenta_banco m ON m.codigo_banco = a.codigo_banco AND m.cuenta_banco = a.cuenta_banco AND m.movimiento = a.movimiento " &
            "LEFT JOIN plan_contable c ON c.cuenta = a.cuenta AND c.anio = EXTRACT(YEAR FROM m.fecha) LEFT JOIN persona p ON p.idpersona = a.idpersona " &
            "LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento WHERE a.codigo_banco = @b AND a.cuenta_banco = @c AND a.movimiento = @m ORDER BY a.secuencia",
            "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@m", CInt(Val(If(Movimiento, 0))))
    End Function

    ''' <summary>Movements of the account between the dates (or, when Anio is given, of that year and month), of the kind (I/E, "" both),
    ''' meeting the given SQL filter, with ingreso/egreso split, the balance after each movement (from the balance before the start) as campo_calculado
    ''' and the voucher's number as comprobante.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Anio As Object, ByVal Mes As Object, ByVal Codigo_Banco As Object,
                                                 ByVal Cuenta_Banco As Object, ByVal Ingreso_Egreso As Object, ByVal Filtro As String) As DataTable
        ' Date mode is used when Anio is missing, zero or not numeric; otherwise the year and
        ' month decide and the dates are ignored.
        Dim porFecha = CInt(Val(If(Anio, 0))) = 0
        Return Datos.Tabla("SELECT a.codigo_banco, a.cuenta_banco, a.movimiento, a.fecha, a.secuencia, a.cheque, a.codigo_moneda, a.ingreso_egreso, a.descripcion, a.tipo_cambio, " &
            "a.importe, CASE WHEN a.ingreso_egreso = 'I' THEN a.importe ELSE 0 END AS ingreso, CASE WHEN a.ingreso_egreso = 'E' THEN a.importe ELSE 0 END AS egreso, " &
            "COALESCE((SELECT SUM(CASE WHEN x.ingreso_egreso = 'I' THEN x.importe ELSE -x.importe END) FROM movimiento_cuenta_banco x WHERE x.codigo_banco = @b AND x.cuenta_banco = @c AND (x.ingreso_egreso = @ie OR COALESCE(@ie, '') = '') AND x.fecha < @ini), 0) + " &
            "SUM(CASE WHEN a.ingreso_egreso = 'I' THEN a.importe ELSE -a.importe END) OVER (ORDER BY a.fecha, a.movimiento) AS campo_calculado, a.codigo_documento, a.documento, d.abreviado || ' ' || COALESCE(a.documento, '') AS doc, " &
            "cm.descripcion AS concepto, a.automatico, a.responsable, pr.proyecto, a.idvoucher, v.idauditoria AS idauditoria_vou, " &
            Voucher_BL.Comprobante & " AS comprobante, " &
            "a.flag_contabilizado, a.flag_conciliado, a.idpersona, p.persona, a.codigo_estado, a.idauditoria FROM movimiento_cuenta_banco a " &
            "LEFT JOIN voucher v ON v.idvoucher = a.idvoucher LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN concepto_movimiento_banco cm ON cm.codigo_concepto_movimiento = a.codigo_concepto_movimiento " &
            "WHERE a.codigo_banco = @b AND a.cuenta_banco = @c AND (a.ingreso_egreso = @ie OR COALESCE(@ie, '') = '') AND " &
            If(porFecha, "(@fi IS NULL OR a.fecha >= @fi) AND (@ff IS NULL OR a.fecha < @ff)", "EXTRACT(YEAR FROM a.fecha) = @a AND (@m = 0 OR EXTRACT(MONTH FROM a.fecha) = @m)") &
            Datos.Filtro(Filtro) & " ORDER BY a.fecha, a.movimiento",
            "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@ie", CStr(If(Ingreso_Egreso, "")), "@a", CInt(Val(If(Anio, 0))), "@m", CInt(Val(If(Mes, 0))),
            "@ini", If(Not porFecha, CType(New Date(CInt(Val(Anio)), Math.Max(1, CInt(Val(If(Mes, 0)))), 1), Object), If(IsDate(FechaIni), CType(CDate(FechaIni).Date, Object), Nothing)),
            "@fi", If(IsDate(FechaIni), CType(CDate(FechaIni).Date, Object), Nothing), "@ff", If(IsDate(FechaFin), CType(CDate(FechaFin).Date.AddDays(1), Object), Nothing))
    End Function

    ''' <summary>Deletes the movement, its lines and its voucher.</summary>
    Public Shared Function Elimina(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Movimiento As Object, ByVal IdVoucher As Object) As Boolean
        Using l As New Datos.Lote()
            Dim p() As Object = {"@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@m", CInt(Val(If(Movimiento, 0)))}
            ' Lines are deleted before their header, and all deletions share one Lote.
            l.Ejecutar("DELETE FROM movimiento_cuenta_banco_detalle WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m", p)
            ' n counts the header rows deleted, and the result is True only when the movement
            ' existed.
            Dim n = l.Ejecutar("DELETE FROM movimiento_cuenta_banco WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m", p)
            Voucher_BL.Borrar(l, IdVoucher)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Moves the movement and its voucher to another date (period), noting the reason in both audit trails.</summary>
    Public Shared Function Cambio_Periodo(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Movimiento As Object, ByVal IdAuditoria As Object, ByVal IdVoucher As Object,
                                          ByVal IdAuditoria_Vou As Object, ByVal BE_Vou As Voucher_BE, ByVal Fecha As Object, ByVal Obs As Object) As Boolean
        Using l As New Datos.Lote()
            ' CDate raises an exception when Fecha is not a date, before any audit or update is
            ' made.
            Dim f = CDate(Fecha)
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CAMBIO DE PERIODO", CStr(If(Obs, "")))
            ' The accounting year and month follow the new date, so the movement is listed in the
            ' new period.
            Dim n = l.Ejecutar("UPDATE movimiento_cuenta_banco SET fecha = @f, anio_contable = @a, mes_contable = @me, idauditoria = @aud WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m",
                               "@f", f, "@a", f.Year, "@me", f.Month, "@aud", aud, "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@m", CInt(Val(If(Movimiento, 0))))
            ' The voucher is moved on the same Lote, so the movement and its voucher change period
            ' together when Confirmar runs.
            CambiarPeriodoVoucher(l, IdVoucher, IdAuditoria_Vou, f, Obs)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Friend Shared Sub CambiarPeriodoVoucher(ByVal l As Datos.Lote, ByVal IdVoucher As Object, ByVal IdAuditoria_Vou As Object, ByVal f As Date, ByVal Obs As Object)
        Dim id = CInt(Val(If(IdVoucher, 0)))
        ' A movement without a voucher (id 0, missing or non-numeric) needs no voucher changes.
        If id <= 0 Then Return
        Dim aud = l.Auditar(CInt(Val(If(IdAuditoria_Vou, 0))), "CAMBIO DE PERIODO", CStr(If(Obs, "")))
        ' The book is read first because the voucher is renumbered within its book.
        Dim libro = CStr(l.Escalar("SELECT codigo_libro FROM voucher WHERE idvoucher = @id", "@id", id))
        ' The voucher takes the next number in its book for the new year and month; for example,
        ' if that period already holds 1 to 12, it becomes 13.
        l.Ejecutar("UPDATE voucher SET fecha = @f, anio = @a, mes = @m, voucher = (SELECT COALESCE(MAX(x.voucher), 0) + 1 FROM voucher x WHERE x.anio = @a AND x.mes = @m AND x.codigo_libro = @l), " &
                   "idauditoria = @aud WHERE idvoucher = @id", "@f", f, "@a", f.Year, "@m", f.Month, "@l", libro, "@aud", aud, "@id", id)
        ' The voucher lines take the same date so they stay in line with the voucher header.
        l.Ejecutar("UPDATE voucher_detalle SET fecha = @f WHERE idvoucher = @id", "@f", f, "@id", id)
    End Sub

    ''' <summary>Records the voucher of a movement that had none and ties it to the movement.</summary>
    Public Shared Function Contabiliza(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Movimiento As Object, ByVal IdAuditoria As Object, ByVal BE_Vou As Voucher_BE) As Boolean
        Using l As New Datos.Lote()
            ' The id is reset to 0 before Grabar, so an id carried on BE_Vou is not passed in.
            BE_Vou.IdVoucher = 0
            Dim idv = Voucher_BL.Grabar(l, BE_Vou)
            ' A result of 0 returns False before Confirmar, with no audit entry and no update of
            ' the movement.
            If idv = 0 Then Return False
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CONTABILIZACION")
            ' The voucher's year, month and book are copied to the movement together with the flag
            ' "S".
            l.Ejecutar("UPDATE movimiento_cuenta_banco SET idvoucher = @v, flag_contabilizado = 'S', anio_contable = @a, mes_contable = @me, libro_contable = @l, idauditoria = @aud " &
                       "WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @m", "@v", idv, "@a", BE_Vou.Anio, "@me", BE_Vou.Mes, "@l", BE_Vou.Codigo_Libro, "@aud", aud,
                       "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@m", CInt(Val(If(Movimiento, 0))))
            l.Confirmar()
            Return True
        End Using
    End Function

    ''' <summary>Incomes of the cash box between the dates per seller (the movement's person): cash, cheques, advances
    ''' (lines on accounts 122) and regularizations (debit lines).</summary>
    Public Shared Function resumenIngresoPorCaja(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Only income movements ('I') count, and the end date is pushed one day forward so the
        ' whole end day is included. Credit (H) lines on accounts not starting with 122 count as
        ' cash when the movement's cheque is zero or null, and as cheques otherwise. H lines on
        ' 122 accounts are advances, and every debit (D) line is a regularization. For example, a
        ' movement without a cheque that has an H line of 300 on an account starting with 70 and
        ' an H line of 100 on a 122 account adds 300 to efectivo and 100 to anticipo.
        Return Datos.Tabla("SELECT a.idpersona AS idvendedor, p.persona AS vendedor, " &
            "SUM(CASE WHEN COALESCE(a.cheque, 0) = 0 AND d.dh = 'H' AND d.cuenta NOT LIKE '122%' THEN d.importe ELSE 0 END) AS efectivo, " &
            "SUM(CASE WHEN COALESCE(a.cheque, 0) <> 0 AND d.dh = 'H' AND d.cuenta NOT LIKE '122%' THEN d.importe ELSE 0 END) AS cheques, " &
            "SUM(CASE WHEN d.dh = 'H' AND d.cuenta LIKE '122%' THEN d.importe ELSE 0 END) AS anticipo, SUM(CASE WHEN d.dh = 'D' THEN d.importe ELSE 0 END) AS regularizacion " &
            "FROM movimiento_cuenta_banco a INNER JOIN movimiento_cuenta_banco_detalle d ON d.codigo_banco = a.codigo_banco AND d.cuenta_banco = a.cuenta_banco AND d.movimiento = a.movimiento " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona WHERE a.codigo_banco = @b AND a.cuenta_banco = @c AND a.ingreso_egreso = 'I' AND a.fecha >= @fi AND a.fecha < @ff " &
            "GROUP BY a.idpersona, p.persona ORDER BY p.persona", "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")),
            "@fi", CDate(FechaIni).Date, "@ff", CDate(FechaFin).Date.AddDays(1))
    End Function

End Class
