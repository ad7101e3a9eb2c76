Imports System.Collections.Generic

''' <summary>Gift cards (gift_card) and their movements (gift_card_detalle: factor 1 loads the card, -1 spends it). The stores read
''' the head office's cards; the connection string the screens pass (conexion_central) names this same database here.</summary>
Public Class Gift_Card_Sede_Central_BL

    ''' <summary>The card with its loads (Ingresos) and consumptions (Egresos); an entity with Gift_Card "" when it does not exist.</summary>
    Public Shared Function Obtener_Cabecera(ByVal Gift_Card As Object, ByVal Conexion As Object) As Gift_Card_Sede_Central_BE
        Dim BE = Datos.Obtener(Of Gift_Card_Sede_Central_BE)("SELECT gift_card, idpersona, idsucursal, idvendedor, codigo_punto_emision, flag_corporativo, centro_costos, " &
                                                             "flag_contabilizado, codigo_estado, fecha_creacion, ingresos, egresos, movimientos, idauditoria FROM gift_card " &
                                                             "WHERE gift_card = @g AND codigo_estado <> '05'", "@g", CStr(If(Gift_Card, "")).Trim())
        If BE Is Nothing Then BE = New Gift_Card_Sede_Central_BE With {.Gift_Card = ""}
        Return BE
    End Function

    ''' <summary>Adds the movements of BE.Detalles to their cards (each card's totals follow).</summary>
    Public Shared Sub Nuevo_Detalle(ByVal BE As Gift_Card_Sede_Central_BE, ByVal Central As Boolean)
        If BE Is Nothing OrElse BE.Detalles Is Nothing Then Return
        Using l As New Datos.Lote()
            For Each d In BE.Detalles
                If String.IsNullOrEmpty(d.Codigo_Gift) Then d.Codigo_Gift = BE.Gift_Card
                Movimiento(l, d)
            Next
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>A corporate card (bought by a company) with its load: BE.Ingresos, or its detail lines.</summary>
    Public Function Nuevo_Corporativo(ByVal BE As Gift_Card_Sede_Central_BE, ByVal Central As Boolean) As Boolean
        Using l As New Datos.Lote()
            If CInt(l.Escalar("SELECT COUNT(*) FROM gift_card WHERE gift_card = @g", "@g", BE.Gift_Card)) > 0 Then Return False
            BE.idAuditoria = l.Auditar(0, "CREACION")
            l.Ejecutar("INSERT INTO gift_card (gift_card, nombre, idpersona, idsucursal, idvendedor, codigo_punto_emision, flag_corporativo, centro_costos, codigo_estado, idauditoria) " &
                       "VALUES (@Gift_Card, @nombre, @idpersona, @idsucursal, @idvendedor, @Codigo_Punto_Emision, 'S', @centro_costos, COALESCE(@Codigo_Estado, '01'), @idAuditoria)",
                       Datos.DeBE(BE, "@nombre", If(BE.Detalles IsNot Nothing AndAlso BE.Detalles.Count > 0, BE.Detalles(0).Beneficiario, Nothing)))
            Dim detalles = BE.Detalles
            If detalles Is Nothing OrElse detalles.Count = 0 Then
                detalles = New List(Of Gift_Card_Sede_Central_BE.DetalleBE) From {
                    New Gift_Card_Sede_Central_BE.DetalleBE With {.Fecha = Now, .idsucursal = BE.idsucursal, .Importe = BE.Ingresos, .Factor = 1, .Codigo_Moneda = "01", .DocRefer = "CORPORATIVO"}}
            End If
            For Each d In detalles
                d.Codigo_Gift = BE.Gift_Card
                Movimiento(l, d)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Marks the corporate card as taken to accounting (the voucher is made by the accounting area from gift_card).</summary>
    Public Function Genera_Voucher_Contable_GC_Corporativo(ByVal Gift_Card As Object) As Boolean
        Return Datos.Ejecutar("UPDATE gift_card SET flag_contabilizado = 'S' WHERE gift_card = @g AND flag_corporativo = 'S' AND flag_contabilizado = 'N'",
                              "@g", CStr(If(Gift_Card, ""))) > 0
    End Function

    ''' <summary>The cards, newest first; given Desde and Hasta, those created from the one day to the other.</summary>
    Public Shared Function ListaCabecera(Optional ByVal Desde As Object = Nothing, Optional ByVal Hasta As Object = Nothing) As DataTable
        Return Datos.Tabla("SELECT g.gift_card, g.nombre AS beneficiario, g.idpersona, g.idsucursal, s.sucursal, g.fecha_creacion AS fecha, g.ingresos, g.egresos, " &
                           "g.ingresos - g.egresos AS saldo, g.flag_corporativo, g.codigo_estado, e.estado, g.idauditoria FROM gift_card g " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = g.idsucursal LEFT JOIN estado e ON e.codigo_estado = g.codigo_estado " &
                           "WHERE (CAST(@d AS date) IS NULL OR CAST(g.fecha_creacion AS date) BETWEEN CAST(@d AS date) AND CAST(@h AS date)) ORDER BY g.fecha_creacion DESC",
                           "@d", Desde, "@h", Hasta)
    End Function

    Public Shared Function ListaDetalle(ByVal Gift_Card As Object) As DataTable
        Return Datos.Tabla("SELECT d.gift_card, d.secuencia, d.fecha, CASE WHEN d.factor > 0 THEN d.importe ELSE 0 END AS ingresos, " &
                           "CASE WHEN d.factor < 0 THEN d.importe ELSE 0 END AS egresos, d.docrefer AS documento, d.beneficiario, s.sucursal, e.estado, d.idtransaccion " &
                           "FROM gift_card_detalle d LEFT JOIN m_sucursales s ON s.idsucursal = d.idsucursal LEFT JOIN estado e ON e.codigo_estado = d.codigo_estado " &
                           "WHERE d.gift_card = @g ORDER BY d.secuencia", "@g", CStr(If(Gift_Card, "")))
    End Function

    ''' <summary>One movement of a card (Codigo_Gift is the card): a consumption fails when the card lacks the balance.</summary>
    Friend Shared Sub Movimiento(l As Datos.Lote, d As Gift_Card_Sede_Central_BE.DetalleBE)
        Dim factor = If(d.Factor < 0, -1, 1)
        Dim sql = "UPDATE gift_card SET ingresos = ingresos + @ing, egresos = egresos + @egr, movimientos = movimientos + 1 WHERE gift_card = @g AND codigo_estado <> '05'"
        If factor < 0 Then sql &= " AND ingresos - egresos >= @egr"
        If l.Ejecutar(sql, "@ing", If(factor > 0, d.Importe, 0D), "@egr", If(factor < 0, d.Importe, 0D), "@g", d.Codigo_Gift) = 0 Then
            Throw New InvalidOperationException("La gift card " & d.Codigo_Gift & " no existe o no tiene saldo.")
        End If
        l.Ejecutar("INSERT INTO gift_card_detalle (gift_card, secuencia, fecha, idsucursal, idtransaccion, codigo_punto_emision, docrefer, beneficiario, codigo_movimiento_caja, " &
                   "codigo_moneda, importe, factor, codigo_estado) SELECT @g, COALESCE(MAX(secuencia), 0) + 1, COALESCE(@Fecha, CURRENT_TIMESTAMP), @idsucursal, @idtransaccion, " &
                   "@Codigo_Punto_Emision, @DocRefer, @Beneficiario, @Codigo_Movimiento_Caja, COALESCE(@Codigo_Moneda, '01'), @Importe, @f, COALESCE(@Codigo_Estado, '01') " &
                   "FROM gift_card_detalle WHERE gift_card = @g", Datos.DeBE(d, "@g", d.Codigo_Gift, "@f", factor))
    End Sub

End Class
