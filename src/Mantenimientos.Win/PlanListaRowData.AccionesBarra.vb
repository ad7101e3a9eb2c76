' A form that loads a plan's detail rows into a grid on a background worker and offers toolbar
' actions to add a record, export, view auditing, refresh and close. Each load goes through
' actualizar, which starts hiloDatos; its DoWork runs actualizar_inicio, and its
' RunWorkerCompleted runs actualizar_fin. Shared fields carry the result between the two threads:
' TBDetalle holds the fetched rows and msg_error holds any failure message. actualizar_fin reads
' and clears that message, so actualizar_inicio should only run through the worker.
Partial Public Class PlanListaRowData
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' INICIO
    ''' </summary>
    Public Sub inicio()
        actualizar()
    End Sub

    ''' <summary>
    ''' NUEVO
    ''' </summary>
    Public Sub nuevo()
        '------------------------------------------
        Dim registro As New Plan_Edit
        registro.Id_Registro = 0
        ' ShowDialog blocks until the editor closes, so the reload on the next line runs only
        ' after the user is done there, with Id_Registro set to zero beforehand.
        registro.ShowDialog()
        actualizar()
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' EXPORTAR
    ''' </summary>
    Public Sub exportar()
        '------------------------------------------
        Dim ruta As String
        ' GetTempFileName creates an empty temporary file and returns its path; appending
        ' "_datos.xls" gives a different name next to it, so the export writes a second file.
        ruta = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        '------------------------------------------
        gvDetalle.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Starting a process on a file path opens the exported file with whatever program is
        ' associated with .xls.
        Process.Start(ruta)
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' AUDITORIA
    ''' </summary>
    Public Sub auditoria()
        '------------------------------------------
        If gvDetalle.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            ' The focused row's idauditoria cell is converted to Integer and handed to
            ' Util.Auditoria.
            Call Util.Auditoria(CType(gvDetalle.GetFocusedRowCellValue("idauditoria"), Integer))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' SALIR
    ''' </summary>
    Public Sub salir()
        '------------------------------------------
        Me.Close()
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' ACTUALIZAR
    ''' </summary>
    Public Sub actualizar()
        '------------------------------------------
        If hiloDatos.IsBusy Then
            AlertControl1.Show(Me, "Se esta procesando una consulta previa.", "", My.Resources.problema)
            Exit Sub
        End If
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' DoWork runs actualizar_inicio on a pool thread and RunWorkerCompleted runs
        ' actualizar_fin back on the UI thread. A call made while a load is still running does
        ' not start another one.
        hiloDatos.RunWorkerAsync()
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' Proceso pesado
    ''' </summary>
    Public Sub actualizar_inicio()
        '------------------------------------------
        Try
            ' Exceptions are caught here on the worker thread and kept only as text in msg_error,
            ' so actualizar_fin checks that field and not the completion event's error.
            TBDetalle = BL.TraerPlanBA(IdPlan, NroFase, 0)
        Catch ex As System.Exception
            msg_error = ex.Message
        End Try
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' Actualizar la interface grafica
    ''' </summary>
    Public Sub actualizar_fin()
        '------------------------------------------
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '------------------------------------------
        If Me.msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing the message means the next successful load is not reported as a failure;
            ' the grid keeps its previously bound data because the exit skips rebinding.
            Me.msg_error = ""
            Exit Sub
        Else
            '------------------------------------------
            gcDetalle.DataSource = TBDetalle
            ' Column widths are recalculated after each rebinding so they fit the newly loaded
            ' rows.
            gvDetalle.BestFitColumns()
            '------------------------------------------
        End If
        '------------------------------------------
    End Sub

#Region "eventos"

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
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

    ''' <summary>
    ''' The handler names differ from the worker field; Handles hiloDatos ties them to it.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        actualizar()
    End Sub

    ''' <summary>
    ''' Loading the form triggers the first data load through inicio.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        VerDetalle()
    End Sub

#End Region


    Private Sub VerDetalle()

    End Sub
End Class
