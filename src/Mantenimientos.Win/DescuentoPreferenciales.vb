' Shows preferential discount records in a grid and lets the user create, edit, void, delete,
' export and audit the focused row. Data is loaded off the UI thread. actualizar shows the
' progress item, disables the controls and starts hiloDatos. Its DoWork runs actualizar_inicio,
' which fills TB or stores msg_error, and RunWorkerCompleted runs actualizar_fin, which re-enables
' the controls and then either shows the error or binds TB. The create and edit dialogs report a
' save by setting their Tag to "1", and only then is the list reloaded.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class DescuentoPreferenciales

    ''' <summary>
    ''' Written on the worker thread in actualizar_inicio and read on the UI thread in
    ''' actualizar_fin once the worker has completed.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' An empty value means the last load succeeded. actualizar_fin clears it after showing it so
    ''' that the next load starts clean.
    ''' </summary>
    Private msg_error As String

    Private BL As New TelviZo.BusinessLogic.DescuentosPreferenciales_BL

    Public Sub inicio()
        actualizar()
    End Sub
    ''' <summary>
    ''' The list is reloaded only when the dialog sets Tag to "1", so a cancelled dialog costs no
    ''' round trip.
    ''' </summary>
    Public Sub nuevo()
        Dim f As New DescuentosPreferenciales2Edit
        f.ShowDialog()
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' This visibility check is also reached from the grid double-click, so double-clicking
        ' cannot open the editor while the edit button is hidden.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            Dim f As DescuentosPreferenciales2Edit
            ' If no row is focused, the editor is not opened.
            If gvPrincipal.GetFocusedRowCellValue("idpersona") <> Nothing Then
                f = New DescuentosPreferenciales2Edit
                f.Id = gvPrincipal.GetFocusedRowCellValue("idpersona")
                f.ShowDialog()
                If f.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then


            Dim mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Pregunta"
            mensaje.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            mensaje.ShowDialog()
            If mensaje.Respuesta = True Then
                ' Voiding is keyed by the row's idpartida and idauditoria. The Boolean result
                ' selects the success alert, which is followed by a reload, or the denial alert.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idpersona") <> Nothing Then
            Dim mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Pregunta"
            mensaje.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            mensaje.ShowDialog()
            If mensaje.Respuesta = True Then
                ' Deletion is keyed by idpersona. A False result leaves the grid untouched and
                ' only shows the denial alert.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpersona")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName creates an empty temp file. Appending the suffix gives a separate,
        ' unused path, so a name like tmpA1.tmp becomes tmpA1.tmp_datos.xls.
        Dim rutex As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(rutex)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(rutex)
    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Close()
    End Sub
    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        ' The controls are disabled before the worker starts so the buttons cannot launch a second
        ' run, because RunWorkerAsync throws if the worker is already busy.
        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' x is late-bound, so the enabled property is resolved at run time for each matched
        ' control type.
        For Each x In GroupControl1.Controls
            Select Case True
                Case TypeOf x Is DevExpress.XtraEditors.LookUpEdit Or TypeOf x Is DevExpress.XtraEditors.SimpleButton Or _
                     TypeOf x Is DevExpress.XtraEditors.DateEdit Or TypeOf x Is DevExpress.XtraEditors.SpinEdit Or _
                     TypeOf x Is DevExpress.XtraEditors.TextEdit
                    x.enabled = sw
                Case TypeOf x Is UC_Buscador_Nuevo
                    x.enabled = sw
            End Select
        Next
        For Each x In BarManager1.Items
            If TypeOf x Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Large bar buttons with a non-empty Tag are never toggled here and keep the state
                ' set for them elsewhere.
                If x.tag = "" Then
                    x.enabled = sw
                End If
            End If
        Next
    End Sub
    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it must not touch controls. Any failure is turned into
            ' msg_error instead of escaping the worker.
            TB = BL.traerTodos(Date.MinValue, Date.MinValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the grid keeps its previous DataSource, so the old rows stay visible.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "No se pudo cargar la lista de registros", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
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
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' A double-click on the grid goes through editar and therefore follows the same visibility and
    ''' focused-row checks as the edit button.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
