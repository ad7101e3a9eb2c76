' Fills the line lookup from whatever category is selected at the time of the call. An error shows
' an alert and is not rethrown.
Imports TelviZo.BusinessLogic
' The lines of the chosen category, which cbCategoria_EditValueChanged reloads.
Partial Public Class AnalisisVentas

    Public Sub Cargar_Linea()
        Try
            TB_Linea = FamiliaLinea_BL.Lista_CB(cboCategoria.EditValue, False)
            cboLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
