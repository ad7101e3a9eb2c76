''' <summary>A supplier's document received (Tran_Documento_Recepcion_Compra_Edit) and listed for a payment schedule.</summary>
Public Class RecepcionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Documento_del_proveedor_se_recibe_y_se_rechaza()
        ' The number varies per run: the clock's ticks modulo 100000000 give at most 8 digits
        ' after "F001-".
        Dim numero = "F001-" & (Now.Ticks Mod 100000000)
        ' Before the save, the lookup by supplier, document type and number returns 0.
        Assert.Equal(0, Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, 2, "001", numero, ""))
        Dim BE As New Documento_Recepcion_BE With {.IdPersona = 2, .Codigo_Documento = "001", .Documento = numero, .Fecha_Emision = Today, .Fecha_Recepcion = Today,
                                                   .Codigo_Moneda = "01", .Tipo_Cambio = 3.5D, .Total_Soles = 118, .Neto_Pagar_Soles = 118, .IGV_Soles = 18}
        BE.Detalles = New List(Of Provision_BE.DetalleBE) From {New Provision_BE.DetalleBE With {.Glosa = "SERVICIO", .Cantidad = 1, .Importe_Soles = 100, .Cuenta = "6361"}}
        ' Nuevo fills BE.Codigo_Recepcion, and the lookup below must return that same code.
        Assert.True(Documento_Recepcion_BL.Nuevo(BE))
        Dim id = Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, 2, "001", numero, "ISNULL(b.flag_rph,'N')='N'")
        Assert.Equal(BE.Codigo_Recepcion, id)

        ' A codigo_programacion of '0' selects receptions not yet in a payment schedule. The doc
        ' column shows type "001" as "FAC " followed by the number.
        Dim fila = Documento_Recepcion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.codigo_programacion='0'").Select("codigo_recepcion=" & id)(0)
        Assert.Equal("FAC " & numero, fila("doc"))
        Assert.Equal(118D, CDec(fila("neto_pagar_soles")))
        Assert.Equal("6361", Documento_Recepcion_BL.Listar_Todos_Detalles(id).Rows(0)("cuenta"))
        ' The detail's Importe_Soles is listed as importe.
        Assert.Equal(100D, CDec(Documento_Recepcion_BL.Listar_Todos_Detalles(id).Rows(0)("importe")))
        Assert.Equal("N", fila("flag_procesado"))
        Assert.Equal("PROVEEDOR DEMO S.A.C.", fila("persona"))
        ' A new schedule takes the unscheduled receptions its screen lists (codigo_programacion '0').
        Dim codigo = Documento_Recepcion_Programacion_BL.Nuevo(New Documento_Recepcion_Programacion_BE With {.Fecha_Pago = Today, .Glosa = "PAGOS"},
                                                               Documento_Recepcion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.codigo_recepcion=" & id))
        ' The reception now holds the new schedule's code, which is compared as text.
        Assert.Equal(CStr(codigo), Documento_Recepcion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.codigo_recepcion=" & id).Rows(0)("codigo_programacion"))

        ' Rejection needs a reason and the reception's audit id. It marks the header but leaves
        ' its totals as saved.
        Assert.True(Documento_Recepcion_BL.Rechaza(id, "SIN ORDEN", BE.IdAuditoria))
        Dim rechazado = Documento_Recepcion_BL.Obtener_Cabecera(id)
        Assert.Equal("S", rechazado.Flag_Rechazado)
        Assert.Equal(118D, rechazado.Total_Soles)
    End Sub

    <Fact>
    Public Sub Documento_procesado_queda_con_su_provision()
        Dim BE As New Documento_Recepcion_BE With {.IdPersona = 2, .Codigo_Documento = "001", .Documento = "F061-" & (Now.Ticks Mod 100000000), .Fecha_Emision = Today,
                                                   .Fecha_Recepcion = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.5D, .Total_Soles = 118, .Neto_Pagar_Soles = 118}
        Assert.True(Documento_Recepcion_BL.Nuevo(BE))
        ' The provision Procesar makes of it (Grabar_Provision).
        Dim prov = Provision_BL.Nuevo(New Provision_BE With {.Codigo_Recepcion = BE.Codigo_Recepcion, .IdPersona = 2, .Tipo_Persona = 2, .Codigo_Documento = "001",
            .Documento = BE.Documento, .Fecha = Today, .Vencimiento = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.5D, .Total_Soles = 118, .A_Pagar = "S"}, 0, Nothing)
        Dim leido = Documento_Recepcion_BL.Obtener_Cabecera(BE.Codigo_Recepcion)
        Assert.Equal("S", leido.Flag_Procesado)
        ' The reception keeps the id that Provision_BL.Nuevo returned.
        Assert.Equal(prov, leido.IdProvision)
    End Sub

End Class
