' Lists approval group headers in a grid and lets the user create, edit, annul and export them.
' Load calls inicio, which calls actualizar. That starts BackgroundWorker1, whose DoWork runs
' hilo_inicio to fill TBAprobaciones away from the UI thread. RunWorkerCompleted then reports any
' error and calls hilo_fin to bind that table to the grid. The new and edit dialogs are modal, and
' the grid reloads after each one closes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Public Class GrupoAprobadores
    ''' <summary>
    ''' Written only by hilo_inicio on the worker thread and read by hilo_fin on the UI thread. If a
    ''' load fails, the grid is bound to the previous table, or to this empty one on the first load.
    ''' </summary>
    Dim TBAprobaciones As New DataTable
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Public Sub inicio()
        Me.Text = "Grupo de Aprobadores"
        actualizar()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync throws if a load is still running, so a call made before hilo_fin runs
        ' is skipped.
        If BackgroundWorker1.IsBusy Then Return
        ' Shows the loading indicator, which hilo_fin hides again.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it only assigns the table and touches no controls.
    ''' </summary>
    Public Sub hilo_inicio()
        TBAprobaciones = Aprobaciones_BL.traerCabecerasGrupoAprobaciones
    End Sub

    Public Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        GridControl1.DataSource = TBAprobaciones
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim nuevo As New GrupoAprobacionesEdit
        nuevo.ShowDialog()

        ' The grid reloads whether or not the dialog saved anything.
        actualizar()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' If hilo_inicio throws, the message is shown, and hilo_fin still runs so the indicator is
        ' hidden.
        If e.Error IsNot Nothing Then
            AlertControl1.Show(Me, "Error", "No se pudieron cargar los grupos de aprobadores: " & e.Error.Message, "error", My.Resources.problema)
        End If
        hilo_fin()
    End Sub

    Private Sub aprobaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        inicio()
    End Sub

    Sub editar()
        ' A focused row with an empty name counts as no selection.
        If GridView1.GetFocusedRowCellValue("nombre") <> "" Then
            Dim editar As New GrupoAprobacionesEdit
            ' The id is set before ShowDialog so the dialog works on that record.
            editar.Id_Registro = GridView1.GetFocusedRowCellValue("idgrupo_aprobacion")
            editar.ShowDialog()
            actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Public Sub anular()
        If GridView1.GetFocusedRowCellValue("nombre") <> "" Then
            Dim confirmacion As New Mensaje_Confirmacion
            confirmacion.Titulo = "Grupo de  Aprobadores"
            confirmacion.Mensaje = "¿Esta seguro de eliminar al grupo seleccionado?"
            confirmacion.ShowDialog()
            If confirmacion.Respuesta Then
                ' An empty return means no approval uses the group. Any other text names the
                ' approval that blocks the deletion.
                Dim retorno As String = Aprobaciones_BL.buscarGrupoenAprobacion(GridView1.GetFocusedRowCellValue("idgrupo_aprobacion"))
                If retorno = "" Then
                    ' When this returns False, nothing is shown and the grid is not reloaded.
                    If Aprobaciones_BL.anulaGrupoAprobacion(GridView1.GetFocusedRowCellValue("idgrupo_aprobacion")) Then
                        ' The name is read before actualizar, so it still comes from the deleted
                        ' row.
                        AlertControl1.Show(Me, "Éxito", "Se elimino el grupo : " & GridView1.GetFocusedRowCellValue("nombre"), "", My.Resources.accept)
                        actualizar()
                    End If
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "Se encontró al grupo en la aprobación :" & retorno, "", My.Resources.problema)
                End If

            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un registro", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        ' Appending the .xls suffix to the temp file name gives a separate file that Process.Start
        ' opens with the program associated with .xls.
        Dim nombreArchivo As String = My.Computer.FileSystem.GetTempFileName() & "_Ordenes_Compra.xls"
        GridView1.ExportToXls(nombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(nombreArchivo)
    End Sub

End Class
