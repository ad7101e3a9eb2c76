Imports TelviZo.BusinessEntities
' The test cbConvenios_EditValueChanged hands to CantidadTickes.Any.
Partial Public Class VentaRapidaRetail

    ''' <summary>The customer the sale starts with (codigo_auxiliar_pos) gets its tickets of the promotions, as Bus_Cliente gives a chosen one's.</summary>
    Private Sub CargarCantidadTickes(sender As Object, e As EventArgs) Handles MyBase.Load
        CantidadTickes = New TelviZo.BusinessLogic.MotorPromociones_BL().TraerCantidadTickets(System.Configuration.ConfigurationManager.AppSettings("idempresa"),
            System.Configuration.ConfigurationManager.AppSettings("idsucursal"), Val(System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos")))
    End Sub

    ''' <summary>True when the entry is the chosen agreement and its tickets reached the maximum.</summary>
    Private Function ExcedeMaximoTickets(ByVal item As MotorPromociones_BE) As Boolean
        Return item.IDMOTOR = Val(cbConvenios.EditValue) AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 AndAlso item.CANTIDAD_TICKET >= item.CANTIDAD_TICKET_MAXIMO
    End Function

End Class
