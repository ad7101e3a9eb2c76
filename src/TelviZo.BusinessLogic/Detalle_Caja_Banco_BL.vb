''' <summary>Cheques and receipts issued on a bank or cash account (chequera) with their items (chequera_item), and the bank
''' movement that pays them out.</summary>
Public Class Detalle_Caja_Banco_BL

    Private Const CamposItem As String = "item, codigo_forma_pagoventa, codigo_moneda, cuenta, importe, importe_soles, importe_dolares, glosa, dh, codigo_documento, documento, " &
        "fecha_emision, fecha_vence, analitico_contable, centro_costo, idpersona, tipo_persona, codigo_concepto, partida, idanexo"

    ''' <summary>Records the receipt (next number of its account), its items and, when given, its bank movement and voucher; returns its number.</summary>
    Public Shared Function Nuevo(ByVal BE As Detalle_Caja_Banco_BE, ByVal BE_Mov As Movimiento_Cuenta_Banco_BE, ByVal BE_Vou As Voucher_BE,
                                 ByVal Extra1 As Object, ByVal Extra2 As Object, ByVal Extra3 As Object) As Integer
        ' The movement, the receipt and its items are all written in one batch.
        Using l As New Datos.Lote()
            If BE_Mov IsNot Nothing AndAlso Not String.IsNullOrEmpty(BE_Mov.Codigo_Banco) Then
                ' The bank movement and voucher are written in the same batch, and their ids are
                ' then copied onto the receipt so that it refers to them.
                Movimiento_Cuenta_Banco_BL.Grabar(l, BE_Mov, BE_Vou, True)
                BE.Movimiento_Cuenta = BE_Mov.Movimiento
                BE.IdVoucher = BE_Mov.IdVoucher
            End If
            ' A Cheque of 0 takes the next number for that bank and account: a highest number of
            ' 41 gives 42, and an account with no receipts gives 1.
            If BE.Cheque = 0 Then BE.Cheque = CInt(l.Escalar("SELECT COALESCE(MAX(cheque), 0) + 1 FROM chequera WHERE codigo_banco = @b AND cuenta_banco = @c",
                                                             "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco))
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' secuencia is stored as 0. The retention amount is parsed with Val, so Nothing counts
            ' as "0".
            l.Ejecutar("INSERT INTO chequera (codigo_banco, cuenta_banco, secuencia, cheque, fecha_emision, glosa, importe, tipo_cambio, codigo_moneda, idpersona, tipo_persona, " &
                       "idproyecto, idvendedor, movimiento_cuenta, idvoucher, porc_retencion, flag_retencion, importe_retencion, codigo_estado, idauditoria) VALUES (@Codigo_Banco, " &
                       "@Cuenta_Banco, 0, @Cheque, @Fecha, @Glosa, @Importe, @Tipo_Cambio, @Codigo_Moneda, @IdPersona, @Tipo_Persona, @IdProyecto, @idvendedor, @Movimiento_Cuenta, " &
                       "@IdVoucher, @Porc_Retencion, COALESCE(@Flag_Retencion, 'N'), @ret, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)",
                       Datos.DeBE(BE, "@ret", Val(If(BE.Importe_Retencion, "0"))))
            Dim n = 0
            If BE.Detalles IsNot Nothing Then
                For Each d In BE.Detalles
                    n += 1
                    ' Items without a number are numbered by their position in the list.
                    If d.Item = 0 Then d.Item = n
                    l.Ejecutar("INSERT INTO chequera_item (codigo_banco, cuenta_banco, secuencia, cheque, " & CamposItem & ") VALUES (@b, @c, 0, @ch, @" & CamposItem.Replace(", ", ", @") & ")",
                               Datos.DeBE(d, "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco, "@ch", BE.Cheque))
                Next
            End If
            l.Confirmar()
        End Using
        Return BE.Cheque
    End Function

End Class
