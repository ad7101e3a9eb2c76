''' <summary>Bank movements and transfers, recorded as their edit screens do and seen in the account's movements (Con_Movimiento_Cuenta_Banco).</summary>
Public Class BancoTests

    ''' <summary>
    ''' The bank code is used with two of its accounts. The second account is the dollar side of the
    ''' transfers.
    ''' </summary>
    Private Const Banco = "02", Soles = "193-0000001-0-01", Dolares = "193-0000002-1-02"

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Builds a movement with one counterpart line: "I" gives concept "05" and side H, "E" gives
    ''' concept "06" and side D. Dollars are the soles divided by 3.75 and rounded to 2 decimals, so
    ''' 500 gives 133.33 and 120 gives 32.
    ''' </summary>
    Private Shared Function Movimiento(ByVal Cuenta As String, ByVal IE As String, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Contra As String) As Movimiento_Cuenta_Banco_BE
        Dim BE As New Movimiento_Cuenta_Banco_BE With {.Codigo_Banco = Banco, .Cuenta_Banco = Cuenta, .Codigo_Moneda = "01", .Fecha = Fecha, .Ingreso_Egreso = IE,
            .Descripcion = If(IE = "I", "COBRANZA", "PAGO"), .Tipo_Cambio = 3.75D, .Automatico = "N", .Responsable = "TESORERIA", .Flag_Inicial = "N",
            .Codigo_Concepto_Movimiento = If(IE = "E", "06", "05"), .Codigo_Documento = "", .Documento = ""}
        BE.Detalles = New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE) From {New Movimiento_Cuenta_Banco_BE.DetalleBE With {.Cuenta = Contra, .Importe = Importe,
            .Importe_Soles = Importe, .Importe_Dolares = Math.Round(Importe / 3.75D, 2), .DH = If(IE = "I", "H", "D"), .Glosa = BE.Descripcion, .Codigo_Moneda = "01",
            .Fecha_Emision = Fecha, .Partida = "", .Centro_Costo = "", .Analitico_Contable = ""}}
        Return BE
    End Function

    ''' <summary>
    ''' Builds a balanced two-line entry: the same amount on the debit account and on the credit
    ''' account, with year and month taken from the date.
    ''' </summary>
    Private Shared Function Asiento(ByVal Fecha As Date, ByVal Debe As String, ByVal Haber As String, ByVal Importe As Decimal) As Voucher_BE
        Return New Voucher_BE With {.Anio = Fecha.Year, .Mes = Fecha.Month, .Fecha = Fecha, .Glosa = "TESORERIA", .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Moneda = "S",
            .Flag_Automatico = "S", .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea(Debe, "D", Importe), VoucherTests.Linea(Haber, "H", Importe)}}
    End Function

    <Fact>
    Public Sub Ingreso_egreso_y_transferencia_aparecen_en_los_movimientos_de_la_cuenta()
        ' Random.Next excludes its upper bound, so the day is 1 to 27, valid in every month, and
        ' runs spread over April.
        Dim fecha = New Date(2026, 4, New Random().Next(1, 28))
        Dim ingreso = Movimiento_Cuenta_Banco_BL.Nuevo(Movimiento(Soles, "I", fecha, 500D, "1212"), Asiento(fecha, "1041", "1212", 500D), Nothing)
        Dim egreso = Movimiento_Cuenta_Banco_BL.Nuevo(Movimiento(Soles, "E", fecha, 120D, "4212"), Asiento(fecha, "4212", "1041", 120D), Nothing)
        ' Two movements saved one after the other on the same account are expected to get
        ' consecutive numbers.
        Assert.True(ingreso > 0 AndAlso egreso = ingreso + 1)

        ' 375 soles at 3.75 is the 100 dollars that reach the destination account.
        Dim T As New Transferencia_Banco_BE With {.Fecha = fecha, .Tipo_Cambio = 3.75D, .Codigo_Banco_Origen = Banco, .Cuenta_Banco_Origen = Soles, .Codigo_Banco_Destino = Banco,
            .Cuenta_Banco_Destino = Dolares, .Codigo_Moneda = "01", .Codigo_Moneda_Destino = "02", .Importe = 375D, .Importe_Destino = 100D, .Glosa = "TRANSFERENCIA"}
        Dim E = Movimiento(Soles, "E", fecha, 375D, "1042") : E.Codigo_Concepto_Movimiento = "03" : E.Automatico = "S"
        Dim I = Movimiento(Dolares, "I", fecha, 100D, "1041") : I.Codigo_Concepto_Movimiento = "03" : I.Automatico = "S" : I.Codigo_Moneda = "02"
        ' Nuevo sets E.Movimiento and I.Movimiento, which the account lists below look up.
        Dim codigo = Transferencia_Banco_BL.Nuevo(T, I, E, Asiento(fecha, "1042", "1041", 375D))
        Assert.True(codigo > 0)

        Dim cuenta = Movimiento_Cuenta_Banco_BL.Listar_Todos_Cabecera(fecha, fecha, 0, 0, Banco, Soles, "", "")
        Dim ver = Function(m As Integer) cuenta.Select("movimiento=" & m)(0)
        Assert.Equal(500D, CDec(ver(ingreso)("ingreso")))
        Assert.Equal(120D, CDec(ver(egreso)("egreso")))
        ' The transfer's outgoing side appears in the soles account as an ordinary expense.
        Assert.Equal(375D, CDec(ver(E.Movimiento)("egreso")))
        ' The Saldo column is the balance after each movement.
        Assert.Equal(-495D, CDec(ver(E.Movimiento)("campo_calculado")) - CDec(ver(ingreso)("campo_calculado")))
        ' Vouchers are numbered with a prefix and the month, here April, so "IN-04-" for a bank
        ' income.
        Assert.Equal("IN-04-", Left(CStr(ver(ingreso)("comprobante")), 6))
        ' The "I" filter on the dollar account shows the transfer's incoming 100.
        Assert.Equal(100D, CDec(Movimiento_Cuenta_Banco_BL.Listar_Todos_Cabecera(fecha, fecha, 0, 0, Banco, Dolares, "I", "").Select("movimiento=" & I.Movimiento)(0)("importe")))
        Dim fila = Transferencia_Banco_BL.Listar_Todos(2026, 4).Select("codigo_transferencia=" & codigo)(0)
        Assert.Equal(E.Movimiento, CInt(fila("movimiento")))
        Assert.Equal("TR-04-", Left(CStr(fila("comprobante")), 6))
    End Sub

    <Fact>
    Public Sub Transferencia_sin_asiento_se_contabiliza_y_cambia_de_periodo()
        Dim fecha = New Date(2026, 6, New Random().Next(1, 28))
        Dim T As New Transferencia_Banco_BE With {.Fecha = fecha, .Tipo_Cambio = 3.75D, .Codigo_Banco_Origen = Banco, .Cuenta_Banco_Origen = Soles, .Codigo_Banco_Destino = Banco,
            .Cuenta_Banco_Destino = Dolares, .Codigo_Moneda = "01", .Codigo_Moneda_Destino = "02", .Importe = 375D, .Importe_Destino = 100D, .Glosa = "TRANSFERENCIA"}
        ' Saved with no movements and no entry, the transfer has no voucher until Contabiliza
        ' makes one.
        Dim codigo = Transferencia_Banco_BL.Nuevo(T, Nothing, Nothing, Nothing)

        Assert.True(Transferencia_Banco_BL.Contabiliza(codigo, T.IdAuditoria))
        Dim fila = Transferencia_Banco_BL.Listar_Todos(2026, 6).Select("codigo_transferencia=" & codigo)(0)
        Dim lineas = Voucher_BL.Listar_Todos_Detalles(fila("idvoucher"), "")
        ' The generated entry debits 1042 and credits 1041 with the 375, and it balances.
        Assert.Equal("1042", CStr(lineas.Select("dh='D'")(0)("cuenta")))
        Assert.Equal(375D, CDec(lineas.Select("dh='H' AND cuenta='1041'")(0)("importe_soles")))
        Assert.Equal("N", Voucher_BL.Obtener_Cabecera(fila("idvoucher")).Asiento_Descuadrado)

        ' Moving the transfer to 1 July lists it under 2026/7, with its voucher prefix changed
        ' from month 06 to 07.
        Assert.True(Transferencia_Banco_BL.Cambio_Periodo(codigo, fila("idauditoria"), New Date(2026, 7, 1), "CAMBIO"))
        Assert.Equal("TR-07-", Left(CStr(Transferencia_Banco_BL.Listar_Todos(2026, 7).Select("codigo_transferencia=" & codigo)(0)("comprobante")), 6))
    End Sub

End Class
