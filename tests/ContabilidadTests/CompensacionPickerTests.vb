''' <summary>Documents that a compensation settles leave the picker of Tran_Compensacion_Edit ("Agregar Doc."), which filters on cancelado.</summary>
Public Class CompensacionPickerTests

    ''' <summary>
    ''' xUnit creates a new instance of the class for every test, so Entorno.Iniciar runs before
    ''' each one.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Documentos_compensados_salen_del_selector()
        Dim ids As New List(Of Integer)
        ' Two provisions of +120 and -120 that cancel each other out; the sign also picks the
        ' document code, 001 for the positive one and 003 for the negative one.
        For Each total In {120D, -120D}
            ' The random number keeps repeated runs from clashing on the same document.
            ids.Add(Provision_BL.Nuevo(New Provision_BE With {.Codigo_Documento = If(total > 0, "001", "003"), .Documento = "F002-" & New Random().Next(1, 999999),
                .IdPersona = 2, .Tipo_Persona = 2, .Fecha = Today, .Vencimiento = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Total_Soles = total, .A_Pagar = "S"}, 0, Nothing))
        Next
        ' The filter the screen hands to Tran_Registrado.
        Dim filtro = "ISNULL(a.anulado,'N')<>'S' AND ISNULL(a.cancelado,'N')<>'S' AND a.idprovision IN (" & String.Join(",", ids) & ")"
        ' Before the compensation, both provisions pass the screen's filter.
        Assert.Equal(2, Provision_BL.Listar_Todos_Cabecera(0, 0, filtro, True, True, True).Rows.Count)

        Dim BE As New Compensacion_BE With {.Fecha = Today, .Glosa = "COMPENSACION", .Importe = 0D, .Tipo_Cambio = 3.75D, .IdPersona = 2, .Tipo_Persona = 2,
            .Codigo_Moneda = "01", .Por_Pagar = "S", .Por_Cobrar = "N", .Detalles = New List(Of Compensacion_BE.DetalleBE)}
        ' The indexed Select gives the first provision +120 soles and the second -120, matching
        ' the signs of their totals.
        Dim pagos = ids.Select(Function(p, i) New Provision_BE.MovimientoBE With {.IdProvision = p, .Tipo_Pago = "03", .Fecha = Today, .Importe = 120D,
            .Importe_Soles = If(i = 0, 120D, -120D), .Tipo_Cambio = 3.75D, .Es_Detraccion = "N"}).ToList()
        ' No voucher and no details are passed; only the two payments settle the provisions.
        Dim id = Compensacion_BL.Nuevo(BE, pagos, Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE))

        ' Once compensated, neither provision passes the cancelado filter any more.
        Assert.Equal(0, Provision_BL.Listar_Todos_Cabecera(0, 0, filtro, True, True, True).Rows.Count)
        ' Taking a document out of the compensation opens it again.
        Compensacion_BL.Actualiza(Compensacion_BL.Obtener_Cabecera(id), pagos.Take(1).ToList(), Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE))
        ' Keeping only the first payment leaves the second provision unpaid, so one row comes
        ' back.
        Assert.Equal(1, Provision_BL.Listar_Todos_Cabecera(0, 0, filtro, True, True, True).Rows.Count)
    End Sub

End Class
