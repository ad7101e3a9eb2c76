''' <summary>Customers: saved through the customer screen's call and listed by the customers list's call.</summary>
Public Class PersonaTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Cliente_grabado_aparece_en_Clientes()
        Dim ruc = "20" & New Random().Next(100000000, 999999999).ToString()
        Dim BE As New Persona_BE With {.Persona = "CLIENTE PRUEBA " & ruc, .Tipo_Identidad = "01", .Numero_Identidad = ruc, .Direccion = "AV. PRUEBA 1",
                                       .Flag_PNatural = "N", .Codigo_Estado = "01", .EMail1 = "prueba@localhost"}
        Dim id = Persona_BL.Nuevo(BE, 1)
        Assert.True(id > 0)
        Assert.Equal(1, Persona_BL.Contar_Registro(id, 1))
        Dim fila = Persona_BL.Listar_Todos(1, ruc).Select("idpersona=" & id)
        Assert.Equal(BE.Persona, fila(0)("persona"))
        Assert.Equal("REGISTRO UNICO DE CONTRIBUYENTE", fila(0)("identidad"))
        Assert.Equal(id, Persona_BL.Obtener_IdPersona(0, "", "01", ruc))
        Assert.Empty(Persona_BL.Listar_Todos(2, ruc).Select("idpersona=" & id))
        Assert.True(Persona_BL.anular(id))
        Dim auditoria = Auditoria_BL.Listar_Todos_Movimientos(fila(0)("idauditoria"))
        Assert.Equal({"CREACION", "ANULADO"}, auditoria.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("estado"))))
        Assert.Equal("VENTAS", auditoria.Rows(0)("usuario"))
    End Sub

    <Fact>
    Public Sub Verifica_RUC_comprueba_el_digito()
        Assert.True(Persona_BL.Verifica_RUC("20100070970"))
        Assert.False(Persona_BL.Verifica_RUC("20100070971"))
        Assert.False(Persona_BL.Verifica_RUC("1234"))
    End Sub

End Class
