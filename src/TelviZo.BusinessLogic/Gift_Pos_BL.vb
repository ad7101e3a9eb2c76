''' <summary>Gift cards sold at the register (Gift_Pos_BE): the card is created on gift_card with its first load.</summary>
Public Class Gift_Pos_BL

    ''' <summary>The card (Nombre is the beneficiary); an empty entity when it does not exist.</summary>
    Public Shared Function Obtener(ByVal Gift_Card As Object) As Gift_Pos_BE
        ' A DBNull or Nothing card becomes "" before trimming, and fecha_creacion is read into the
        ' entity as fecha.
        Dim BE = Datos.Obtener(Of Gift_Pos_BE)("SELECT gift_card, codigo_gift, idsucursal, idtransaccion, idvendedor, codigo_moneda, fecha_creacion AS fecha, importe, nombre, " &
                                               "codigo_estado, motivo_anulacion, flag_enviado, codigo_movimiento_caja, tipo_cambio, idauditoria FROM gift_card WHERE gift_card = @g",
                                               "@g", CStr(If(IsDBNull(Gift_Card), "", If(Gift_Card, ""))).Trim())
        ' An unknown card yields an entity with Nombre and Gift_Card set to "", so callers can
        ' test for the empty code.
        Return If(BE, New Gift_Pos_BE With {.Nombre = "", .Gift_Card = ""})
    End Function

    ''' <summary>Sells the card on the document Idtransaccion (0: without document).</summary>
    Public Shared Function Nuevo(ByVal BE As Gift_Pos_BE, ByVal Idtransaccion As Object, ByVal Central As Object) As Boolean
        ' The card row and its first load share one batch. If Grabar throws, for example when
        ' Movimiento finds no card to update, Confirmar is not reached.
        Using l As New Datos.Lote()
            ' Val turns a null or non-numeric Idtransaccion into 0, meaning a sale without a
            ' document.
            Grabar(l, BE, CInt(Val(If(Idtransaccion, 0))))
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Friend lets other classes in this assembly sell a card inside a batch they already hold.
    ''' </summary>
    Friend Shared Sub Grabar(l As Datos.Lote, BE As Gift_Pos_BE, Idtransaccion As Integer)
        BE.idauditoria = l.Auditar(0, "CREACION")
        BE.idtransaccion = Idtransaccion
        ' A branch of 0 is replaced with Datos.IdSucursal().
        If BE.idsucursal = 0 Then BE.idsucursal = Datos.IdSucursal()
        l.Ejecutar("INSERT INTO gift_card (gift_card, codigo_gift, nombre, idsucursal, idvendedor, codigo_moneda, importe, tipo_cambio, idtransaccion, codigo_movimiento_caja, " &
                   "codigo_estado, idauditoria) VALUES (@Gift_Card, @Codigo_Gift, @Nombre, @idsucursal, @idvendedor, COALESCE(@Codigo_Moneda, '01'), @Importe, @Tipo_Cambio, " &
                   "@idtransaccion, @Codigo_Movimiento_Caja, COALESCE(@Codigo_Estado, '01'), @idauditoria)", Datos.DeBE(BE))
        Gift_Card_Sede_Central_BL.Movimiento(l, New Gift_Card_Sede_Central_BE.DetalleBE With {
            .Codigo_Gift = BE.Gift_Card, .Fecha = Now, .idsucursal = BE.idsucursal, .idtransaccion = Idtransaccion, .Codigo_Movimiento_Caja = Idtransaccion,
            .Beneficiario = BE.Nombre, .Codigo_Moneda = BE.Codigo_Moneda, .Importe = BE.Importe, .Factor = 1, .DocRefer = "VENTA"})
    End Sub

End Class
