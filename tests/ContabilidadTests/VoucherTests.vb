''' <summary>Vouchers: recorded as the voucher screen does (Grabar_Voucher, Voucher_BL.Nuevo) and listed by the vouchers list.</summary>
Public Class VoucherTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Shared helper for the other test classes: one soles line at 3.75 with dollars rounded to two
    ''' places, e.g. 100 gives 26.67.
    ''' </summary>
    Friend Shared Function Linea(ByVal Cuenta As String, ByVal DH As String, ByVal Soles As Decimal) As Voucher_BE.DetalleBE
        Return New Voucher_BE.DetalleBE With {.Cuenta = Cuenta, .DH = DH, .Importe_Soles = Soles, .Importe_Dolares = Math.Round(Soles / 3.75D, 2), .Codigo_Moneda = "01",
                                              .Moneda = "S", .Tipo_Cambio = 3.75D, .Glosa = "PRUEBA", .Partida = "", .Centro_Costo = "", .Analitico = ""}
    End Function

    <Fact>
    Public Sub Voucher_cuadrado_se_graba_y_se_lista()
        Dim fecha = New Date(2026, 3, 15)
        Dim BE As New Voucher_BE With {.Anio = 2026, .Mes = 3, .Codigo_Libro = "DI", .Fecha = fecha, .Glosa = "PAGO DE SERVICIOS", .Tipo_Cambio = 3.75D,
                                       .Flag_Automatico = "N", .Codigo_Moneda = "01", .Moneda = "S",
                                       .Detalles = New List(Of Voucher_BE.DetalleBE) From {Linea("6361", "D", 100D), Linea("1041", "H", 100D)}}
        ' March 2026 in book DI must be open before saving.
        Assert.Equal("N", Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(2026, 3, "DI"))
        ' Nuevo returns the id and writes the voucher number into BE.Voucher.
        Dim id = Voucher_BL.Nuevo(BE)
        Assert.True(id > 0)

        Dim fila = Voucher_BL.Listar_Todos_Cabecera(2026, 3, "DI").Select("idvoucher=" & id)(0)
        Assert.Equal("N", fila("asiento_descuadrado"))
        Assert.Equal(100D, CDec(fila("debe_soles")))
        Assert.Equal(BE.Voucher, CInt(fila("voucher")))
        ' The filter keeps lines whose secuencia equals secuencia_origen (or 0 when that is null);
        ' they are expected in entry order, 6361 and then 1041.
        Dim lineas = Voucher_BL.Listar_Todos_Detalles(id, "a.secuencia=ISNULL(a.secuencia_origen,0)")
        Assert.Equal({"6361", "1041"}, lineas.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("cuenta"))))
        ' The first line's cuenta_nombre is the name of account 6361.
        Assert.Equal("SERVICIOS BASICOS", lineas.Rows(0)("cuenta_nombre"))
        ' Format and ToString("0000") give the same four-digit number.
        Assert.Equal(Format(BE.Voucher, "0000"), Voucher_BL.Obtener_Voucher(id).ToString("0000"))
    End Sub

    <Fact>
    Public Sub Voucher_descuadrado_queda_marcado()
        Dim BE As New Voucher_BE With {.Anio = 2026, .Mes = 3, .Codigo_Libro = "DI", .Fecha = New Date(2026, 3, 16), .Glosa = "DESCUADRE", .Tipo_Cambio = 3.75D,
                                       .Codigo_Moneda = "01", .Moneda = "S", .Detalles = New List(Of Voucher_BE.DetalleBE) From {Linea("6361", "D", 100D), Linea("1041", "H", 90D)}}
        Dim id = Voucher_BL.Nuevo(BE)
        ' The unbalanced voucher is still saved, flagged "S".
        Assert.Equal("S", Voucher_BL.Obtener_Cabecera(id).Asiento_Descuadrado)
    End Sub

End Class
