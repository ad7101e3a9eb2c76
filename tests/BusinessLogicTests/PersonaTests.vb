''' <summary>Customers: saved through the customer screen's call and listed by the customers list's call.</summary>
Public Class PersonaTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Cliente_grabado_aparece_en_Clientes()
        ' Each run gets a new 11-character RUC, such as "20" followed by 482913705, so the saved
        ' customer can be found by its number alone.
        Dim ruc = "20" & New Random().Next(100000000, 999999999).ToString()
        Dim BE As New Persona_BE With {.Persona = "CLIENTE PRUEBA " & ruc, .Tipo_Identidad = "01", .Numero_Identidad = ruc, .Direccion = "AV. PRUEBA 1",
                                       .Flag_PNatural = "N", .Codigo_Estado = "01", .EMail1 = "prueba@localhost"}
        Dim id = Persona_BL.Nuevo(BE, 1)
        Assert.True(id > 0)
        ' Contar_Registro with the new id and 1 finds exactly one row, so Nuevo saved the customer
        ' once.
        Assert.Equal(1, Persona_BL.Contar_Registro(id, 1))
        ' Listar_Todos filters by the RUC text, and Select then keeps only the row of the returned
        ' id.
        Dim fila = Persona_BL.Listar_Todos(1, ruc).Select("idpersona=" & id)
        Assert.Equal(BE.Persona, fila(0)("persona"))
        ' Identity type "01" is listed by its description, not its code.
        Assert.Equal("REGISTRO UNICO DE CONTRIBUYENTE", fila(0)("identidad"))
        Assert.Equal(id, Persona_BL.Obtener_IdPersona(0, "", "01", ruc))
        ' With 2 as the first argument, the same RUC gives no row for this customer, so that
        ' argument changes what Listar_Todos returns.
        Assert.Empty(Persona_BL.Listar_Todos(2, ruc).Select("idpersona=" & id))
        Assert.True(Persona_BL.anular(id))
        ' The audit id comes from the list row. After anular, the trail holds the creation and the
        ' annulment in that order, both by the settings' user.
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

    ''' <summary>A worker's day in the attendance analysis (RegAsistencias): hours between the first entry and the last exit and the
    ''' minutes late against the seeded office schedule (Monday 09:00) of the seeded worker.</summary>
    <Fact>
    Public Sub Asistencia_del_dia_da_horas_y_tardanza()
        Dim lunes = New Date(2001, 1, 8)
        ' Index 0 is the entry (E) at 09:20 and index 1 the exit (S) at 18:05. ToList runs the
        ' Select at once, so both marks are saved before the query, and the List's ForEach can
        ' delete them later.
        Dim ids = {"09:20:00", "18:05:00"}.Select(Function(hora, i)
                                                      Dim BE As New IngresoSalidaTrabajador_BE With {.IDPERSONA = 3, .CODIGO_TRABAJADOR = "12345678", .ENTRADA_SALIDA = If(i = 0, "E", "S"),
                                                          .FECHA = lunes, .HORA = hora, .RELOJ = 1, .IDSUCURSAL = 1, .USUARIO_CREACION = "ADMIN", .MAQUINA_CREACION = "PRUEBA"}
                                                      Assert.True(Persona_BL.NuevoRegAsistencia(BE))
                                                      Return BE.ID
                                                  End Function).ToList()
        Try
            Dim fila = Persona_BL.listaRegAsistenciaDia(" and a.FECHA >= '20010108' and a.FECHA <= '20010108' and a.idpersona = 3").Rows(0)
            ' 18:05 minus 09:20 gives 08:45, split as 8 hours and 45 minutes. The 09:20 entry
            ' against the 09:00 start gives 20 minutes late.
            Assert.Equal({"08:45", "8", "45", "20", "LUNES", "OFICINA 09:00-18:00"},
                         {"horas_trabajadas", "horas_trabajadas1", "minutos_trabajados", "tardanzas", "dia_semana", "horario"}.Select(Function(c) CStr(fila(c))))
        Finally
            ' Deleting both marks in Finally keeps the fixed date clean for the next run, even
            ' when an assertion fails.
            ids.ForEach(Sub(id) Persona_BL.Eliminar_Horario_Trabajador(id, "ADMIN"))
        End Try
    End Sub

End Class
