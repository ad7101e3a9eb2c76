' Lists supplier import factors in a grid and lets the user add, edit, void, export, audit and
' bulk-import them. The Load event calls inicio, which calls actualizar. actualizar disables the
' toolbar and starts the hiloDatos worker. Its DoWork handler runs actualizar_inicio off the UI
' thread, which fills TB or msg_error. RunWorkerCompleted then runs actualizar_fin on the UI
' thread, which re-enables the toolbar and binds TB. Child dialogs trigger a reload only when they
' set their Tag to 1.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors

Public Class FactorImportacionProveedor

    ''' <summary>
    ''' Filled on the worker thread and read only in actualizar_fin, after the worker has completed.
    ''' </summary>
    Dim TB As New DataTable()
    ''' <summary>
    ''' Carries the worker's exception text to actualizar_fin. While it is Nothing or empty, the VB
    ''' comparison with "" treats it as no error. It is reset once shown.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New FactorImportacionProveedor_BL()

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim NuevaVentana As New FactorImportacionProveedorEdit()
        NuevaVentana.ShowDialog()
        ' A Tag of "1" means the dialog saved something. Closing without saving leaves the grid as
        ' it is.
        If NuevaVentana.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()

        ' Both the toolbar button and a grid double-click come here, so this check applies the
        ' button's visibility to both.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' The dialog opens only when the focused row has an id value.
            If gvPrincipal.GetFocusedRowCellValue("idfactor_importacion_proveedor") <> Nothing Then
                Dim NuevaVentana As New FactorImportacionProveedorEdit()
                NuevaVentana.Id = gvPrincipal.GetFocusedRowCellValue("idfactor_importacion_proveedor")
                NuevaVentana.ShowDialog()
                If NuevaVentana.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If

    End Sub

    Public Sub anular()
        ' Rows with state code "02" are left alone, and no confirmation is shown for them.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "02" Then
            Dim msg_confirmacion As New Mensaje_Confirmacion()
            msg_confirmacion.Titulo = "Pregunta"
            msg_confirmacion.Mensaje = "¿Esta seguro de anular el Proveedor " & gvPrincipal.GetFocusedRowCellValue("persona") & "?"
            msg_confirmacion.ShowDialog()
            If msg_confirmacion.Respuesta Then
                ' The record id and audit id come from the focused row. The grid reloads only when
                ' the void succeeds.
                If BL.anular(gvPrincipal.GetFocusedRowCellValue("idfactor_importacion_proveedor"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()

    End Sub
    Public Sub exportar()
        ' GetTempFileName creates a temp file and returns its path. Appending the suffix gives a
        ' second, separate name, such as tmp1A2.tmp_datos.xls. Process.Start then opens that file
        ' with the program associated with .xls.
        Dim file As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        System.Diagnostics.Process.Start(file)
    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim NuevaVentana As New Ver_Auditoria()
            NuevaVentana.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            NuevaVentana.ShowDialog()
        End If

    End Sub

    Public Sub salir()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Disabling these buttons keeps the user from starting a second load while the worker is busy.
    ''' RunWorkerAsync throws if it is called while the worker is still running.
    ''' </summary>
    Public Sub actualizar()
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        hiloDatos.RunWorkerAsync()

    End Sub

    Public Sub actualizar_inicio()
        Try

            ' Runs on the worker thread, so it touches no controls. An empty filter is passed, and
            ' any failure is stored rather than thrown.
            TB = BL.traerTodos("")

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork ends, whether the load succeeded or failed.
    ''' </summary>
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On error, the earlier data stays bound. The exception text is shown as the alert's extra
        ' text.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        ' BestFitColumns comes after binding so that the widths match the new rows.
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()


    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub


    ''' <summary>
    ''' A double-click on the grid follows the same gated path as the edit button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim formulario As New importarFactorImportacionProveedor
        formulario.ShowDialog()
        ' Each imported row is upserted, keyed on supplier name, shipment type and port, with
        ' state code "01". The calls run one after another on the UI thread. If an exception
        ' occurs, the loop stops, and rows already written stay saved.
        If formulario.Tag = 1 Then

            Dim cont As Integer = 0
            Dim tabla As DataTable = formulario.Tabla
            For Each fila As DataRow In tabla.Rows
                Dim fac As New FactorImportacionProveedor_BE
                fac.idPersona = fila.Item("idproveedor")
                fac.idTipo_Embarque = fila.Item("idEmbarque")
                fac.idpuerto = fila.Item("idpuerto")
                fac.factorChico = fila.Item("factor")
                fac.codigo_estado = "01"
                ' The match is by supplier name, with quotes doubled for the SQL literal (O'Brien
                ' becomes O''Brien), and by shipment type and port, as a factor is kept for each.
                Dim cod As DataTable = BL.traerTodos(" and p.persona ='" & fila.Item("proveedor").ToString().Replace("'", "''") & "' and a.idtipo_embarque = " & fac.idTipo_Embarque & " and a.idpuerto = " & fac.idpuerto)
                ' With no match the row is inserted. Otherwise the first match's id is reused and
                ' that record is updated, so any further matches are not touched.
                If cod.Rows.Count = 0 Then
                    BL.nuevo(fac)
                Else
                    fac.idFactor_Importacion_Proveedor = cod.Rows(0).Item("idFactor_Importacion_Proveedor")
                    BL.actualizar(fac)

                End If

            Next

            ' Shown only after every row is processed, followed by a reload so the grid shows the
            ' imported values.
            AlertControl1.Show(Me, "Éxito", "Se Importaron los datos correctamente.", "", My.Resources.Resources.accept)
            actualizar()
        End If
    End Sub
End Class
