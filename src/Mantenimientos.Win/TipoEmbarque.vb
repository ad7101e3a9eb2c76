' Lists the records returned by TipoEmbarque_BL.traerTodos in a DevExpress grid and routes toolbar
' clicks to create, edit, void, export and view audit history. Loading runs on the hiloDatos
' background worker: actualizar disables the toolbar and starts the worker, actualizar_inicio
' fetches into TB off the UI thread, and actualizar_fin re-enables the buttons and then either
' binds TB or shows the error stored in msg_error. Edit dialogs report a save by setting their Tag
' to "1", which triggers a reload. Row actions read the focused row's idtipo_embarque,
' codigo_estado, concepto and idauditoria columns.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Data

Public Class TipoEmbarque

    'DATOS PARA ARMAR BUSQUEDA
    Dim TB As New DataTable

    'DATOS PARA ELIMINAR
    Dim msg_error As String

    'varable de mantenimiento
    Dim BL As New TipoEmbarque_BL

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()

        Dim f As New TipoEmbarqueEdit
        ' The dialog is modal, so Tag is read only after it closes; any Tag other than "1" leaves
        ' the grid as it is.
        f.ShowDialog()

        'verificamos si la ventana hijo guardo datos
        If f.Tag = "1" Then
            actualizar()
        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' The visibility check also applies to double-click editing, so a hidden edit button blocks
    ''' both paths.
    ''' </summary>
    Public Sub editar()

        'consultamos si tiene acceso
        If btnEditar.Visibility <> BarItemVisibility.Always Then
            Exit Sub
        End If

        'consultamos si hay una fila seleccionada
        If gvPrincipal.GetFocusedRowCellValue("idtipo_embarque") = Nothing Then
            Exit Sub
        End If


        Dim f As New TipoEmbarqueEdit
        ' Passing the focused row's key lets the dialog load that record instead of starting a new
        ' one.
        f.Id = gvPrincipal.GetFocusedRowCellValue("idtipo_embarque")
        f.ShowDialog()

        'verificamos si la ventana hijo guardo datos
        'para actualizar la grilla & seleccionar el registro insertado
        If f.Tag = "1" Then
            actualizar()
        End If
        f.Dispose()

    End Sub

    Public Sub anular()

        Dim msg As Mensaje_Confirmacion
        If gvPrincipal.GetFocusedRowCellValue("idtipo_embarque") = Nothing Then
            Exit Sub
        End If
        ' Rows whose codigo_estado is "02" are ignored with no prompt; only other rows reach the
        ' confirmation dialog.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "02" Then
            msg = New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("concepto") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' Both the row key and its audit id go to the business layer; a True result
                ' reloads the grid, and False only shows an alert.
                If BL.anular(gvPrincipal.GetFocusedRowCellValue("idtipo_embarque"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If


    End Sub

    Public Sub eliminar()

    End Sub

    Public Sub exportar()

        ' GetTempFileName creates a temporary file, and the added "_datos.xls" suffix gives a
        ' separate path whose extension lets Process.Start open it with the associated spreadsheet
        ' program.
        Dim path As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(path)

    End Sub

    Public Sub auditoria()

        ' Returns silently when no row is focused or the row has no audit id.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") = Nothing Then
            Exit Sub
        End If

        Dim f As New Ver_Auditoria
        f.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
        f.ShowDialog()
        f.Dispose()

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()

        'Actualizamos datos
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = BarItemVisibility.Always

        ' BackgroundWorker.RunWorkerAsync throws if the worker is still running, so the buttons
        ' are disabled first to keep them from starting a second load while one is pending.
        hiloDatos.RunWorkerAsync()

    End Sub

    Sub actualizar_inicio()
        Try
            ' Runs on the worker thread and so touches no controls; any exception is caught and
            ' kept in msg_error instead of escaping the worker.
            TB = BL.traerTodos
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Sub actualizar_fin()

        ' Called from RunWorkerCompleted, which runs on the UI thread, so controls can be updated
        ' here.
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = BarItemVisibility.Never

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' On success the grid is rebound to the new table and the columns are resized to fit
            ' their content.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If


    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        ' Although named Click, this handler is wired to DoubleClick, which opens the focused row
        ' for editing.
        editar()
    End Sub
End Class
