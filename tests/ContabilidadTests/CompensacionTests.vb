''' <summary>A compensation of two documents of a supplier (an invoice and its credit note), recorded as Tran_Compensacion_Edit does.</summary>
Public Class CompensacionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Shared helper, also called from FinanzasContabilidadTests, that records a soles provision
    ''' for person 2 at 3.75 and returns the id given by Provision_BL.Nuevo; dollars are the total
    ''' divided by 3.75 and rounded to two places, e.g. 200 gives 53.33.
    ''' </summary>
    Friend Shared Function Provision(ByVal Codigo_Documento As String, ByVal Total As Decimal, Optional ByVal Glosa As String = "PROVISION") As Integer
        Dim BE As New Provision_BE With {.Codigo_Documento = Codigo_Documento, .Documento = "F001-" & New Random().Next(1, 999999), .IdPersona = 2, .Tipo_Persona = 2,
            .Fecha = New Date(2026, 5, 10), .Vencimiento = New Date(2026, 6, 10), .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Glosa = Glosa, .Total_Soles = Total,
            .Total_Dolares = Math.Round(Total / 3.75D, 2), .A_Pagar = "S"}
        Return Provision_BL.Nuevo(BE, 0, Nothing)
    End Function

    <Fact>
    Public Sub Compensa_factura_con_nota_de_credito()
        ' The nota is given Glosa Nothing, and its listed glosa is later expected to be an empty
        ' string.
        Dim factura = Provision("001", 200D), nota = Provision("003", -200D, Nothing)
        Dim BE As New Compensacion_BE With {.Fecha = New Date(2026, 5, 20), .Glosa = "COMPENSACION NC", .Importe = 200D, .Tipo_Cambio = 3.75D, .IdPersona = 2, .Tipo_Persona = 2,
            .Codigo_Moneda = "01", .Por_Pagar = "S", .Por_Cobrar = "N", .Detalles = New List(Of Compensacion_BE.DetalleBE)}
        Dim pagos As New List(Of Provision_BE.MovimientoBE)
        ' Each document gets one detail line and one payment: the factura goes on the D side with
        ' +200 soles, the nota on H with -200, so the payments net to zero.
        For Each p In {factura, nota}
            BE.Detalles.Add(New Compensacion_BE.DetalleBE With {.Cuenta = "4212", .IdPersona = 2, .Tipo_Persona = 2, .Codigo_Documento = If(p = factura, "001", "003"),
                .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .DH = If(p = factura, "D", "H"), .Importe = 200D, .IdProvision = p, .No_Registrado = "N", .Adelanto = "N"})
            pagos.Add(New Provision_BE.MovimientoBE With {.IdProvision = p, .Codigo_Banco = "", .Cuenta_Banco = "", .Tipo_Pago = "03", .Fecha = BE.Fecha, .Importe = 200D,
                .Importe_Soles = If(p = factura, 200D, -200D), .Importe_Dolares = 0, .Tipo_Cambio = 3.75D, .Es_Detraccion = "N"})
        Next
        ' A balanced voucher of 200 on each side of account 4212.
        Dim Vou As New Voucher_BE With {.Fecha = BE.Fecha, .Anio = 2026, .Mes = 5, .Glosa = BE.Glosa, .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Moneda = "S",
            .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea("4212", "D", 200D), VoucherTests.Linea("4212", "H", 200D)}}

        ' Nuevo returns the new compensation's id, expected to be positive.
        Dim id = Compensacion_BL.Nuevo(BE, pagos, Vou, New List(Of Documento_Transaccion_BE.MovimientoBE))
        Assert.True(id > 0)
        Assert.Equal(2, Compensacion_BL.Listar_Todos_Detalles(id).Rows.Count)
        Dim cabecera = Compensacion_BL.Obtener_Cabecera(id)
        ' Because a voucher was passed, the compensation is flagged as posted ("S") and its
        ' voucher belongs to book CO.
        Assert.Equal("S", cabecera.Flag_Contabilizado)
        Assert.Equal("CO", Voucher_BL.Obtener_Cabecera(cabecera.IdVoucher).Codigo_Libro)
        Dim saldos = Provision_BL.Listar_Todos_Cabecera(0, 0, "a.idprovision IN (" & factura & "," & nota & ")", False, True, False)
        ' Every row of the two provisions must show a zero soles balance.
        Assert.All(saldos.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(0D, CDec(r("saldo_total_soles"))))
        Assert.Equal("", saldos.Select("idprovision=" & nota)(0)("glosa"))
        ' The factura carries exactly one movement, the compensation payment.
        Assert.Equal(1, Provision_BL.Listar_Todos_Movimientos(factura).Rows.Count)
        Dim fila = Compensacion_BL.Listar_Todos(BE.Fecha, BE.Fecha).Select("idcompensacion=" & id)(0)
        ' The listed comprobante begins with the book and the two-digit month: "CO-05-" for May.
        Assert.Equal("CO-05-", Left(CStr(fila("comprobante")), 6))
    End Sub

    <Fact>
    Public Sub Linea_al_haber_de_la_compensacion_queda_al_haber_de_su_voucher()
        ' The screen's lines, and so its voucher's (Grabar_Voucher), carry the sign of their side: a Haber line is negative.
        Dim BE As New Compensacion_BE With {.Fecha = New Date(2026, 5, 21), .Glosa = "COMPENSACION BANCO", .Tipo_Cambio = 3.75D, .IdPersona = 2, .Tipo_Persona = 2,
            .Codigo_Moneda = "01", .Por_Pagar = "S", .Por_Cobrar = "N", .Detalles = New List(Of Compensacion_BE.DetalleBE)}
        ' The Haber line carries -88.4 against +88.4 on Debe; the list must still report
        ' haber_soles as 88.4 and the voucher as balanced, so the side comes from DH and the sign
        ' does not unbalance it.
        Dim Vou As New Voucher_BE With {.Fecha = BE.Fecha, .Anio = 2026, .Mes = 5, .Glosa = BE.Glosa, .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Moneda = "S",
            .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea("4212", "D", 88.4D), VoucherTests.Linea("1041", "H", -88.4D)}}
        ' An empty payments list: this compensation only records its voucher.
        Dim id = Compensacion_BL.Nuevo(BE, New List(Of Provision_BE.MovimientoBE), Vou, New List(Of Documento_Transaccion_BE.MovimientoBE))
        Dim fila = Voucher_BL.Listar_Todos_Cabecera(2026, 5, "CO").Select("idvoucher=" & Compensacion_BL.Obtener_Cabecera(id).IdVoucher)(0)
        Assert.Equal(88.4D, CDec(fila("haber_soles")))
        Assert.Equal("N", fila("asiento_descuadrado"))
    End Sub

End Class
