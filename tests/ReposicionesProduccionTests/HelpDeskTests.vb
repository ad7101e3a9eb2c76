''' <summary>A store's help desk ticket: opened, attended by the technician, closed by the store's conformity.</summary>
Public Class HelpDeskTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every test's
    ''' database calls.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Today's POS ticket list filtered to one ticket number. (0) throws if that ticket is missing.
    ''' </summary>
    Private Shared Function Fila(ByVal Ticket As Integer) As DataRow
        Return IncidenteTicket_BL.Listar_IncidenteTicket_POS(Today, Today).Select("TICKET = " & Ticket)(0)
    End Function

    <Fact>
    Public Sub Ticket_se_abre_sigue_y_cierra()
        Dim tipo = Incidentes_BL.Obtener(1)
        ' Nuevo returns the ticket number that Fila and the later calls use.
        Dim ticket = IncidenteTicket_BL.Nuevo(tipo.IdIncidentes, 0, "SOPORTE", "La impresora no imprime")
        Dim abierto = Fila(ticket)
        Assert.Equal({"06", "EMITIDO"}, {abierto("ESTADO"), abierto("TIPO_ESTADO")})
        ' An open ticket reads back a technician end date in year 1900.
        Assert.Equal(1900, CDate(abierto("FECHA_FIN_TECNICO")).Year)
        ' Conformity is refused while the ticket has not been attended.
        Assert.False(IncidenteTicket_BL.Conformidad(ticket, "antes de tiempo"))
        ' Expected end = emission date + the type's Dias_estimados, compared by date only.
        Assert.Equal(CDate(abierto("FECHA_EMISION")).AddDays(tipo.Dias_estimados).Date, CDate(abierto("FECHA_ESTIMADA_FIN")).Date)

        Assert.True(IncidenteTicket_BL.Atender(ticket, "Cable cambiado"))
        Dim atendido = Fila(ticket)
        Assert.Equal("10", atendido("ESTADO"))
        Assert.Equal(Today, CDate(atendido("FECHA_FIN_TECNICO")).Date)
        ' A second Atender is refused once the ticket is attended.
        Assert.False(IncidenteTicket_BL.Atender(ticket, "otra vez"))
        Assert.True(IncidenteTicket_BL.Conformidad(ticket, "Imprime bien"))
        Dim conforme = Fila(ticket)
        Assert.Equal({"07", "CONFORME", "Imprime bien"}, {conforme("ESTADO"), conforme("TIPO_ESTADO"), conforme("DESCRIPCION_ACEPTACION_SOLIC")})

        ' Eliminar removes the ticket from the general list too, not just the POS list.
        Assert.True(IncidenteTicket_BL.Eliminar(ticket))
        Assert.Empty(IncidenteTicket_BL.Listar_IncidenteTicket(Today, Today).Select("TICKET = " & ticket))
    End Sub

    <Fact>
    Public Sub Info_enviada_a_las_tiendas_se_ve_en_el_monitor_de_colas_del_dia()
        ' Sends the stores' info, then reads today's queue monitor for the store at 127.0.0.1.
        Help_Desk_BL.EnviarInfoTienda()
        ' Formatted with the invariant culture, so the filter's date text stays dd/MM/yyyy
        ' whatever the machine's culture.
        Dim hoy = Today.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' As the monitor's x Marca mode builds it: the day and the brand's id that the brand list hands on.
        Dim colas = Help_Desk_BL.Listar_Colas(" fecha BETWEEN '" & hoy & "' AND '" & hoy & "' and MARCA='1'")
        Assert.NotEmpty(colas.Select("IPTIENDA = '127.0.0.1' AND queue LIKE 'info_tienda%' AND estado = '09' AND cantidad > 0"))
    End Sub

End Class
