Imports TelviZo.BusinessLogic
' Actualizar, which the bill screen calls on its parent list after saving: reloads the letters and
' the credits of the period (the current month until a period is set).
Partial Public Class Tran_Documento_Letra_X_Cobrar

    Public Sub Actualizar()
        Try
            If fechaIni = Nothing Then
                fechaIni = New Date(Now.Year, Now.Month, 1)
                fechaFin = Now.Date
            End If
            TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, "a.idtransaccion IN (SELECT idtransaccion FROM credito_documento)")
            GridControl1.DataSource = TB
            BandedGridView1.BestFitColumns()
            TB_C = Credito_BL.Listar_Todos_Cabecera_CRED(fechaIni, fechaFin, "")
            GridControl2.DataSource = TB_C
            BandedGridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
