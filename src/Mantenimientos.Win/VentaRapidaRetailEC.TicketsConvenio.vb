Partial Public Class VentaRapidaRetailEC

    ''' <summary>The customer the sale starts with (codigo_auxiliar_pos) gets its tickets of the promotions, as Bus_Cliente gives a chosen one's,
    ''' before Load is raised: the Load handler's Cargar_Datos sets cbConvenios, whose handler reads them.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        CantidadTickes = New TelviZo.BusinessLogic.MotorPromociones_BL().TraerCantidadTickets(System.Configuration.ConfigurationManager.AppSettings("idempresa"),
            System.Configuration.ConfigurationManager.AppSettings("idsucursal"), Val(System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos")))
        MyBase.OnLoad(e)
    End Sub

End Class
