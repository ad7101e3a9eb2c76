' Lists withholding records between two dates in a grid, loading them on a BackgroundWorker so the
' form stays responsive, and edits the focused row through a modal Retencion form. actualizar
' copies the date editors into shared fields, disables the buttons and starts the worker.
' hilo_inicio runs on the worker thread and fills TB or Msje_Error. hilo_fin runs on completion,
' re-enables the buttons and either reports the error or binds TB to the grid. The shared fields
' are set before RunWorkerAsync and read only after completion, which keeps the two threads from
' touching them at once.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Retenciones
    Inherits System.Windows.Forms.Form

    Public Sub inicio()
        ' Defaults the range to the first day of the current month at midnight, so on the 17th it
        ' spans the 1st through now.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        actualizar()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a second request is refused
        ' with an alert instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' The dates are copied on the UI thread because the worker thread must not read the
            ' editors directly.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            ' Shows the progress item and disables the buttons until hilo_fin, blocking
            ' overlapping refreshes or edits during the load.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False

            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub hilo_inicio()

        ' Cleared first so an error from an earlier load is not reported again.
        Msje_Error = ""
        Try
            TB = Documento_Transaccion_BL.traerRetenciones(fechaIni, fechaFin)
        Catch ex As Exception
            ' The exception is kept as text rather than rethrown, and hilo_fin decides what to
            ' show from it.
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        ' On error it returns before rebinding, so the grid keeps whatever data it showed before.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If


        GridControl1.DataSource = TB
        GridView1.BestFitColumns()

    End Sub

    Public Sub editar()


    End Sub

    Private Sub Retenciones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Editing proceeds only when the focused row carries an idretencion greater than zero.
        If GridView1.GetFocusedRowCellValue("idretencion") > 0 Then
            'Llamamos a la interface de carga para editar
            Try
                Dim Fcarga As New Retencion
                Dim b As New Retencion_BE
                Dim lMovimientosB As List(Of Documento_Transaccion_BE.MovimientoBE)
                Dim mov As Documento_Transaccion_BE.MovimientoBE

                Fcarga.Idtransaccion = GridView1.GetFocusedRowCellValue("idtransaccion")
                ' The dialog is modal; its Tag is 1 only when the user saved, and any other value
                ' skips the save.
                Fcarga.ShowDialog()

                If Fcarga.Tag = 1 Then 'Clic en btnGuardar
                    b.Numero_establecimiento = Fcarga.txtEstablecimiento.EditValue
                    b.Punto_emision = Fcarga.txtPuntoEmision.EditValue
                    b.Numero_documento = Fcarga.txtNumero.EditValue
                    b.Rubro = Fcarga.txtRubro.EditValue
                    b.Autorizacion = Fcarga.txtAutorizacion.EditValue
                    b.Porcentaje = Fcarga.txtPorcentaje.EditValue
                    b.Importe = Fcarga.txtImporte.EditValue

                    b.Idtransaccion = GridView1.GetFocusedRowCellValue("idtransaccion")
                    b.Idmovimiento = Fcarga.Idmovimiento
                    b.Idretencion = Fcarga.Idretencion

                    lMovimientosB = New List(Of Documento_Transaccion_BE.MovimientoBE)
                    ' Builds one movement flagged "S" for the withholding amount, with tipo_cambio
                    ' 1 and dif_tc 0; an Importe of 12.50 becomes 12.50 in importe, importe_me and
                    ' importe_mn alike.
                    mov = New Documento_Transaccion_BE.MovimientoBE
                    mov.flag_retencion = "S"
                    mov.idtransaccion = GridView1.GetFocusedRowCellValue("idtransaccion")
                    mov.codigo_banco = ""
                    mov.cuenta_banco = ""
                    mov.fecha = Now
                    mov.importe = b.Importe
                    mov.importe_me = b.Importe
                    mov.importe_mn = b.Importe
                    mov.tipo_cambio = 1
                    mov.dif_tc = 0
                    mov.codigo_moneda = "01"
                    mov.idauditoria = GridView1.GetFocusedRowCellValue("idauditoria")
                    mov.idcompensacion = 0
                    mov.idliquidacion = 0
                    mov.idfinanciamiento = 0
                    lMovimientosB.Add(mov)

                    ' ExisteRetencion "N" inserts through guardaRetencionEcuador; any other value
                    ' updates through actualizaRetencionEcuador with the same entity and movement
                    ' list.
                    If Fcarga.ExisteRetencion = "N" Then
                        If Documento_Transaccion_BL.guardaRetencionEcuador(b, lMovimientosB) Then
                            AlertControl1.Show(Me, "Exito", "Se guadaron los datos de retención.", "", My.Resources.accept)
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "No se guardaron los dato.", "", My.Resources.problema)
                        End If
                    Else
                        If Documento_Transaccion_BL.actualizaRetencionEcuador(b, lMovimientosB) Then
                            AlertControl1.Show(Me, "Exito", "Se Actualziacion los datos de retención.", "", My.Resources.accept)
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "No se guardaron los dato.", "", My.Resources.problema)
                        End If
                    End If

                End If

                ' Reloads the list whether the dialog saved or not, so the grid reflects any
                ' change just made.
                actualizar()

            Catch ex As Exception
                ' An exception while building or saving skips the reload above and only reports
                ' the message.
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
            End Try

        End If
    End Sub

End Class
