Imports TelviZo.BusinessEntities
' The test cbConvenios_EditValueChanged hands to CantidadTickes.Any.
Partial Public Class VentaRapidaRetail

    ''' <summary>The customer the sale starts with (codigo_auxiliar_pos) gets its tickets of the promotions, as Bus_Cliente gives a chosen one's,
    ''' before Load is raised: the Load handler's Cargar_Datos sets cbConvenios, whose handler reads them.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        CantidadTickes = New TelviZo.BusinessLogic.MotorPromociones_BL().TraerCantidadTickets(System.Configuration.ConfigurationManager.AppSettings("idempresa"),
            System.Configuration.ConfigurationManager.AppSettings("idsucursal"), Val(System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos")))
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>True when the entry is the chosen agreement and its tickets reached the maximum.</summary>
    Private Function ExcedeMaximoTickets(ByVal item As MotorPromociones_BE) As Boolean
        Return item.IDMOTOR = Val(cbConvenios.EditValue) AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 AndAlso item.CANTIDAD_TICKET >= item.CANTIDAD_TICKET_MAXIMO
    End Function

End Class
