Imports TelviZo.BusinessLogic
' The history tab of this screen (attended orders and their lines) and the reload of the pending orders after an entry.
Partial Public Class ProductosOC

    ''' <summary>Approved orders still pending, between the dates of the first tab and of its supplier.</summary>
    Sub actualizar()
        Try
            Dim filtro As String = "a.flag_aprobado='S' AND a.codigo_estado NOT IN ('05','10')"
            If Val(cboProveedor.Codigo) > 0 Then filtro &= " AND a.idpersona=" & CInt(cboProveedor.Codigo)
            TBOC = Compra_Orden_BL.Listar_Todos_Cabecera(deFechaInicio.EditValue, deFechaFin.EditValue, filtro)
            gcCabecera.DataSource = TBOC
            gvCabecera.BestFitColumns()
            gcDetalle.DataSource = Nothing
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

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

    ''' <summary>Worker thread: the lines of the focused order of the tab shown (pending orders get the columns of the entry: ok, recepcionar, porRecepcionar).</summary>
    Sub hilo_inicio()
        msg_error_historico = ""
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                TBDet = Compra_Orden_BL.Listar_Todos_Detalles(CInt(Val(gvCabecera.GetFocusedRowCellValue("idorden") & "")))
                TBDet.Columns.Add("ok", GetType(Boolean))
                TBDet.Columns.Add("recepcionar", GetType(Decimal))
                TBDet.Columns.Add("porRecepcionar", GetType(Decimal))
                ' The entry (ingresoAlmacen) reads the order's supplier and tax with each line (from the lines' query); bottles are counted only by
                ' the credentials that sell in boxes and bottles.
                For Each c In {"tolerancia_ingreso", "botellasOC", "atendidoBotellas", "recepcionarBotellas", "porRecepcionarBotellas"}
                    TBDet.Columns.Add(c, GetType(Decimal)).DefaultValue = 0D
                Next
                For Each row As DataRow In TBDet.Rows
                    For Each c In {"tolerancia_ingreso", "botellasOC", "atendidoBotellas", "recepcionarBotellas", "porRecepcionarBotellas"}
                        row(c) = 0D
                    Next
                    row("ok") = False
                    row("recepcionar") = 0
                    row("porRecepcionar") = row("cantidad") - row("cantidad_atendida")
                Next
                TBDet.AcceptChanges()
            Else
                TBHistoricoDet = Compra_Orden_BL.Listar_Todos_Detalles(CInt(gvCabeceraH.GetFocusedRowCellValue("idorden")))
            End If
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
            gcDetalleH.DataSource = TBHistoricoDet
            gvDetalleH.BestFitColumns()
        End If
    End Sub

    ''' <summary>The period starts on the first of the month; the categories and the pending orders are loaded.</summary>
    Private Sub ProductosOC_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        deFechaInicio2.EditValue = deFechaInicio.EditValue
        deFechaFin2.EditValue = deFechaFin.EditValue
        cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB2(True)
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>As the history grid: the focused order's lines, read on the worker.</summary>
    Private Sub gcCabecera_Click(ByVal sender As Object, ByVal e As EventArgs) Handles gcCabecera.Click
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, Espere por favor.", "", My.Resources.problema)
            Exit Sub
        End If
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
        gcDetalle.DataSource = Nothing
    End Sub

End Class
