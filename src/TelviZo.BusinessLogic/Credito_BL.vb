' Records customer credits settled in letters of exchange and reads them back for their screens.
' Nuevo and Actualiza share one path: inside a Datos.Lote they write the credito header, rewrite
' its credito_detalle lines through Detalles and post its voucher through Asiento, then confirm.
' Only after that batch is closed does Documentos create or update the letters and stamp the
' cancelled invoices' movements with the credit id. Listar_Todos_Detalles and Listar_Todos_Cuotas
' read those links back through idfinanciamiento and credito_documento, and Vacias gives their
' tables blank defaults for rows a screen adds.
Imports System.Collections.Generic

''' <summary>Credits to customers in letters of exchange (credito): invoices cancelled by the credit (collections with
''' idfinanciamiento = the credit) and the letters issued for it (wholesale documents linked in credito_documento), with the
''' accounting lines of the operation (credito_detalle).</summary>
Public Class Credito_BL

    Public Shared Function Nuevo(ByVal BECred As Credito_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE,
                                 ByVal BE_Doc As List(Of Documento_Transaccion_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Using l As New Datos.Lote()
            BECred.IdAuditoria = l.Auditar(0, "CREACION")
            If BE_Vou IsNot Nothing AndAlso BE_Vou.IdVoucher > 0 Then BECred.IdVoucher = BE_Vou.IdVoucher
            ' The number is one above the highest stored in the same INSERT ... SELECT: highest 41
            ' gives 42, an empty table gives 1. A null state is stored as '01'.
            BECred.IdCredito = l.Insertar("INSERT INTO credito (fecha, importe, tipo_cambio, glosa, codigo_moneda, idpersona, tipo_persona, idvoucher, idproyecto, numero_documento, " &
                "codigo_estado, idauditoria) SELECT @Fecha, @Importe, @Tipo_Cambio, @Glosa, @Codigo_Moneda, @IdPersona, @Tipo_Persona, @IdVoucher, @IdProyecto, " &
                "COALESCE(MAX(numero_documento), 0) + 1, COALESCE(@Codigo_Estado, '01'), @IdAuditoria FROM credito", Datos.DeBE(BECred))
            ' Detalles and Asiento need the new IdCredito, so they run after the insert.
            Detalles(l, BECred)
            Asiento(l, BECred, BE_Vou)
            l.Confirmar()
        End Using
        ' Documentos runs after the Using block has closed the batch, so its writes are not part
        ' of the batch confirmed above.
        Documentos(BECred, BE_Doc, BE_Doc_Mov)
        Return BECred.IdCredito
    End Function

    Public Shared Function Actualiza(ByVal BECred As Credito_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE,
                                     ByVal BE_Doc As List(Of Documento_Transaccion_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Using l As New Datos.Lote()
            BECred.IdAuditoria = l.Auditar(BECred.IdAuditoria, "MODIFICACION")
            ' Annulled credits are not matched; numero_documento, idvoucher and codigo_estado are
            ' never changed here.
            Dim n = l.Ejecutar("UPDATE credito SET fecha = @Fecha, importe = @Importe, tipo_cambio = @Tipo_Cambio, glosa = @Glosa, codigo_moneda = @Codigo_Moneda, idpersona = @IdPersona, " &
                               "tipo_persona = @Tipo_Persona, idproyecto = @IdProyecto, idauditoria = @IdAuditoria WHERE idcredito = @IdCredito AND codigo_estado <> '05'", Datos.DeBE(BECred))
            ' On a missing or annulled credit the method leaves before Confirmar, so nothing of
            ' this batch is confirmed.
            If n = 0 Then Return False
            ' The old lines are deleted and Detalles inserts them again, so secuencia restarts at
            ' 1 on each save.
            l.Ejecutar("DELETE FROM credito_detalle WHERE idcredito = @id", "@id", BECred.IdCredito)
            Detalles(l, BECred)
            Asiento(l, BECred, BE_Vou)
            ' Only when a new movement list is given are the previous cancellations annulled;
            ' Documentos then registers the new ones.
            If BE_Doc_Mov IsNot Nothing Then l.Ejecutar("UPDATE movimiento_documento SET codigo_estado = '05' WHERE idfinanciamiento = @id", "@id", BECred.IdCredito)
            ' The invoices it cancelled are settled again without it (registraMovimientos settles those it still cancels).
            For Each r As DataRow In l.Tabla("SELECT DISTINCT idtransaccion FROM movimiento_documento WHERE idfinanciamiento = @id", "@id", BECred.IdCredito).Rows
                Documento_Caja_BL.Saldar(l, CInt(r(0)))
            Next
            l.Confirmar()
        End Using
        Documentos(BECred, BE_Doc, BE_Doc_Mov)
        Return True
    End Function

    Private Shared Sub Detalles(ByVal l As Datos.Lote, ByVal BECred As Credito_BE)
        Dim s = 0
        For Each d In If(BECred.Detalles, New List(Of Credito_BE.DetalleBE))
            s += 1
            l.Ejecutar("INSERT INTO credito_detalle (idcredito, secuencia, cuenta, codigo_moneda, importe, importe_soles, importe_dolares, codigo_documento, documento, fecha_emision, dh, glosa, " &
                "tipo_cambio, idpersona, tipo_persona) VALUES (@id, @s, @Cuenta, @Codigo_Moneda, @Importe, @Importe_Soles, @Importe_Dolares, @Codigo_Documento, @Documento, @Fecha_Emision, " &
                "@DH, @Glosa, @Tipo_Cambio, @IdPersona, @Tipo_Persona)", Datos.DeBE(d, "@id", BECred.IdCredito, "@s", s))
        Next
    End Sub

    ''' <summary>Records (or rewrites) the voucher of the credit (Asiento_BL.Asiento_Documento_Letra_x_Cobrar) and keeps its id on the credit.</summary>
    Private Shared Sub Asiento(ByVal l As Datos.Lote, ByVal BECred As Credito_BE, ByVal BE_Vou As Voucher_BE)
        ' Without a voucher, nothing is posted and the credit's idvoucher is left as it is.
        If BE_Vou Is Nothing Then Return
        ' A voucher passed without an id takes the one already on the credit, so Voucher_BL.Grabar
        ' receives that id; a query result of Nothing gives 0.
        If BE_Vou.IdVoucher = 0 Then BE_Vou.IdVoucher = CInt(Val(If(l.Escalar("SELECT idvoucher FROM credito WHERE idcredito = @id", "@id", BECred.IdCredito), 0)))
        Dim idv = Voucher_BL.Grabar(l, BE_Vou)
        ' If Grabar returns 0, the credit keeps the idvoucher it had.
        If idv = 0 Then Return
        BECred.IdVoucher = idv
        l.Ejecutar("UPDATE credito SET idvoucher = @v WHERE idcredito = @id", "@v", idv, "@id", BECred.IdCredito)
    End Sub

    ''' <summary>Issues (or updates) the letters and records the cancellation of the invoices by the credit.</summary>
    Private Shared Sub Documentos(ByVal BECred As Credito_BE, ByVal BE_Doc As List(Of Documento_Transaccion_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE))
        For Each d In If(BE_Doc, New List(Of Documento_Transaccion_BE))
            ' Letters that already exist are only updated. New ones are created first, so that
            ' their IdTransaccion is set before the credito_documento link uses it. Because the
            ' link is written only on creation, saving again adds no duplicate link.
            If d.IdTransaccion > 0 Then
                Documento_Transaccion_BL.Actualiza(d)
            Else
                Documento_Transaccion_BL.Nuevo(d)
                Datos.Ejecutar("INSERT INTO credito_documento (idcredito, idtransaccion) VALUES (@c, @t)", "@c", BECred.IdCredito, "@t", d.IdTransaccion)
            End If
        Next
        If BE_Doc_Mov Is Nothing Then Return
        For Each m In BE_Doc_Mov
            ' Each movement is stamped with the credit id, which is how Listar_Todos_Detalles and
            ' Actualiza find these invoices later.
            m.idfinanciamiento = BECred.IdCredito
        Next
        Documento_Transaccion_BL.registraMovimientos(BE_Doc_Mov)
    End Sub

    Public Shared Function Obtener_Cabecera(ByVal IdCredito As Object) As Credito_BE
        Dim BE = Datos.Obtener(Of Credito_BE)("SELECT * FROM credito WHERE idcredito = @id", "@id", CInt(Val(If(IdCredito, 0))))
        ' An unknown id yields an empty Credito_BE instead of Nothing, with no Detalles loaded.
        If BE Is Nothing Then Return New Credito_BE
        BE.Detalles = Datos.Lista(Of Credito_BE.DetalleBE)("SELECT * FROM credito_detalle WHERE idcredito = @id ORDER BY secuencia", "@id", BE.IdCredito)
        Return BE
    End Function

    Public Shared Function Obtener_Numero_Documento(ByVal IdCredito As Object) As Integer
        ' An unknown or null id gives 0.
        Return CInt(Val(If(Datos.Escalar("SELECT numero_documento FROM credito WHERE idcredito = @id", "@id", CInt(Val(If(IdCredito, 0)))), 0)))
    End Function

    ''' <summary>The lines of the credit as its screen (Tran_Documento_Letra_X_Cobrar_Edit) shows and adds them: the invoices it
    ''' cancels (no_registrado 'N', idtransaccion, from the collections with idfinanciamiento = the credit; a credit note to the debit, negative) and the ledger lines
    ''' typed in (no_registrado 'S', credito_detalle); 0 gives the empty table.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdCredito As Object) As DataTable
        ' The same blank columns close both halves of the UNION ALL, so the halves match in count
        ' and type.
        Const Resto As String = "CAST(0 AS numeric(18,4)) AS dtc, CAST('' AS varchar(20)) AS analitico, CAST('' AS varchar(20)) AS centro_costo, CAST('' AS varchar(20)) AS partida, " &
            "0 AS codigo_concepto, CAST(NULL AS timestamp) AS fecha_vence, 0 AS idproyecto, CAST('' AS varchar(150)) AS proyecto, 0 AS idanexo, CAST('' AS varchar(150)) AS anexo, " &
            "CAST('N' AS varchar(1)) AS flag_arendir_adelanto, 0 AS area_trabajo, CAST('' AS varchar(150)) AS area_trabajo_nombre, " &
            "0 AS area_trabajo_gasto_aprobacion, CAST('' AS varchar(150)) AS area_trabajo_gasto_aprobacion_nombre, CAST('' AS varchar(50)) AS codigo_usuario_gasto_aprobacion, " &
            "CAST('' AS varchar(20)) AS analitico_contable, CAST('N' AS varchar(1)) AS adelanto, 0 AS cheque, 0 AS cheque_item, CAST('' AS varchar(3)) AS codigo_banco, " &
            "CAST('' AS varchar(30)) AS cuenta_banco, 0 AS idauditoria_cheque_recibo"
        ' A credit note flips the sign of every amount, e.g. 100.00 becomes -100.00, and its dh
        ' becomes 'D' instead of 'H'.
        Const Signo As String = "CASE WHEN d.flag_notacredito = 'S' THEN -1 ELSE 1 END * "
        Dim t = Datos.Tabla("SELECT m.movimiento AS secuencia, CAST('N' AS varchar(1)) AS no_registrado, 0 AS idprovision, m.idtransaccion, CAST('DOCUMENTO' AS varchar(20)) AS tipo, " &
            "h.documento AS codigo, CAST(d.documento AS varchar(150)) AS descripcion, d.abreviado || ' ' || h.documento AS doc, h.codigo_documento, h.documento, CAST('' AS varchar(20)) AS cuenta, " &
            "h.idpersona, 1 AS tipo_persona, p.persona, m.glosa, m.tipo_cambio, m.tipo_cambio AS tipo_cambio_original, CAST(CASE WHEN d.flag_notacredito = 'S' THEN 'D' ELSE 'H' END AS varchar(1)) AS dh, m.codigo_moneda, " &
            Signo & "m.importe AS importe, " & Signo & "m.importe_mn AS total_soles, " & Signo & "m.importe_me AS total_dolares, " & Signo & "m.importe_mn AS importe_soles, " & Signo & "m.importe_me AS importe_dolares, m.movimiento AS item, h.fecha_documento AS fecha_emision, COALESCE(h.flag_notacredito, 'N') AS flag_notacredito, " & Resto & " FROM movimiento_documento m " &
            "JOIN cabecera_documento h ON h.idtransaccion = m.idtransaccion LEFT JOIN documento d ON d.codigo_documento = h.codigo_documento LEFT JOIN persona p ON p.idpersona = h.idpersona " &
            "WHERE m.idfinanciamiento = @id AND m.codigo_estado <> '05' AND @id > 0 UNION ALL " &
            "SELECT 1000 + d.secuencia, 'S', 0, 0, 'CUENTA', d.cuenta, pc.descripcion, COALESCE(d.codigo_documento, '') || ' ' || COALESCE(d.documento, ''), d.codigo_documento, d.documento, " &
            "d.cuenta, d.idpersona, d.tipo_persona, p.persona, d.glosa, d.tipo_cambio, d.tipo_cambio, d.dh, d.codigo_moneda, d.importe, d.importe_soles, d.importe_dolares, d.importe_soles, " &
            "d.importe_dolares, d.secuencia, d.fecha_emision, 'N', " & Resto &
            " FROM credito_detalle d JOIN credito c ON c.idcredito = d.idcredito LEFT JOIN plan_contable pc ON pc.cuenta = d.cuenta AND pc.anio = EXTRACT(YEAR FROM c.fecha) " &
            "LEFT JOIN persona p ON p.idpersona = d.idpersona WHERE d.idcredito = @id ORDER BY 1", "@id", CInt(Val(If(IdCredito, 0))))
        Return Vacias(t)
    End Function

    ''' <summary>The lines a screen adds to t start blank (text) or zero (numbers) where it sets nothing.</summary>
    Friend Shared Function Vacias(ByVal t As DataTable) As DataTable
        For Each c As DataColumn In t.Columns
            ' Text columns default to "", dates to DBNull, and any other type to 0 converted to
            ' that type, e.g. 0D for a Decimal column.
            c.DefaultValue = If(c.DataType Is GetType(String), CObj(""), If(c.DataType Is GetType(Date), CObj(DBNull.Value), Convert.ChangeType(0, c.DataType)))
        Next
        Return t
    End Function

    ''' <summary>The letters of the credit as its screen numbers them (cuota, documento, fecha_vence, importe, dias, dia_nombre)
    ''' with their balance; 0 gives the empty table the screen fills.</summary>
    Public Shared Function Listar_Todos_Cuotas(ByVal IdCredito As Object) As DataTable
        ' Letters are numbered by due date and then id. dias counts the days from the document
        ' date to the due date, e.g. issued on the 1st and due on the 31st gives 30. Only letters
        ' linked in credito_documento are read from the Cartera query.
        Return Datos.Tabla("SELECT CAST(ROW_NUMBER() OVER (ORDER BY a.fecha_vencimiento, a.idtransaccion) AS int) AS cuota, CAST(a.numero_documento AS varchar(20)) AS documento, " &
            "a.fecha_vencimiento AS fecha_vence, a.importe_total AS importe, CAST(CAST(a.fecha_vencimiento AS date) - CAST(a.fecha_documento AS date) AS int) AS dias, " &
            "CAST('' AS varchar(20)) AS dia_nombre, a.* FROM (" & Documento_Transaccion_BL.Cartera &
            " AND a.idtransaccion IN (SELECT idtransaccion FROM credito_documento WHERE idcredito = @id)) a) a ORDER BY a.fecha_vencimiento, a.idtransaccion",
            "@id", CInt(Val(If(IdCredito, 0))))
    End Function

    ''' <summary>Credits of the period in both currencies, with their voucher; Filtro is given SQL over a (credito) and b (persona).</summary>
    Public Shared Function Listar_Todos_Cabecera_CRED(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' In currency '02' importe counts as foreign: soles = importe × rate. Otherwise dollars =
        ' importe ÷ rate, e.g. 350 at 3.5 gives 100, and a zero rate gives 0 through NULLIF.
        ' nro_letras counts the credit's credito_documento links.
        Return Datos.Tabla("SELECT a.idcredito, a.numero_documento, a.fecha, a.idpersona, b.persona, b.numero_identidad, a.codigo_moneda, m.abreviado AS mon, a.importe, a.tipo_cambio, a.glosa, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe * a.tipo_cambio ELSE a.importe END AS importe_soles, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe ELSE COALESCE(a.importe / NULLIF(a.tipo_cambio, 0), 0) END AS importe_dolares, pr.proyecto, v.voucher, v.idauditoria AS idauditoria_vou, " &
            Voucher_BL.Comprobante & " AS comprobante, " &
            "a.idvoucher, a.codigo_estado, e.estado, a.idauditoria, (SELECT COUNT(*) FROM credito_documento c WHERE c.idcredito = a.idcredito) AS nro_letras FROM credito a " &
            "LEFT JOIN persona b ON b.idpersona = a.idpersona LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
            "LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto LEFT JOIN voucher v ON v.idvoucher = a.idvoucher WHERE 1 = 1" &
            Pedidos_BL.Periodo(FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC", "@ini", FechaIni, "@fin", FechaFin)
    End Function

End Class
