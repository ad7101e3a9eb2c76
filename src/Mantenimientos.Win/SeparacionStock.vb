' Lists separation headers for a date range, shows the detail lines of the clicked header, and
' launches edit, void, deliver and Excel-export actions on the focused row. On load, the date
' editors are set and the header grid is filled through SeparacionStock_BL. A single click on the
' header grid starts BackgroundWorker1, which fills TB2 and msg_error off the UI thread. The
' completion handler then binds or reports the result. Void and deliver confirm through
' Mensaje_Confirmacion, call the business layer, and reload the headers on success.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class SeparacionStock

    ''' <summary>
    ''' Passed unchanged to Buscar_Cabecera as the filter entity for every header search.
    ''' </summary>
    Public Property BE As New SeparacionStock_BE

    ''' <summary>
    ''' Header table bound to gcCabecera, replaced on each successful Buscar.
    ''' </summary>
    Private TB As DataTable
    ''' <summary>
    ''' Detail rows written by hilo_inicio on the worker thread and bound only in hilo_fin, after
    ''' the worker completes.
    ''' </summary>
    Private TB2 As DataTable
    ''' <summary>
    ''' Empty string means the last detail load succeeded; hilo_inicio resets it before each load so
    ''' an old error is not shown again.
    ''' </summary>
    Private msg_error As String = ""

    ''' <summary>
    ''' On failure the alert shows ex.Message, and the grid keeps whatever it displayed before.
    ''' </summary>
    Public Sub Buscar()
        Try
            TB = SeparacionStock_BL.Buscar_Cabecera(BE, deFechaInicio.EditValue, deFechaFin.EditValue)
            gcCabecera.DataSource = TB
            gvCabecera.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' If today is the 15th, the range runs from the 1st at midnight to the current time, because
    ''' Now carries the time of day.
    ''' </summary>
    Public Sub CargarParametros()
        deFechaFin.EditValue = Now
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub
    Private Sub SeparacionStock_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The dates must be set first, since Buscar reads both date editors.
        CargarParametros()
        Buscar()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim f As New SeparacionStock_Edit
        ' Zero id and zero audit id are passed for a new record; strEditar is left unset here,
        ' while editar sets it to 1.
        f.IdSeparacionStock = 0
        f.strIdAuditoria = 0
        f.Padre = Me
        f.ShowDialog()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick

    End Sub
    ''' <summary>
    ''' Opens the edit form only when the focused IDSEPARACION is nonzero, copying that row's fields
    ''' into the form's properties.
    ''' </summary>
    Public Sub editar()
        If gvCabecera.GetFocusedRowCellValue("IDSEPARACION") <> 0 Then
            Dim f As New SeparacionStock_Edit
            f.IdSeparacionStock = gvCabecera.GetFocusedRowCellValue("IDSEPARACION")
            f.strIdAuditoria = gvCabecera.GetFocusedRowCellValue("IDAUDITORIA")
            f.strGlosa = gvCabecera.GetFocusedRowCellValue("GLOSA")
            f.strFechaEmision = gvCabecera.GetFocusedRowCellValue("FECHA_EMISION")
            f.strCodigoEstado = gvCabecera.GetFocusedRowCellValue("CODIGO_ESTADO")

            f.strIdSeparacionTipo = gvCabecera.GetFocusedRowCellValue("IDSEPARACION_TIPO")
            f.strIdOrden = gvCabecera.GetFocusedRowCellValue("IDORDEN")
            ' A DBNull order number becomes 0 before it is assigned.
            f.strNumeroOrden = IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("NUMERO_ORDEN")), 0, gvCabecera.GetFocusedRowCellValue("NUMERO_ORDEN"))
            f.strEditar = 1

            f.Padre = Me
            f.ShowDialog()
        End If
    End Sub

#Region "BACKGROUND DETALLE"
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Appending "" and applying Val turns a null or empty id into 0,
    ''' and CLng keeps only a whole number in the filter text. For example, id 42 gives " and
    ''' b.IDSEPARACION='42' ".
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            msg_error = ""
            TB2 = SeparacionStock_BL.Buscar_Detalle(" and b.IDSEPARACION='" & CLng(Val(gvCabecera.GetFocusedRowCellValue("IDSEPARACION") & "")) & "' ")
        Catch ex As Exception
            msg_error = ex.Message
            ' Nothing here makes hilo_fin bind an empty detail grid instead of stale rows.
            TB2 = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Runs after the worker completes. It re-enables the buttons, reports any error, binds TB2 and
    ''' hides the progress item shown by the click handler.
    ''' </summary>
    Public Sub hilo_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
        End If
        gcDetalle.DataSource = TB2
        gvDetalle.BestFitColumns()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub
#End Region

    Private Sub gcSeparacion_Click(sender As Object, e As EventArgs) Handles gcCabecera.DoubleClick
        editar()
    End Sub
    Private Sub gcSeparacion_Click_1(sender As Object, e As EventArgs) Handles gcCabecera.Click
        ' Only one detail load runs at a time; a click while busy is rejected, not queued.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        Else
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub btnExportarDetalle_Click(sender As Object, e As EventArgs)
        Exportar("cabecera")
    End Sub
    ''' <summary>
    ''' "cabecera" exports the header grid. "detail" exports the detail grid and only applies when a
    ''' header is focused. Any other value leaves basePath Nothing, so no alert is shown and no file
    ''' is opened.
    ''' </summary>
    Public Sub Exportar(valor As String)
        Dim basePath As String
        If valor = "cabecera" Then
            basePath = "Separacion_Cabecera_.xls"
            gvCabecera.ExportToXls(basePath)
        ElseIf valor = "detalle" And gvCabecera.GetFocusedRowCellValue("IDSEPARACION") <> 0 Then
            ' For id 42 this gives "Separacion_detalle42_.xls". The name is relative, so it
            ' resolves against the process's current directory.
            basePath = "Separacion_detalle" & gvCabecera.GetFocusedRowCellValue("IDSEPARACION") & "_.xls"
            gvDetalle.ExportToXls(basePath)
        End If
        If basePath IsNot Nothing Then
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the written file with the application associated with .xls.
            System.Diagnostics.Process.Start(basePath)
        End If
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar("detalle")
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    ''' <summary>
    ''' Acts only on a positive id whose CODIGO_ESTADO is neither "05" nor "23". The business call
    ''' runs only when the dialog's Tag is "1" and Respuesta is True. A False result from
    ''' SeparacionStock_BL.Anular shows nothing and skips the reload.
    ''' </summary>
    Public Sub Anular()
        Try
            If gvCabecera.GetFocusedRowCellValue("IDSEPARACION") > 0 Then
                If gvCabecera.GetFocusedRowCellValue("CODIGO_ESTADO") <> "05" And gvCabecera.GetFocusedRowCellValue("CODIGO_ESTADO") <> "23" Then
                    Dim f As New Mensaje_Confirmacion
                    f.Titulo = "Anular"
                    f.Mensaje = "¿Desea anular la Separacion N°: " & gvCabecera.GetFocusedRowCellValue("IDSEPARACION") & "?"
                    f.ShowDialog()
                    If f.Tag = "1" Then
                        If f.Respuesta = True Then
                            ' The id is captured before the call so the success message can use
                            ' it.
                            Dim NumCtaCte As String = gvCabecera.GetFocusedRowCellValue("IDSEPARACION")
                            If SeparacionStock_BL.Anular(gvCabecera.GetFocusedRowCellValue("IDSEPARACION"), gvCabecera.GetFocusedRowCellValue("IDAUDITORIA")) = True Then
                                AlertControl1.Show(Me, "Anulado", "Se anulo la Separacion N°: " & NumCtaCte, "", My.Resources.ok)
                                Buscar()
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "La Separacion ya fue anulada.", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Same gates and flow as Anular, with the same two excluded states, but it calls
    ''' SeparacionStock_BL.Entregado with the focused id and audit id.
    ''' </summary>
    Public Sub Entregado()

        Try
            If gvCabecera.GetFocusedRowCellValue("IDSEPARACION") > 0 Then
                If gvCabecera.GetFocusedRowCellValue("CODIGO_ESTADO") <> "23" And gvCabecera.GetFocusedRowCellValue("CODIGO_ESTADO") <> "05" Then
                    Dim f As New Mensaje_Confirmacion
                    f.Titulo = "Entregar"
                    f.Mensaje = "¿Desea Entregar la Separación N°: " & gvCabecera.GetFocusedRowCellValue("IDSEPARACION") & "?"
                    f.ShowDialog()

                    If f.Tag = "1" Then
                        If f.Respuesta = True Then
                            Dim NumCtaCte As String = gvCabecera.GetFocusedRowCellValue("IDSEPARACION")
                            If SeparacionStock_BL.Entregado(gvCabecera.GetFocusedRowCellValue("IDSEPARACION"), gvCabecera.GetFocusedRowCellValue("IDAUDITORIA")) = True Then
                                AlertControl1.Show(Me, "Entregar", "Se Entrego la Separación N°: " & NumCtaCte, "", My.Resources.ok)
                                Buscar()
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "La Separacion ya fue Entregada.", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnEntregado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntregado.ItemClick
        Entregado()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
End Class
