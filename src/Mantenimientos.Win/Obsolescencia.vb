' Shows the results of Kardex_BL.Listar_Obsolescencia for a date range in a grid, loading the data
' on the hiloDatos background worker. On load, inicio sets the range and calls actualizar, which
' locks the controls and starts the worker. DoWork runs actualizar_inicio, which fills TB or
' stores an error text in msg_error. RunWorkerCompleted then runs actualizar_fin on the UI thread,
' which unlocks the controls and either shows the error or binds TB. The toolbar actions for
' cancelling, deleting and editing records all finish by calling actualizar again.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Imaging
Imports DevExpress.XtraPrinting
Public Class Obsolescencia
    ''' <summary>
    ''' Holds the table from the last successful load. It is bound to the grid only in
    ''' actualizar_fin, so when a load fails the grid keeps showing the previous data.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Carries an exception message from the worker thread to actualizar_fin. Nothing or an empty
    ''' string means the load succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.Kardex_BL

#Region "Inicio"
    ''' <summary>
    ''' Sets the range from the first of the current month to today, so on the 17th it covers the
    ''' 1st through the 17th, and then starts the first load.
    ''' </summary>
    Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Private Sub Obsolescencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
#End Region

#Region "Metodos"
    ''' <summary>
    ''' Opens Liquidaciones modally and reloads only when that form sets its Tag to "1" before
    ''' closing.
    ''' </summary>
    Sub nuevo()
        Dim f As New Liquidaciones : f.ShowDialog()
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless btnEditar is shown with Always visibility, so hiding that button also
    ''' turns off editing by double-click.
    ''' </summary>
    Sub editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim f As New CriteriosExteriorEdit
                f.Id = gvPrincipal.GetFocusedRowCellValue("")
                f.ShowDialog()
                If f.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If

    End Sub

    Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' Passes both idpartida and idauditoria of the focused row and reloads only when
                ' Anula returns True.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"),
                            gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' Deletes by idpartida alone and reloads only on success.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Sub exportar()
        ' Appending "_datos.xls" to the temporary file's name gives a new path, so the export
        ' writes a separate file next to the empty temporary one.
        Dim tempFileName As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(tempFileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows has associated with .xls.
        System.Diagnostics.Process.Start(tempFileName)
    End Sub

    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The controls are locked before the worker starts, so the locked buttons cannot start it
    ''' again while it is busy. BackgroundWorker throws if RunWorkerAsync is called while it is
    ''' still running.
    ''' </summary>
    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' sw True enables and False disables. Only direct children of GroupControl1 are visited, and
    ''' toolbar large buttons that have a non-empty Tag are left as they are.
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        'Bloquea botones
        For Each c In GroupControl1.Controls
            If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Or
               TypeOf c Is DevExpress.XtraEditors.SimpleButton Or
               TypeOf c Is DevExpress.XtraEditors.DateEdit Or
               TypeOf c Is DevExpress.XtraEditors.SpinEdit Or
               TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next
        For Each c In BarManager1.Items
            If TypeOf c Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' In Visual Basic a Nothing Tag compares equal to "", so buttons with no Tag are
                ' toggled too.
                If c.tag = "" Then
                    c.enabled = sw
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Any exception is caught and stored in msg_error, so it never
    ''' reaches the RunWorkerCompleted event arguments.
    ''' </summary>
    Sub actualizar_inicio()
        'tabla principal
        Try
            TB = Kardex_BL.Listar_Obsolescencia(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker finishes. It clears msg_error after showing it, so
    ''' the next load starts without a leftover error.
    ''' </summary>
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Return
        End If

        gcPrincipal.DataSource = TB

        gvPrincipal.BestFitColumns()
    End Sub
#End Region

#Region "Opciones Barra"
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

#Region "Hilos"
    ''' <summary>
    ''' Runs the query off the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' Completion is raised back on the form's thread, which lets actualizar_fin touch the
    ''' controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
#End Region

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' Despite the name, this handles DoubleClick, so double-clicking a row opens the edit form.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

End Class
