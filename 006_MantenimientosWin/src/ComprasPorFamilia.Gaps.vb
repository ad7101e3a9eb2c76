Imports TelviZo.BusinessLogic
' actualizar, which the refresh button calls: the purchases of the period by category, line,
' subline and supplier, then both charts.
Partial Public Class ComprasPorFamilia

    Public Sub actualizar()
        Try
            TB = Compra_Orden_BL.ComprasPorFamilia(deFechaInicio.EditValue, deFechaFin.EditValue)
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
            dibujarProveedores()
            dibujarCategorias()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
