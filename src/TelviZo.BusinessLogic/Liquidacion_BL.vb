Imports System.Collections.Generic

''' <summary>Settlements (liquidacion): a person's expenses and incomes settled against the money given (lines
''' liquidacion_detalle), tied to the voucher that records it.</summary>
Public Class Liquidacion_BL

    ''' <summary>Settlements dated between the two days, with the person, amounts in soles and dollars, the project, the voucher's number
    ''' (comprobante) and the state's name, as the grid of Tran_Liquidacion shows them.</summary>
    Public Shared Function Listar_Todos(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT a.idliquidacion, a.fecha, a.idpersona, p.persona, a.glosa, a.codigo_moneda, a.tipo_cambio, a.importe, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe * a.tipo_cambio ELSE a.importe END AS importe_soles, " &
            "CASE WHEN a.codigo_moneda = '02' THEN a.importe ELSE a.importe / NULLIF(a.tipo_cambio, 0) END AS importe_dolares, " &
            "pr.proyecto, a.idvoucher, v.voucher, v.idauditoria AS idauditoria_vou, " &
            Voucher_BL.Comprobante & " AS comprobante, " &
            "a.codigo_estado, COALESCE(e.estado, a.codigo_estado) AS estado, a.idauditoria FROM liquidacion a " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto LEFT JOIN voucher v ON v.idvoucher = a.idvoucher " &
            "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE a.fecha >= @fi AND a.fecha < @ff ORDER BY a.fecha, a.idliquidacion",
            "@fi", CDate(FechaIni).Date, "@ff", CDate(FechaFin).Date.AddDays(1))
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdLiquidacion As Object) As DataTable
        Return Credito_BL.Vacias(Datos.Tabla("SELECT d.*, d.cuenta AS codigo, d.cuenta_nombre AS descripcion, d.dh AS tipo, d.tipo_cambio AS tipo_cambio_original, " &
                           "CAST('N' AS varchar(1)) AS adelanto, CAST('' AS varchar(150)) AS anexo, 0 AS idanexo, 0 AS idtransaccion, 0 AS cheque_item, " &
                           "CASE WHEN d.codigo_moneda = '02' THEN d.importe * d.tipo_cambio ELSE d.importe END AS importe_soles, " &
                           "CASE WHEN d.codigo_moneda = '02' THEN d.importe ELSE d.importe / NULLIF(d.tipo_cambio, 0) END AS importe_dolares " &
                           "FROM liquidacion_detalle d WHERE d.idliquidacion = @id ORDER BY d.liquidacion_item", "@id", FilasCompras.Id(IdLiquidacion)))
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdLiquidacion As Object) As Liquidacion_BE
        Dim BE = Datos.Obtener(Of Liquidacion_BE)("SELECT * FROM liquidacion WHERE idliquidacion = @id", "@id", FilasCompras.Id(IdLiquidacion))
        If BE Is Nothing Then Return New Liquidacion_BE
        BE.Detalles = Datos.Lista(Of Liquidacion_BE.DetalleBE)("SELECT * FROM liquidacion_detalle WHERE idliquidacion = @id ORDER BY liquidacion_item", "@id", BE.IdLiquidacion)
        Return BE
    End Function

    ''' <summary>Inserts the settlement and its lines, with the voucher that records it; returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Liquidacion_BE, ByVal BE_Prov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE, ByVal BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE)) As Integer
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' The screen sets no state: a new settlement is active (01), as its list shows it.
            If String.IsNullOrEmpty(BE.Codigo_Estado) Then BE.Codigo_Estado = "01"
            BE.IdVoucher = Voucher(l, BE, BE_Vou)
            BE.IdLiquidacion = l.Insertar("INSERT INTO liquidacion (" & Campos & ", idempresa, idauditoria) VALUES (@" & Campos.Replace(", ", ", @") & ", @e, @IdAuditoria)",
                                          Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
            Detalles(l, BE)
            Pagos(l, BE, BE_Prov)
            Movimientos(l, BE, BE_CtaBcoMov)
            l.Confirmar()
        End Using
        Return BE.IdLiquidacion
    End Function

    Public Shared Function Actualiza(ByVal BE As Liquidacion_BE, ByVal BE_Prov As List(Of Provision_BE.MovimientoBE), ByVal BE_Vou As Voucher_BE, ByVal BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE)) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            BE.IdVoucher = Voucher(l, BE, BE_Vou)
            If l.Ejecutar("UPDATE liquidacion SET " & String.Join(", ", Campos.Split(","c).Select(Function(c) c.Trim() & " = @" & c.Trim())) & ", idauditoria = @IdAuditoria " &
                          "WHERE idliquidacion = @IdLiquidacion", Datos.DeBE(BE)) = 0 Then Return False
            Detalles(l, BE)
            l.Ejecutar("DELETE FROM movimiento_provision WHERE idliquidacion = @id", "@id", BE.IdLiquidacion)
            Pagos(l, BE, BE_Prov)
            l.Ejecutar("DELETE FROM movimiento_cuenta_banco WHERE codigo_liquidacion = @id AND automatico = 'S'", "@id", BE.IdLiquidacion)
            Movimientos(l, BE, BE_CtaBcoMov)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Const Campos As String = "fecha, glosa, codigo_estado, codigo_moneda, tipo_cambio, idvoucher, idproyecto, importe, idpersona, tipo_persona"

    Private Const CamposDetalle As String = "liquidacion_item, dh, glosa, tipo_cambio, codigo_documento, documento, no_registrado, importe, codigo_moneda, idpersona, tipo_persona, " &
        "centro_costo, codigo_banco, cuenta_banco, cheque, item, secuencia, idprovision, movimiento, cuenta, partida, codigo_concepto, analitico_contable, dtc, idauditoria_cheque_recibo, " &
        "cuenta_nombre, partida_nombre, concepto_nombre, doc, persona, ingreso"

    ''' <summary>The payments of the provisions the settlement settles.</summary>
    Private Shared Sub Pagos(ByVal l As Datos.Lote, ByVal BE As Liquidacion_BE, ByVal BE_Prov As List(Of Provision_BE.MovimientoBE))
        If BE_Prov IsNot Nothing Then BE_Prov.ForEach(Sub(m) m.IdLiquidacion = BE.IdLiquidacion)
        Compensacion_BL.Pagos(l, BE_Prov, "idliquidacion", BE.IdLiquidacion)
    End Sub

    ''' <summary>The bank movements the settlement makes (what returns to the account of an advance), numbered in their account and tied to it.</summary>
    Private Shared Sub Movimientos(ByVal l As Datos.Lote, ByVal BE As Liquidacion_BE, ByVal BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE))
        For Each m In If(BE_CtaBcoMov, New List(Of Movimiento_Cuenta_Banco_BE))
            m.Codigo_Liquidacion = BE.IdLiquidacion
            Movimiento_Cuenta_Banco_BL.Grabar(l, m, Nothing, True)
        Next
    End Sub

    Private Shared Sub Detalles(ByVal l As Datos.Lote, ByVal BE As Liquidacion_BE)
        If BE.Detalles Is Nothing Then Return
        l.Ejecutar("DELETE FROM liquidacion_detalle WHERE idliquidacion = @id", "@id", BE.IdLiquidacion)
        Dim n = 0
        For Each d In BE.Detalles
            n += 1
            If d.Liquidacion_Item = 0 Then d.Liquidacion_Item = n
            l.Ejecutar("INSERT INTO liquidacion_detalle (idliquidacion, " & CamposDetalle & ") VALUES (@id, @" & CamposDetalle.Replace(", ", ", @") & ")", Datos.DeBE(d, "@id", BE.IdLiquidacion))
        Next
        ' The screen hands no names: each line keeps its person's name and its document as the lists show them (doc).
        l.Ejecutar("UPDATE liquidacion_detalle d SET persona = COALESCE((SELECT p.persona FROM persona p WHERE p.idpersona = d.idpersona), ''), " &
                   "doc = COALESCE((SELECT b.abreviado FROM documento b WHERE b.codigo_documento = d.codigo_documento) || ' ' || d.documento, d.documento) WHERE d.idliquidacion = @id", "@id", BE.IdLiquidacion)
    End Sub

    ''' <summary>Records (or rewrites) the voucher the screen built for the settlement; its id, or the one the settlement had.</summary>
    Private Shared Function Voucher(ByVal l As Datos.Lote, ByVal BE As Liquidacion_BE, ByVal BE_Vou As Voucher_BE) As Integer
        If BE_Vou Is Nothing Then Return BE.IdVoucher
        If BE_Vou.IdVoucher = 0 Then BE_Vou.IdVoucher = BE.IdVoucher
        ' The lines' amounts carry the sign of their side (a credit note is negative); the voucher's side is their D/H.
        For Each d In If(BE_Vou.Detalles, New List(Of Voucher_BE.DetalleBE))
            d.Importe_Soles = Math.Abs(d.Importe_Soles) : d.Importe_Dolares = Math.Abs(d.Importe_Dolares)
        Next
        Dim idv = Voucher_BL.Grabar(l, BE_Vou)
        Return If(idv > 0, idv, BE.IdVoucher)
    End Function

End Class
