' Lists criteria rows in a DevExpress grid, loads them off the UI thread and lets the user pick
' one to hand back to the caller. Load calls inicio, which starts the hiloDatos worker. Its DoWork
' runs actualizar_inicio to fill TB through CriteriosExterior_BL using the caller-set filtro, and
' its RunWorkerCompleted runs actualizar_fin to bind TB or report msg_error. Accepting stores the
' focused row in filas, sets Tag to "1" and closes, so a caller should read filas only when Tag is
' "1".
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel

Public Class CriteriosExteriorAdd
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Written on the worker thread in actualizar_inicio and read on the UI thread by
    ''' actualizar_fin and btnAceptar_ItemClick.
    ''' </summary>
    Dim TB As New Data.DataTable
    ''' <summary>
    ''' Carries an exception message from the worker to the completion handler, which clears it
    ''' after showing it so the next load starts clean.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New CriteriosExterior_BL

    Public Property filas As DataRow
    ''' <summary>
    ''' Appended after "and" to the query, so it must hold a condition before Load runs; for example
    ''' tipo='A' gives codigo_estado&lt;&gt;'05' and tipo='A'.
    ''' </summary>
    Public Property filtro As String
    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' The grid is reloaded only when the dialog left its Tag as "1".
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub editar()

    End Sub

    Public Sub anular()
        ' A focused row whose CODIGO_ESTADO is "02" is skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' Annulment needs both the row's idpartida and its IDAUDITORIA; the grid reloads
                ' only on success.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub eliminar()
        ' With no focused row the value is Nothing and the method does nothing.
        If gvPrincipal.GetFocusedRowCellValue("idcriterio") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idcriterio")) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        ' The workbook is a new file named after a fresh temp file plus a suffix, then opened with
        ' the program associated with .xls.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(archivo)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar() 'asincronico iniciar proceso
        ' BackgroundWorker raises an exception if RunWorkerAsync is called while a previous load
        ' is still running.
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio() ' cargar datos
        Try
            ' Errors are caught so the worker always completes; TB then keeps its previous rows
            ' and the message is reported afterwards.
            TB = BL.traerTodos(Nothing, Nothing, "codigo_estado<>'05' and " & filtro)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin() 'mostrar datos
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Columns are resized only after new data is bound, so widths match the fresh rows.
            gvPrincipal.BestFitColumns()
        End If
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        salir()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it only fills TB and msg_error and leaves the controls
    ''' untouched.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

    Private Sub btnAceptar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        If gvPrincipal.GetFocusedRowCellValue("idcriterio") <> Nothing Then
            ' The id is quoted into a DataTable filter; the loop keeps the last match, and if none
            ' is found filas keeps its earlier value.
            For Each fila As Data.DataRow In TB.Select("idcriterio='" & gvPrincipal.GetFocusedRowCellValue("idcriterio") & "'")
                filas = fila
            Next
            Me.Tag = "1"
            Me.Close()
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Criterio", "", My.Resources.Resources.problema)
        End If
    End Sub

    Private Sub btnSalir_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Closing here leaves Tag unset, which tells the caller no criterion was chosen.
        Me.Close()
    End Sub

End Class
