Imports TelviZo.BusinessEntities
' The test cbConvenios_EditValueChanged hands to CantidadTickes.Any.
Partial Public Class VentaRapidaRetail

    ''' <summary>True when the entry is the chosen agreement and its tickets reached the maximum.</summary>
    Private Function ExcedeMaximoTickets(ByVal item As MotorPromociones_BE) As Boolean
        Return item.IDMOTOR = Val(cbConvenios.EditValue) AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 AndAlso item.CANTIDAD_TICKET >= item.CANTIDAD_TICKET_MAXIMO
    End Function

End Class
