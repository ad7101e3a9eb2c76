' Shows records from BloqueosMacAddress_BL in a grid and lets the user add, edit, delete, annul,
' export and audit them through modal dialogs. Loading is split across the hiloDatos background
' worker: actualizar locks the toolbar and starts it, actualizar_inicio fetches on the worker
' thread, and actualizar_fin rebinds on the UI thread. The fields TB and msg_error carry the
' fetched table and any error between those two halves. Dialogs that change data set their Tag to
' "1", and only then is the grid reloaded.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class BloqueosMacAddress
    ''' <summary>
    ''' Filled on the worker thread and bound to the grid only in actualizar_fin, after the worker
    ''' has finished.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Holds the last load exception's message until actualizar_fin shows it and clears it. An
    ''' empty value means the load succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New BloqueosMacAddress_BL
    Public Sub inicio()
        actualizar()
    End Sub

    ''' <summary>
    ''' Opens the edit dialog without setting Id. If the dialog is cancelled, its Tag is not "1" and
    ''' the grid is not reloaded.
    ''' </summary>
    Public Sub nuevo()

        Dim PE As New BloqueosMacAddressEdit
        PE.ShowDialog()
        If PE.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub editar()
        ' The grid's double-click also routes here, so hiding the edit button disables editing
        ' from both places.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' With no focused row the cell value is Nothing, so no dialog opens.
            If gvPrincipal.GetFocusedRowCellValue("idmac") <> Nothing Then
                Dim PE As New BloqueosMacAddressEdit
                PE.Id = CInt(gvPrincipal.GetFocusedRowCellValue("idmac"))
                PE.ShowDialog()
                If PE.Tag = "1" Then
                    actualizar()
                End If
            End If

        End If
    End Sub

    Public Sub anular()


        ' Rows whose CODIGO_ESTADO is "02" are skipped silently, with no prompt or alert.
        If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then
            Dim PE As New Mensaje_Confirmacion
            PE.Titulo = "Pregunta"
            PE.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            PE.ShowDialog()
            If PE.Respuesta Then
                ' The BL call's Boolean result decides between the success alert with a reload and
                ' the denial alert, which leaves the grid as it is.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If

            End If
        End If
    End Sub

    Public Sub eliminar()
        ' With no focused row nothing happens. Otherwise deletion waits for the confirmation
        ' dialog's Respuesta.
        If gvPrincipal.GetFocusedRowCellValue("idmac") <> Nothing Then
            Dim PE As New Mensaje_Confirmacion
            PE.Titulo = "Pregunta"
            PE.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            PE.ShowDialog()
            If PE.Respuesta Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idmac")) Then

                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        Dim archivo As String
        ' GetTempFileName creates a temp file, and the suffix is appended to that file's full name
        ' to form a new path beside it. The export then opens with whatever application the system
        ' associates with .xls.
        archivo = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)


    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Dim Frm As New Ver_Auditoria
            Frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")
            Frm.ShowDialog()
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()

        ' Disabling every button that can trigger a reload keeps a second RunWorkerAsync from
        ' being called while the worker is busy, which BackgroundWorker rejects with an exception.
        Me.btnNuevo.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnAuditoria.Enabled = False
        Me.btnBuscar.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.lblProgreso.Visible = True
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        hiloDatos.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls. Exceptions are caught and stored
    ''' rather than thrown, and actualizar_fin reports them.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BL.traerTodos(Nothing, Nothing)
        Catch ex As Exception
            msg_error = ex.Message

        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread when the worker completes, on both success and failure.
    ''' </summary>
    Public Sub actualizar_fin()
        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnAuditoria.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.lblProgreso.Visible = False
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never


        ' On failure TB is not rebound, so the grid keeps its previous rows. Clearing msg_error
        ' lets the next load start as a success unless it fails too.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' DoWork only fetches; all UI work waits for RunWorkerCompleted.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' The form's first data load starts asynchronously here.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
