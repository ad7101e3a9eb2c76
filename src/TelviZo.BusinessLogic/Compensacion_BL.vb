''' <summary>Compensations (compensacion, compensacion_detalle): documents payable and receivable of a person set off against each
''' other. Each compensated provision gets a payment (movimiento_provision) and each sales document a collection
''' (movimiento_documento) tied to the compensation; the voucher is kept in the book codigo_libro_compensacion.</summary>
Public Class Compensacion_BL

    ''' <summary>
    ''' Each name here also serves as its parameter name (with @), both in the INSERT and in the
    ''' UPDATE's SET list. Every name needs a matching entity property for Datos.DeBE to bind.
    ''' </summary>
    Private Const Campos As String = "fecha, glosa, importe, tipo_cambio, idpersona, tipo_persona, codigo_moneda, por_pagar, por_cobrar, idproyecto"
    ''' <summary>
    ''' Line columns, used the same way by Grabar's INSERT. A column added here needs a property of
    ''' that name on the line entity.
    ''' </summary>
    Private Const CamposDetalle As String = "item, cuenta, idpersona, tipo_persona, glosa, tipo_cambio, codigo_documento, documento, codigo_moneda, centro_costo, dh, importe, " &
        "no_registrado, adelanto, tipo_cambio_original, analitico_contable, idtransaccion, idprovision, codigo_concepto, partida, dtc, codigo_banco, cuenta_banco, secuencia, cheque, idanexo"

    Public Shared Function Nuevo(ByVal BE As Compensacion_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE,
                                 ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Using l As New Datos.Lote()
            ' The audit id is set on the entity first so the header INSERT binds it.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' Replace turns the column list into its parameters, and the first @ is written before
            ' it: "fecha, glosa" becomes "@fecha, @glosa". A null Codigo_Estado defaults to '01'.
            BE.IdCompensacion = l.Insertar("INSERT INTO compensacion (" & Campos & ", codigo_estado, idauditoria) VALUES (@" & Campos.Replace(", ", ", @") &
                                           ", COALESCE(@Codigo_Estado, '01'), @IdAuditoria)", Datos.DeBE(BE))
            ' Lines, payments, collections and the voucher all need the new IdCompensacion, so
            ' Grabar runs after the insert, in the same batch.
            Grabar(l, BE, BE_Prov_Mov, BE_Vou, BE_Doc_Mov)
            l.Confirmar()
        End Using
        Return BE.IdCompensacion
    End Function

    Public Shared Function Actualiza(ByVal BE As Compensacion_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE,
                                     ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' The SET list is built from Campos: "fecha, glosa" gives "fecha = @fecha, glosa =
            ' @glosa". codigo_estado is not in Campos, so an update keeps the stored state.
            Dim n = l.Ejecutar("UPDATE compensacion SET " & String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                               ", idauditoria = @IdAuditoria WHERE idcompensacion = @IdCompensacion", Datos.DeBE(BE))
            ' The documents it no longer compensates are settled again without its collection.
            Dim antes = l.Tabla("SELECT DISTINCT idtransaccion FROM movimiento_documento WHERE idcompensacion = @id", "@id", BE.IdCompensacion)
            ' antes has to be read before these deletes. They remove every line, payment and
            ' collection of the compensation so that Grabar can write the new set.
            For Each t In {"compensacion_detalle", "movimiento_provision", "movimiento_documento"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idcompensacion = @id", "@id", BE.IdCompensacion)
            Next
            Grabar(l, BE, BE_Prov_Mov, BE_Vou, BE_Doc_Mov)
            ' Each document in antes is settled again after Grabar. Dropped documents no longer
            ' have this compensation's collection, and the ones still compensated are settled
            ' against their new rows.
            For Each r As DataRow In antes.Rows
                Documento_Caja_BL.Saldar(l, CInt(r(0)))
            Next
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' Shared by Nuevo and Actualiza. It expects BE.IdCompensacion to be set already, and it writes
    ''' inside the caller's batch.
    ''' </summary>
    Private Shared Sub Grabar(ByVal l As Datos.Lote, ByVal BE As Compensacion_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE,
                              ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE))
        Dim n = 0
        If BE.Detalles IsNot Nothing Then
            For Each d In BE.Detalles
                n += 1
                ' An item of 0 takes the line's position, so a third line without an item gets 3.
                ' Items already set are kept.
                If d.Item = 0 Then d.Item = n
                l.Ejecutar("INSERT INTO compensacion_detalle (idcompensacion, " & CamposDetalle & ", codigo_estado) VALUES (@id, @" & CamposDetalle.Replace(", ", ", @") &
                           ", COALESCE(@Codigo_Estado, '01'))", Datos.DeBE(d, "@id", BE.IdCompensacion))
            Next
        End If
        ' Each payment is stamped with this compensation before Pagos writes it. Pagos then finds
        ' these rows by idcompensacion when it recalculates cancelado.
        If BE_Prov_Mov IsNot Nothing Then BE_Prov_Mov.ForEach(Sub(m) m.IdCompensacion = BE.IdCompensacion)
        Pagos(l, BE_Prov_Mov, "idcompensacion", BE.IdCompensacion)
        If BE_Doc_Mov IsNot Nothing Then
            For Each m In BE_Doc_Mov
                ' movimiento is numbered inside the INSERT ... SELECT: the document's highest
                ' movement plus one. The aggregate returns a row even when there are no movements,
                ' and COALESCE turns that MAX into 0, so the first movement is 1. A null glosa
                ' becomes "COMPENSACION " followed by the id.
                l.Ejecutar("INSERT INTO movimiento_documento (idtransaccion, movimiento, fecha, codigo_moneda, importe, importe_mn, importe_me, tipo_cambio, glosa, idcompensacion, " &
                           "flag_contabilizado, codigo_estado) SELECT @id, COALESCE(MAX(movimiento), 0) + 1, @fecha, @codigo_moneda, @importe, @importe_mn, @importe_me, @tipo_cambio, " &
                           "@glosa, @comp, 'N', '01' FROM movimiento_documento WHERE idtransaccion = @id",
                           Datos.DeBE(m, "@id", m.idtransaccion, "@comp", BE.IdCompensacion, "@glosa", If(m.glosa, "COMPENSACION " & BE.IdCompensacion)))
                ' Each document is settled right after its collection is written, so the next
                ' document in the loop sees the earlier writes.
                Documento_Caja_BL.Saldar(l, m.idtransaccion)
            Next
        End If
        Dim idv = 0
        If BE_Vou IsNot Nothing Then
            ' With no book given, the book from the codigo_libro_compensacion app setting is used.
            If String.IsNullOrEmpty(BE_Vou.Codigo_Libro) Then BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compensacion")
            ' A year under 1753, such as that of the default Date value, counts as unset, and the
            ' voucher takes the compensation's date.
            If BE_Vou.Fecha.Year < 1753 Then BE_Vou.Fecha = BE.Fecha
            BE_Vou.IdCompensacion = BE.IdCompensacion
            BE_Vou.IdVoucher = BE.IdVoucher
            ' Lados makes the amounts positive before Voucher_BL.Grabar runs. When Grabar returns
            ' 0, the header's accounting columns are left unchanged.
            idv = Voucher_BL.Grabar(l, Lados(BE_Vou))
        End If
        If idv > 0 Then
            ' The voucher id is written back to the entity. The header is flagged contabilizado
            ' 'S' with the voucher's year, month and book.
            BE.IdVoucher = idv
            l.Ejecutar("UPDATE compensacion SET idvoucher = @v, flag_contabilizado = 'S', anio_contable = @a, mes_contable = @m, libro_contable = @lib WHERE idcompensacion = @id",
                       "@v", idv, "@a", BE_Vou.Anio, "@m", BE_Vou.Mes, "@lib", BE_Vou.Codigo_Libro, "@id", BE.IdCompensacion)
        End If
    End Sub

    ''' <summary>Records the payments of the provisions made by a compensation or a settlement (their idcompensacion / idliquidacion set)
    ''' and marks as settled (cancelado) each provision whose payments reach its total, or open again one no longer so.</summary>
    Friend Shared Sub Pagos(ByVal l As Datos.Lote, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal Columna As String, ByVal Id As Integer)
        ' A null list inserts nothing, but the cancelado recalculation below still runs.
        For Each m In If(BE_Prov_Mov, New List(Of Provision_BE.MovimientoBE))
            ' Each payment's secuencia is its provision's highest secuencia plus one, computed
            ' inside the same INSERT ... SELECT, so a first payment gets 1.
            l.Ejecutar("INSERT INTO movimiento_provision (idprovision, secuencia, fecha, tipo_pago, numero_documento, importe, importe_soles, importe_dolares, tipo_cambio, " &
                       "codigo_banco, cuenta_banco, idcompensacion, idliquidacion, cuenta, nota, idauditoria) SELECT @IdProvision, COALESCE(MAX(secuencia), 0) + 1, @Fecha, @Tipo_Pago, " &
                       "@Numero_Documento, @Importe, @Importe_Soles, @Importe_Dolares, @Tipo_Cambio, @Codigo_Banco, @Cuenta_Banco, @IdCompensacion, @IdLiquidacion, @Cuenta, @Nota, " &
                       "@IdAuditoria FROM movimiento_provision WHERE idprovision = @IdProvision", Datos.DeBE(m))
        Next
        ' The document pickers leave out settled provisions.
        l.Ejecutar("UPDATE provision a SET cancelado = CASE WHEN (SELECT ABS(COALESCE(SUM(y.importe_soles), 0)) FROM movimiento_provision y WHERE y.idprovision = a.idprovision) >= ABS(a.total_soles) " &
                   "THEN 'S' ELSE 'N' END WHERE a.cancelado = 'S' OR a.idprovision IN (SELECT idprovision FROM movimiento_provision WHERE " & Columna & " = @id)", "@id", Id)
    End Sub

    Public Shared Function Obtener_Cabecera(ByVal IdCompensacion As Object) As Compensacion_BE
        ' A null or non-numeric id reads as 0. When no row is found, an empty entity is returned.
        Return If(Datos.Obtener(Of Compensacion_BE)("SELECT * FROM compensacion WHERE idcompensacion = @id", "@id", CInt(Val(If(IdCompensacion, 0)))), New Compensacion_BE)
    End Function

    ''' <summary>Compensations dated between the two days, with the person, the amount in soles and dollars, the project, the
    ''' voucher's number (comprobante) and the state's name, as the grid of Tran_Compensacion shows them.</summary>
    Public Shared Function Listar_Todos(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Currency '02' gets soles by multiplying by tipo_cambio; other currencies get dollars by
        ' dividing by it. 100 at 3.5 in '02' gives 350 soles. NULLIF turns a zero rate into a null
        ' amount instead of an error. The end date is moved one day later and compared with <, so
        ' the whole last day is included.
        Return Datos.Tabla("SELECT a.idcompensacion, a.fecha, a.idpersona, p.persona, a.glosa, a.codigo_moneda, a.tipo_cambio, a.importe, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe * a.tipo_cambio ELSE a.importe END AS importe_soles, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe ELSE a.importe / NULLIF(a.tipo_cambio, 0) END AS importe_dolares, " &
            "pr.proyecto, a.idvoucher, v.voucher, v.idauditoria AS idauditoria_vou, " &
            Voucher_BL.Comprobante & " AS comprobante, " &
            "a.flag_contabilizado, a.codigo_estado, COALESCE(e.estado, a.codigo_estado) AS estado, a.idauditoria FROM compensacion a " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto LEFT JOIN voucher v ON v.idvoucher = a.idvoucher " &
            "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE a.fecha >= @fi AND a.fecha < @ff ORDER BY a.fecha, a.idcompensacion",
            "@fi", CDate(FechaIni).Date, "@ff", CDate(FechaFin).Date.AddDays(1))
    End Function

    ''' <summary>Lines of the compensation with the names of account, person and document, amounts in both currencies and
    ''' codigo/tipo (C account, P item, O concept) for the screens' lookups.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdCompensacion As Object) As DataTable
        ' tipo chooses the lookup: a non-empty partida gives P, otherwise a nonzero
        ' codigo_concepto gives O, otherwise C. codigo carries the matching value. Account names
        ' come from the chart of the compensation's year. The result passes through
        ' Credito_BL.Vacias before it is returned.
        Return Credito_BL.Vacias(Datos.Tabla("SELECT a.*, 0 AS cheque_item, 0 AS idauditoria_cheque_recibo, CASE WHEN COALESCE(a.partida, '') <> '' THEN 'P' WHEN a.codigo_concepto <> 0 THEN 'O' ELSE 'C' END AS tipo, " &
            "CASE WHEN COALESCE(a.partida, '') <> '' THEN a.partida WHEN a.codigo_concepto <> 0 THEN CAST(a.codigo_concepto AS varchar(10)) ELSE a.cuenta END AS codigo, " &
            "pc.descripcion, p.persona, COALESCE(d.abreviado, '') || ' ' || COALESCE(a.documento, '') AS doc, '' AS anexo, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe * a.tipo_cambio ELSE a.importe END AS importe_soles, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe ELSE a.importe / NULLIF(a.tipo_cambio, 0) END AS importe_dolares " &
            "FROM compensacion_detalle a INNER JOIN compensacion c ON c.idcompensacion = a.idcompensacion LEFT JOIN plan_contable pc ON pc.cuenta = a.cuenta AND pc.anio = EXTRACT(YEAR FROM c.fecha) " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento WHERE a.idcompensacion = @id ORDER BY a.item",
            "@id", CInt(Val(If(IdCompensacion, 0)))))
    End Function

    ''' <summary>Moves the compensation, its payments and its voucher to another date.</summary>
    Public Shared Function Cambio_Periodo(ByVal IdCompensacion As Object, ByVal IdAuditoria As Object, ByVal IdVoucher As Object, ByVal IdAuditoria_Vou As Object,
                                          ByVal BE_Vou As Voucher_BE, ByVal Fecha As Object, ByVal Obs As Object, ByVal Codigo_Estado As Object) As Boolean
        Using l As New Datos.Lote()
            ' Fecha has to convert to a Date. CDate throws when it can't, before anything is
            ' written.
            Dim f = CDate(Fecha), id = CInt(Val(If(IdCompensacion, 0)))
            ' The observation is stored with the audit movement. A null observation becomes empty
            ' text.
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CAMBIO DE PERIODO", CStr(If(Obs, "")))
            ' The accounting year and month follow the new date.
            Dim n = l.Ejecutar("UPDATE compensacion SET fecha = @f, anio_contable = @a, mes_contable = @m, idauditoria = @aud WHERE idcompensacion = @id",
                               "@f", f, "@a", f.Year, "@m", f.Month, "@aud", aud, "@id", id)
            ' Payments and collections of this compensation move to the same date, so they stay in
            ' step with the header.
            l.Ejecutar("UPDATE movimiento_provision SET fecha = @f WHERE idcompensacion = @id", "@f", f, "@id", id)
            l.Ejecutar("UPDATE movimiento_documento SET fecha = @f WHERE idcompensacion = @id", "@f", f, "@id", id)
            ' The voucher's period is changed by Movimiento_Cuenta_Banco_BL with the voucher's own
            ' audit id, in the same batch.
            Movimiento_Cuenta_Banco_BL.CambiarPeriodoVoucher(l, IdVoucher, IdAuditoria_Vou, f, Obs)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>The screen's lines carry the sign of their side (a Haber line or a credit note is negative); the voucher's side is their D/H.</summary>
    Private Shared Function Lados(ByVal BE_Vou As Voucher_BE) As Voucher_BE
        ' The entity is changed in place and returned, so callers can pass the result straight to
        ' Voucher_BL.Grabar. A null line list changes nothing; -150.00 becomes 150.00.
        For Each d In If(BE_Vou.Detalles, New List(Of Voucher_BE.DetalleBE))
            d.Importe_Soles = Math.Abs(d.Importe_Soles) : d.Importe_Dolares = Math.Abs(d.Importe_Dolares)
        Next
        Return BE_Vou
    End Function

    ''' <summary>Records the voucher of an active compensation that has none (annulled ones, estado 05, are skipped).</summary>
    Public Shared Function Contabiliza(ByVal IdCompensacion As Object, ByVal IdAuditoria As Object, ByVal BE_Vou As Voucher_BE, ByVal Codigo_Estado As Object) As Boolean
        ' This check runs before any batch is opened, so nothing is written for state '05' or when
        ' no voucher is given.
        If CStr(If(Codigo_Estado, "")) = "05" OrElse BE_Vou Is Nothing Then Return False
        Using l As New Datos.Lote()
            If String.IsNullOrEmpty(BE_Vou.Codigo_Libro) Then BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compensacion")
            ' IdVoucher is reset to 0 before Grabar, whatever the entity carried.
            BE_Vou.IdVoucher = 0
            BE_Vou.IdCompensacion = CInt(Val(If(IdCompensacion, 0)))
            Dim idv = Voucher_BL.Grabar(l, Lados(BE_Vou))
            ' When no voucher id comes back, false is returned without an audit movement and
            ' without calling Confirmar.
            If idv = 0 Then Return False
            ' The audit movement is recorded only after the voucher exists.
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "CONTABILIZACION")
            l.Ejecutar("UPDATE compensacion SET idvoucher = @v, flag_contabilizado = 'S', anio_contable = @a, mes_contable = @m, libro_contable = @lib, idauditoria = @aud WHERE idcompensacion = @id",
                       "@v", idv, "@a", BE_Vou.Anio, "@m", BE_Vou.Mes, "@lib", BE_Vou.Codigo_Libro, "@aud", aud, "@id", BE_Vou.IdCompensacion)
            l.Confirmar()
            Return True
        End Using
    End Function

End Class
