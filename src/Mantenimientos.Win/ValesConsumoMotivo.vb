' Windows form listing consumption-voucher reasons in a grid, with toolbar actions for creating,
' editing, voiding, deleting, exporting and auditing rows. Loading runs on the hiloDatos
' BackgroundWorker: actualizar disables the controls and starts the worker, actualizar_inicio
' fetches the table off the UI thread, and actualizar_fin binds it back on the UI thread. TB and
' msg_error carry the result and any failure between those two steps. Every action that changes
' data ends by calling actualizar again, so the grid always reloads from the business layer.
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

Public Class ValesConsumoMotivo

#Region "Declaraciones"

    ''' <summary>
    ''' Most recently loaded table; if a load fails it keeps the previous table, because TB is only
    ''' replaced when traerTodos returns.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Filled by the worker thread on failure and read on the UI thread; an empty value means the
    ''' last load succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New ValesMotivo_BL
#End Region

#Region "Metodos Generales"

    Sub inicio()
        actualizar()
    End Sub
    ''' <summary>
    ''' The edit dialog sets its Tag to "1" when it has saved, so the grid reloads only in that
    ''' case.
    ''' </summary>
    Sub nuevo()
        Dim FAE As New ValesConsumoMotivoEdit
        FAE.ShowDialog()
        If FAE.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Sub editar()
        ' When the edit button is hidden, grid clicks cannot open the dialog either, because they
        ' also come through this method.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            Dim FAE As ValesConsumoMotivoEdit
            ' A Nothing value here means no row has focus, so nothing opens.
            If gvPrincipal.GetFocusedRowCellValue("idmotivo") <> Nothing Then
                FAE = New ValesConsumoMotivoEdit
                FAE.Id = gvPrincipal.GetFocusedRowCellValue("idmotivo")
                FAE.ShowDialog()
                If FAE.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If

    End Sub

    Sub anular()
        Dim msg As Mensaje_Confirmacion

        ' Rows whose codigo_estado is "05" are skipped without asking the user.
        If gvPrincipal.GetFocusedRowCellValue("idmotivo") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            msg = New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()

            If msg.Respuesta = True Then
                ' The void call takes idpartida and idauditoria from the focused row, not
                ' idmotivo; a False result shows a denial alert and leaves the grid as it was.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If

            End If

        End If

    End Sub
    Sub eliminar()
        Dim msg As Mensaje_Confirmacion
        If gvPrincipal.GetFocusedRowCellValue("idmotivo") <> Nothing Then
            msg = New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el Motivo " & gvPrincipal.GetFocusedRowCellValue("motivo") & "?"
            msg.ShowDialog()

            If msg.Respuesta = True Then
                ' The grid reloads only after a successful delete; on failure the row stays in
                ' place.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idmotivo")) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If

            End If

        End If
    End Sub

    Sub exportar()
        Dim archivo As String
        ' Appending "_datos.xls" to a temp file name gives a unique file name in the Windows temp
        ' folder.
        archivo = My.Computer.FileSystem.GetTempFileName & "_datos.xls"

        gvPrincipal.ExportToXls(archivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file in the program the system associates with .xls files.
        Process.Start(archivo)

    End Sub

    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            ' Shown when the focused row has no audit id or no row has focus.
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' Order matters: the controls are disabled before the worker starts, so the user cannot
        ' start a second load while one is running.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Passing False disables the editors, buttons and search control in GroupControl1 and the
    ''' large bar buttons; passing True enables them again.
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl In Me.GroupControl1.Controls
            If TypeOf (ctrl) Is DevExpress.XtraEditors.LookUpEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SimpleButton _
              Or TypeOf (ctrl) Is DevExpress.XtraEditors.DateEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SpinEdit _
              Or TypeOf (ctrl) Is DevExpress.XtraEditors.TextEdit Then

                ctrl.enabled = sw

            End If
            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If

        Next

        For Each ctrl In Me.BarManager1.Items
            If TypeOf (ctrl) Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are left as they are, so this loop never turns
                ' their enabled state on or off.
                If ctrl.tag = "" Then
                    ctrl.enabled = sw
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it only sets fields and never touches controls; any exception
    ''' is kept as text for actualizar_fin to show.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            TB = BL.traerTodos(Nothing, Nothing)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker ends, and re-enables the controls whether the load
    ''' worked or failed.
    ''' </summary>
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared after showing, so the next successful load binds its data instead of showing
            ' the old error again.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Column widths are fitted again after each rebind to match the new data.
            gvPrincipal.BestFitColumns()
        End If
    End Sub

#End Region

#Region "Evento de Botones"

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

#End Region

#Region " Manejador del Background Worker "

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
#End Region

#Region "Eventos"

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        ' RunWorkerAsync throws while the worker is busy, and an edit ends in a reload, so clicks
        ' during a load are ignored.
        If hiloDatos.IsBusy Then Exit Sub
        editar()
    End Sub

#End Region

End Class
