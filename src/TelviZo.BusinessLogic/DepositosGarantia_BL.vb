''' <summary>Guarantee deposits (deposito_garantia) a customer leaves for returnable goods, with the goods (deposito_garantia_detalle)
''' and the cash income that receives the money (movimiento_cuenta_banco).</summary>
Public Class DepositosGarantia_BL

    ''' <summary>Goods of the deposit (secuencia, codigo_producto, producto, codigo_unimed, cantidad, importe); none for 0, with its columns.</summary>
    Public Shared Function traerDetalleDepositoPorID(ByVal IdDeposito As Object) As DataTable
        ' importe is a typed 0 so the grid has the column. Nothing or 0 gives Val 0, which returns
        ' an empty table that still has its columns.
        Return Datos.Tabla("SELECT d.item AS secuencia, d.codigo_producto, d.descripcion AS producto, d.codigo_unimed, d.cantidad, CAST(0 AS numeric(18,2)) AS importe " &
                           "FROM deposito_garantia_detalle d WHERE d.iddeposito = @id ORDER BY d.item", "@id", CInt(Val(If(IdDeposito, 0))))
    End Function

    Public Shared Function traerDeposito(ByVal IdDeposito As Object) As DepositosGarantia_BE
        ' The LEFT JOIN still loads a deposit whose person is missing; persona then stays unset.
        Return If(Datos.Obtener(Of DepositosGarantia_BE)("SELECT a.*, p.persona FROM deposito_garantia a LEFT JOIN persona p ON p.idpersona = a.idpersona WHERE a.iddeposito = @id",
                                                         "@id", CInt(Val(If(IdDeposito, 0)))), New DepositosGarantia_BE)
    End Function

    ''' <summary>Records the deposit, its goods and the cash income with its voucher; returns the deposit's id.</summary>
    Public Shared Function nuevo(ByVal BE As DepositosGarantia_BE, ByVal BECaja As Movimiento_Cuenta_Banco_BE, ByVal BEVou As Voucher_BE) As Integer
        Using l As New Datos.Lote()
            ' The cash income goes first on the same Lote, so a failure anywhere rolls back all
            ' three records. The deposit insert then reads BECaja's bank, account, movement and
            ' voucher.
            If BECaja IsNot Nothing Then Movimiento_Cuenta_Banco_BL.Grabar(l, BECaja, BEVou, True)
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "CREACION")
            ' The extra pairs come before DeBE's, and Comando keeps the first pair of each name.
            ' With no cash income, bank and account become NULL, and movement and voucher become
            ' 0.
            BE.Iddeposito = l.Insertar("INSERT INTO deposito_garantia (idgarantia, idpersona, fecha, importe, glosa, codigo_banco, cuenta_banco, movimiento, idvoucher, idauditoria) " &
                "VALUES (@Idgarantia, @Idpersona, @Fecha, @Importe, @Glosa, @b, @c, @m, @v, @Idauditoria)",
                Datos.DeBE(BE, "@b", If(BECaja Is Nothing, Nothing, BECaja.Codigo_Banco), "@c", If(BECaja Is Nothing, Nothing, BECaja.Cuenta_Banco),
                           "@m", If(BECaja Is Nothing, 0, BECaja.Movimiento), "@v", If(BECaja Is Nothing, 0, BECaja.IdVoucher)))
            GrabarDetalles(l, BE)
            ' Without this call, Dispose rolls back the deposit, its goods and the income.
            l.Confirmar()
        End Using
        Return BE.Iddeposito
    End Function

    Public Shared Function actualiza(ByVal BE As DepositosGarantia_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE deposito_garantia SET idgarantia = @Idgarantia, idpersona = @Idpersona, fecha = @Fecha, importe = @Importe, glosa = @Glosa, " &
                               "idauditoria = @Idauditoria WHERE iddeposito = @Iddeposito", Datos.DeBE(BE))
            ' Goods are replaced wholesale; if Detalles is Nothing, the old goods are removed and
            ' none are written.
            l.Ejecutar("DELETE FROM deposito_garantia_detalle WHERE iddeposito = @id", "@id", BE.Iddeposito)
            GrabarDetalles(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub GrabarDetalles(ByVal l As Datos.Lote, ByVal BE As DepositosGarantia_BE)
        If BE.Detalles Is Nothing Then Return
        Dim n = 0
        For Each d In BE.Detalles
            n += 1
            ' Items are numbered 1..n in list order. Because @id and @item come first, they win
            ' over any same-named member of the detail.
            Dim p As New List(Of Object)(Datos.DeBE(d, "@id", BE.Iddeposito, "@item", n))
            ' These fallbacks come last, so they apply only when the detail lacks Codigo_producto
            ' or Cantidad members. A missing product becomes NULL and a missing quantity becomes
            ' 0.
            p.AddRange(New Object() {"@Codigo_producto", Nothing, "@Cantidad", 0})
            l.Ejecutar("INSERT INTO deposito_garantia_detalle (iddeposito, item, codigo_producto, codigo_unimed, descripcion, cantidad) VALUES " &
                       "(@id, @item, @Codigo_producto, @Codigo_unimed, @Descripcion, @Cantidad)", p.ToArray())
        Next
    End Sub

End Class
