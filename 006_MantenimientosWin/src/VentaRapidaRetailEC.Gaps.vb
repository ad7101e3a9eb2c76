Partial Public Class VentaRapidaRetailEC

    ''' <summary>The customer the sale starts with (codigo_auxiliar_pos) gets its tickets of the promotions, as Bus_Cliente gives a chosen one's.</summary>
    Private Sub CargarCantidadTickes(sender As Object, e As EventArgs) Handles MyBase.Load
        CantidadTickes = New TelviZo.BusinessLogic.MotorPromociones_BL().TraerCantidadTickets(System.Configuration.ConfigurationManager.AppSettings("idempresa"),
            System.Configuration.ConfigurationManager.AppSettings("idsucursal"), Val(System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos")))
    End Sub

End Class
