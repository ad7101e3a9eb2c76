''' <summary>
''' Lets the user choose a project and publishes the choice under the "idproyecto" app setting; the
''' form closes with Tag "1" after a valid pick or "0" from either exit control, so callers read Tag
''' to tell acceptance from cancellation.
''' </summary>
Public Class Man_Proyecto_CB

    Private Sub btnAceptar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Call Aceptar()
    End Sub

    Private Sub btnSalir_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub


    Sub Aceptar()
        ' With no project chosen, only an alert is shown and the form stays open with Tag
        ' unchanged.
        If busProyecto.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Elija un Proyecto", "error", My.Resources.problema)
            Exit Sub
        End If
        System.Configuration.ConfigurationManager.AppSettings.Set("idproyecto", busProyecto.Codigo)
        Me.Tag = "1"
        Me.Close()

    End Sub

End Class
