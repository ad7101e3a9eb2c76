Imports TelviZo.BusinessLogic
' Actualizar, which posting, change of period and the edit screen call: reloads the
' compensations between the two dates of the screen.
Partial Public Class Tran_Compensacion

    Public Sub Actualizar()
        Try
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            TB = Compensacion_BL.Listar_Todos(fechaIni, fechaFin)
            GridControl1.DataSource = TB
            BandedGridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
