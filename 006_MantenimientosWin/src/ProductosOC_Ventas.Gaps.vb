Imports TelviZo.BusinessLogic
' The history tab of this screen (attended orders and their lines).
Partial Public Class ProductosOC_Ventas

    Private msg_error_historico As String

    ''' <summary>Attended orders of the history tab, between its dates and of its supplier.</summary>
    Sub buscarhistoricos()
        Try
            filtro_historico = "a.codigo_estado='10'"
            If Val(cboProveedoresHistoricos.Codigo) > 0 Then filtro_historico &= " AND a.idpersona=" & CInt(cboProveedoresHistoricos.Codigo)
            TBHistorico = Compra_Orden_BL.Listar_Todos_Cabecera(deFechaInicio2.EditValue, deFechaFin2.EditValue, filtro_historico)
            gcCabeceraH.DataSource = TBHistorico
            gvCabeceraH.BestFitColumns()
            gcDetalleH.DataSource = Nothing
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Worker thread: the lines of the focused history order.</summary>
    Sub hilo_inicio()
        msg_error_historico = ""
        Try
            TBHistoricoDet = Compra_Orden_BL.Listar_Todos_Detalles(CInt(gvCabeceraH.GetFocusedRowCellValue("idorden")))
        Catch ex As Exception
            msg_error_historico = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error_historico <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error_historico, My.Resources.problema)
        Else
            gcDetalleH.DataSource = TBHistoricoDet
            gvDetalleH.BestFitColumns()
        End If
    End Sub

End Class
