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

    ''' <summary>Worker thread: verDetalle reads the lines of the focused order of the tab shown into TBDet.</summary>
    Sub hilo_inicio()
        msg_error_historico = ""
        Try
            verDetalle()
        Catch ex As Exception
            msg_error_historico = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error_historico <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error_historico, My.Resources.problema)
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        Else
            gcDetalleH.DataSource = TBDet
            gvDetalleH.BestFitColumns()
        End If
    End Sub

    ''' <summary>The period starts on the first of the month; the approved orders still pending are listed.</summary>
    Private Sub ProductosOC_Ventas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        deFechaInicio2.EditValue = deFechaInicio.EditValue
        deFechaFin2.EditValue = deFechaFin.EditValue
        Try
            TBOC = Compra_Orden_BL.Listar_Todos_Cabecera(deFechaInicio.EditValue, deFechaFin.EditValue, "a.flag_aprobado='S' AND a.codigo_estado NOT IN ('05','10')")
            gcCabecera.DataSource = TBOC
            gvCabecera.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
