Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>A help desk ticket carried through its edit dialog as the list (Man_Incidente_Ticket, module 30 of the menu) opens it.</summary>
Public Class PantallasHelpDeskTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>The dialog as the list's Editar (or Conformidad) prepares it from the ticket's row; Grabar, as the button does.</summary>
    Private Shared Sub Grabar(ByVal Ticket As Integer, ByVal Atencion As String, ByVal Conformidad As Boolean)
        Dim TB = IncidenteTicket_BL.Listar_IncidenteTicket_POS(Today, Today)
        Using dialogo As New Man_Incidente_Ticket_Edit With {.Id_Registro = Ticket, .Idmodulo = 30, .From_Aprob_Tecnico = "0", .TBTicket = TB,
                .From_Conformidad = If(Conformidad, "1", "0"), .Activo = Conformidad,
                .Realizado = Year(CDate(TB.Select("TICKET = " & Ticket)(0)("FECHA_FIN_TECNICO"))) <> 1900}
            dialogo.Show()
            Ctl(dialogo, "memAtencion").EditValue = Atencion
            dialogo.Grabar()
        End Using
    End Sub

    <Fact>
    Public Sub TicketSeAtiendeYCierraConLaConformidad()
        Using mdi As New Form With {.IsMdiContainer = True}, lista As New Man_Incidente_Ticket With {.Idmodulo = 30}
            mdi.Show()
            lista.MdiParent = mdi
            lista.Show()
            Dim ticket = IncidenteTicket_BL.Nuevo(1, 0, "SOPORTE", "El lector no lee")
            Grabar(ticket, "Lector cambiado", False)
            Grabar(ticket, "Lee bien", True)
            lista.Actualizar()
            Dim fila = DirectCast(Ctl(lista, "gcPrincipal").DataSource, DataTable).Select("TICKET = " & ticket)(0)
            Assert.Equal({"07", "CONFORME", "Lector cambiado", "Lee bien"}, {fila("ESTADO"), fila("TIPO_ESTADO"), fila("DESCRIPCION_FIN_TECNICO"), fila("DESCRIPCION_ACEPTACION_SOLIC")})
            Assert.Equal(Today, CDate(fila("FECHA_FIN_TECNICO")).Date)
        End Using
    End Sub

    ''' <summary>An existing ticket's dialog shows its incident type and the employee who reported it.</summary>
    <Fact>
    Public Sub Ticket_existente_muestra_su_tipo_y_su_empleado()
        Dim ticket = IncidenteTicket_BL.Nuevo(2, 3, "CAJA", "La impresora no responde")
        Using dialogo As New Man_Incidente_Ticket_Edit With {.Id_Registro = ticket, .Idmodulo = 30, .TBTicket = IncidenteTicket_BL.Listar_IncidenteTicket_POS(Today, Today)}
            dialogo.Show()
            Assert.Equal(2, CInt(Ctl(dialogo, "cboIncidente").EditValue))
            Assert.Equal("3", CStr(Ctl(dialogo, "busEmpleado").Codigo))
        End Using
    End Sub

    ''' <summary>Help Desk > Clientes > Editar: the customer's dialog loads with no error and shows its data.</summary>
    <Fact>
    Public Sub Cliente_de_help_desk_abre_con_sus_datos()
        Dim antes = Errores()
        Using dialogo As New HD_ClienteEdit With {.Id_Registro = 15}
            dialogo.Show()
            Assert.Empty(Errores().Except(antes))
            Assert.Equal("20601234565", CStr(Ctl(dialogo, "txtNroDoc").EditValue))
        End Using
    End Sub

    ''' <summary>A ticket's expense (Man_Incidente_Ticket_Gastos) of 100 changed to dollars ("02"): its amounts follow the currency, 100 in
    ''' dollars and 100 at the rate in soles, though "01" and "02" share the rate of "02".</summary>
    <Fact>
    Public Sub Gasto_del_ticket_cambiado_a_dolares_da_sus_importes_en_dolares()
        Using dialogo As New Man_Incidente_Ticket_Gastos
            dialogo.Show()
            Ctl(dialogo, "txtImporteTotal").EditValue = 100D
            Ctl(dialogo, "cbMoneda").EditValue = "02"
            Dim tc = CDec(Ctl(dialogo, "txtTipoCambio").EditValue)
            Assert.True(tc > 0)
            Assert.Equal(100D * tc & " 100", CDec(Ctl(dialogo, "txtImporteMN").EditValue) & " " & CDec(Ctl(dialogo, "txtImporteME").EditValue))
        End Using
    End Sub

    ''' <summary>Help Desk > Reporte Version Tiendas > Traer Info de las Tiendas: once the fetch ends the grid shows the stores' versions.</summary>
    <Fact>
    Public Sub Traer_info_de_las_tiendas_muestra_sus_versiones()
        Using pantalla As New VersionesTienda
            pantalla.Show()
            Ctl(pantalla, "btnTraerInfoTiendas").PerformClick()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Dim tabla = TryCast(Ctl(pantalla, "gcDetalle").DataSource, DataTable)
            Assert.NotNull(tabla)
            Assert.NotEmpty(tabla.Select("IPTIENDA = '127.0.0.1' AND TIENDA = 'SEDE PRINCIPAL'"))
        End Using
    End Sub

End Class
