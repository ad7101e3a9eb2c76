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
            BECred.IdCredito = l.Insertar("INSERT INTO credito (fecha, importe, tipo_cambio, glosa, codigo_moneda, idpersona, tipo_persona, idvoucher, idproyecto, numero_documento, " &
                "codigo_estado, idauditoria) SELECT @Fecha, @Importe, @Tipo_Cambio, @Glosa, @Codigo_Moneda, @IdPersona, @Tipo_Persona, @IdVoucher, @IdProyecto, " &
                "COALESCE(MAX(numero_documento), 0) + 1, COALESCE(@Codigo_Estado, '01'), @IdAuditoria FROM credito", Datos.DeBE(BECred))
            Detalles(l, BECred)
            l.Confirmar()
        End Using
        Documentos(BECred, BE_Doc, BE_Doc_Mov)
        Return BECred.IdCredito
    End Function

    Public Shared Function Actualiza(ByVal BECred As Credito_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE,
                                     ByVal BE_Doc As List(Of Documento_Transaccion_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Using l As New Datos.Lote()
            BECred.IdAuditoria = l.Auditar(BECred.IdAuditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE credito SET fecha = @Fecha, importe = @Importe, tipo_cambio = @Tipo_Cambio, glosa = @Glosa, codigo_moneda = @Codigo_Moneda, idpersona = @IdPersona, " &
                               "tipo_persona = @Tipo_Persona, idproyecto = @IdProyecto, idauditoria = @IdAuditoria WHERE idcredito = @IdCredito AND codigo_estado <> '05'", Datos.DeBE(BECred))
            If n = 0 Then Return False
            l.Ejecutar("DELETE FROM credito_detalle WHERE idcredito = @id", "@id", BECred.IdCredito)
            Detalles(l, BECred)
            If BE_Doc_Mov IsNot Nothing Then l.Ejecutar("UPDATE movimiento_documento SET codigo_estado = '05' WHERE idfinanciamiento = @id", "@id", BECred.IdCredito)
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

    ''' <summary>Issues (or updates) the letters and records the cancellation of the invoices by the credit.</summary>
    Private Shared Sub Documentos(ByVal BECred As Credito_BE, ByVal BE_Doc As List(Of Documento_Transaccion_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE))
        For Each d In If(BE_Doc, New List(Of Documento_Transaccion_BE))
            If d.IdTransaccion > 0 Then
                Documento_Transaccion_BL.Actualiza(d)
            Else
                Documento_Transaccion_BL.Nuevo(d)
                Datos.Ejecutar("INSERT INTO credito_documento (idcredito, idtransaccion) VALUES (@c, @t)", "@c", BECred.IdCredito, "@t", d.IdTransaccion)
            End If
        Next
        If BE_Doc_Mov Is Nothing Then Return
        For Each m In BE_Doc_Mov
            m.idfinanciamiento = BECred.IdCredito
        Next
        Documento_Transaccion_BL.registraMovimientos(BE_Doc_Mov)
    End Sub

    Public Shared Function Obtener_Cabecera(ByVal IdCredito As Object) As Credito_BE
        Dim BE = Datos.Obtener(Of Credito_BE)("SELECT * FROM credito WHERE idcredito = @id", "@id", CInt(Val(If(IdCredito, 0))))
        If BE Is Nothing Then Return New Credito_BE
        BE.Detalles = Datos.Lista(Of Credito_BE.DetalleBE)("SELECT * FROM credito_detalle WHERE idcredito = @id ORDER BY secuencia", "@id", BE.IdCredito)
        Return BE
    End Function

    Public Shared Function Obtener_Numero_Documento(ByVal IdCredito As Object) As Integer
        Return CInt(Val(If(Datos.Escalar("SELECT numero_documento FROM credito WHERE idcredito = @id", "@id", CInt(Val(If(IdCredito, 0)))), 0)))
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdCredito As Object) As DataTable
        Return Datos.Tabla("SELECT d.*, d.codigo_documento || '-' || COALESCE(d.documento, '') AS doc, p.persona FROM credito_detalle d LEFT JOIN persona p ON p.idpersona = d.idpersona " &
                           "WHERE d.idcredito = @id ORDER BY d.secuencia", "@id", CInt(Val(If(IdCredito, 0))))
    End Function

    ''' <summary>The letters of the credit with their balance.</summary>
    Public Shared Function Listar_Todos_Cuotas(ByVal IdCredito As Object) As DataTable
        Return Datos.Tabla(Documento_Transaccion_BL.Cartera & " AND a.idtransaccion IN (SELECT idtransaccion FROM credito_documento WHERE idcredito = @id)) a ORDER BY a.fecha_vencimiento",
                           "@id", CInt(Val(If(IdCredito, 0))))
    End Function

    ''' <summary>Credits of the period; Filtro is given SQL over a (credito) and b (persona).</summary>
    Public Shared Function Listar_Todos_Cabecera_CRED(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idcredito, a.numero_documento, a.fecha, a.idpersona, b.persona, b.numero_identidad, a.codigo_moneda, m.abreviado AS mon, a.importe, a.tipo_cambio, a.glosa, " &
            "a.idvoucher, a.codigo_estado, e.estado, a.idauditoria, (SELECT COUNT(*) FROM credito_documento c WHERE c.idcredito = a.idcredito) AS nro_letras FROM credito a " &
            "LEFT JOIN persona b ON b.idpersona = a.idpersona LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1" &
            Pedidos_BL.Periodo(FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC", "@ini", FechaIni, "@fin", FechaFin)
    End Function

End Class
