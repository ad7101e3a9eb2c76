' Drives a billing form that turns selected rows into sale documents. Picking a document type
' loads its series, which sets the next number, and its reasons; the reason in turn sets the
' inventory and movement options. Clicking a main-grid row copies its fields into the header and
' runs a background worker that locks the form until it completes. A second worker splits the list
' refresh into a background step and a completion step. Changing the payment form recomputes the
' due date from the emission date.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports CoreFact.Win.Util
Imports Mantenimientos.Win.Util
Imports DevExpress.XtraEditors

Partial Public Class FacturarGuias
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Moving focus off the detail grid closes its active editor, and UpdateCurrentRow then
        ' commits the pending row before anything is saved.
        deFechaInicio.Focus()
        gvDetalle.UpdateCurrentRow()
        deFechaInicio.Focus()
        Dim result As Boolean = Util.confirmacion("Pregunta", "¿Esta seguro de Generar los documentos?")
        If result = True Then
            ' After saving, the focused main row is reloaded so the header reflects the saved
            ' state.
            Grabar_Venta()
            verDetalle()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' Only the start step runs on the worker thread; the finish step runs in
        ' RunWorkerCompleted, which returns to the UI thread when the worker was started from it.
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> Nothing Then
            ' Series loads before reasons. Setting the default reason fires
            ' cboMotivo_EditValueChanged and so reconfigures the inventory controls.
            Serie()
            traerMotivos()
        End If
    End Sub
    Sub traerMotivos()
        Try
            TBMotivos = Documento_BL.traerMotivos(busDocumento.Codigo, "")
            cboMotivo.Properties.DataSource = TBMotivos
            ' If several reasons are flagged as default, the last one matched stays selected.
            For Each row As DataRow In TBMotivos.Select("FLAG_PREDETERMINADO='S'")
                cboMotivo.EditValue = row("codigo_motivo")
            Next
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub Serie()
        Try
            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", cboEmpresas.EditValue)
            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0
                ' Looks up the selected series, or 0 when none is selected, and proposes the next
                ' number. If numero_actual is 120, txtNumero shows 121. When no row matches,
                ' numero_actual keeps its earlier value.
                For Each row As DataRow In TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))
                    numero_actual = row("numero_actual") + 1
                Next
                txtNumero.EditValue = numero_actual
            Else
                cbSerie.Properties.DataSource = Nothing
                txtNumero.EditValue = 0
                Me.AlertControl1.Show(Me, "Denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub cboMotivo_EditValueChanged(sender As Object, e As EventArgs) Handles cboMotivo.EditValueChanged
        configurarMotivos()
    End Sub
    Sub configurarMotivos()
        Try
            ' Resets to the editable defaults first, so moving away from a reason with
            ' FLAG_CONTRA_PEDIDO unlocks the controls again.
            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = True
            busAlmacen.Enabled = True
            cbMovimiento.Enabled = True
            ' Reloads the movement list before IDMOVIMIENTO is assigned below, so that value can
            ' be matched in the refreshed list.
            traerMovimientos()
            If (cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S") Then
                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")
                ' Warehouse document "005" takes its number from a series; any other code takes it
                ' from a correlative.
                If rgDocumentoAlmacen.EditValue = "005" Then
                    SerieGuias()
                Else
                    buscaCorrelativo()
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub traerMovimientos()
        Try
            ' Nothing loads unless both a warehouse and a document are chosen. When the document's
            ' first row has flag_notacredito "S", movements of type "E" are listed; otherwise type
            ' "S" is listed.
            If busAlmacen.EditValue <> Nothing Then
                If busDocumento.Codigo <> Nothing Then
                    If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "E")
                    Else
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "S")
                    End If
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub busCliente_Actualizado(Valor As String) Handles busCliente2.Actualizado
        actualizar()
    End Sub

    Private Sub btnBuscar_Click_1(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub gcPrincipal_Click_1(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        verDetalle()
    End Sub

    Sub verDetalle()
        ' With no focused row, or one without idkardex, nothing is loaded and the controls stay
        ' enabled.
        If gvPrincipal.GetFocusedRowCellValue("idkardex") = Nothing Then
            Exit Sub
        End If
        btnNuevo.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cbMoneda.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_moneda")
        busAlmacen.EditValue = gvPrincipal.GetFocusedRowCellValue("idalmacen")
        busCliente.Codigo = gvPrincipal.GetFocusedRowCellValue("idpersona")
        txtObs.EditValue = gvPrincipal.GetFocusedRowCellValue("comentario")
        ' Disabling the grid and btnNuevo keeps them from starting the worker again while it runs;
        ' RunWorkerAsync throws InvalidOperationException on a busy worker. verdetalleFin
        ' re-enables both.
        gcPrincipal.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub verDetalleInicio()
    End Sub

    Sub verdetalleFin()
        btnNuevo.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True
    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub

    Private Sub cbFormaPago_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbFormaPago.EditValueChanged
        ' Skips changes made before init is set, and skips events where the value did not change.
        If init = True Then
            If Me.cbFormaPago.EditValue <> Me.cbFormaPago.OldEditValue Then
                Me.Foma_Pago()
            End If
        End If
    End Sub

    Sub Foma_Pago()
        Try
            ' Due date is the emission date plus the days returned for the payment form. With 30
            ' days it falls 30 days after emission. If the emission date is empty or invalid,
            ' CDate throws and the alert is shown instead.
            Me.deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, TelviZo.BusinessLogic.Varios_BL.ObenerDiasPago(Me.cbFormaPago.EditValue), CDate(Me.deFechaEmision.EditValue))
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
