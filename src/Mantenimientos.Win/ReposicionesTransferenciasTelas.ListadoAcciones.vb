' Lists fabric transfers for a date range in one grid and shows the lines of the focused transfer
' in a second grid. The header query runs on BackgroundWorker1 so the form stays responsive.
' Actualizar copies the dates into shared fields, locks the toolbar and starts the worker.
' Actualizar_Inicio runs on the worker and fills TB or Msje_Error, and Actualizar_Fin then unlocks
' the toolbar and binds TB or shows the error. Row actions (cancel, close, audit, attend
' differences) read the focused row of GridView1, and cancel and close reload the list through
' Actualizar after the business layer reports success.
Imports TelviZo.BusinessEntities.Reposiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Imports Reportes.Win
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports Utilitarios
Imports DevExpress.XtraCharts
Imports System.Configuration

Partial Public Class ReposicionesTransferenciasTelas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Public Property BotonOC() As Boolean
        Get
            Return _botonOC
        End Get
        Set(ByVal value As Boolean)
            _botonOC = value
        End Set
    End Property

#Region "Eventos"

    ''' <summary>
    ''' Prompts only while a query is running. Yes requests cancellation and lets the form close. No
    ''' or Cancel sets e.Cancel, which keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    ''' <summary>
    ''' Cancellation is cooperative: CancellationPending is checked only after Actualizar_Inicio
    ''' returns, so a running query always finishes. Setting e.Cancel afterwards only stops its
    ''' result from being bound.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Actualizar_Fin touches toolbar items and grids, so it is skipped when the query was
        ' cancelled or the form is being torn down after closing.
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then
            Exit Sub
        End If
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub



#End Region

#Region "Procedimientos Generales"

    Sub Inicio()
        Try
            ' The default range runs from the first day of the current month to 31 days from now.
            ' For example, on 15 March it covers 1 March to 15 April.
            deFechaInicio.EditValue = New System.DateTime(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now.AddDays(31)
            ' Actualizar only starts the worker and returns at once, so verdetalle below runs
            ' before Actualizar_Fin binds GridControl2. It reads whatever row is focused at that
            ' moment.
            Actualizar()
            GridControl2.Focus()
            verdetalle()
            visor()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' When the app setting flag_verDetallePE is "S", the header and detail panels split the
    ''' container height evenly. Any other value, or a missing key, hides the detail panel and lets
    ''' the header panel fill the container. The halved height is a Double converted implicitly to
    ''' Integer, so a height of 401 gives 200.
    ''' </summary>
    Public Sub visor()
        If ConfigurationManager.AppSettings("flag_verDetallePE") = "S" Then
            SplitContainerControl1.Panel1.Height = (SplitContainerControl1.Height / 2)
            SplitContainerControl1.Panel2.Height = (SplitContainerControl1.Height / 2)
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub
 
    Sub personaliza()
  
    End Sub
    Sub almacenPorDefecto()
      
    End Sub

#End Region

#Region "Procedimientos de Cabecera"

    ''' <summary>
    ''' A second RunWorkerAsync on a busy worker would throw, so a new query is refused until the
    ''' previous one ends or is cancelled. The date editors are copied into fechaIni and fechaFin
    ''' here because the worker thread reads those fields, not the controls. The detail grid is
    ''' cleared so it does not show lines of a transfer from the previous list.
    ''' </summary>
    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = True
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = True
            btnCerrar.Enabled = False
            GridControl3.DataSource = Nothing
            GridView3.RefreshData()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub Actualizar_Inicio()
        ' Reset on every run, because Actualizar_Fin treats any non-empty message as a failure.
        ' Without the reset, an earlier error would be reported again.
        Msje_Error = ""
        Try
            ' The filter drops rows with codigo_estado 29 and keeps only rows whose idinterface
            ' equals 2, with a null idinterface counted as 0. Any exception is stored as text
            ' instead of escaping the worker.
            TB = Reposiciones_BL.Listar_Todos_Cabecera_tela(fechaIni, fechaFin, "a.codigo_estado not in('29') and isnull(a.idinterface,0) = 2 ")
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Buttons are re-enabled whether or not the query failed. On failure GridControl2 keeps its
    ''' previous data source, because TB is bound only on success. btnEditar is not re-enabled here.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnCerrar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Sub Exportar()
        ' GetTempFileName creates an empty .tmp file and returns its path. Appending the suffix
        ' gives a separate, unique .xlsx name beside it. Process.Start then opens that file with
        ' the application associated with .xlsx.
        Dim NomArchivoTemp As String = My.Computer.FileSystem.GetTempFileName & "_Lista_Transferencias.xlsx"
        GridView1.ExportToXlsx(NomArchivoTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(NomArchivoTemp)
    End Sub
    ''' <summary>
    ''' Requires this form to be an MDI child, since it walks Me.MdiParent. If an import window
    ''' tagged "Importar Reposiciones" is already open, it is focused instead of opening a second
    ''' one.
    ''' </summary>
    Sub Nuevo()
        For Each ChildForm As Form In Me.MdiParent.MdiChildren
            If ChildForm.Tag = "Importar Reposiciones" Then
                ChildForm.Focus()
                Exit Sub
            End If
        Next
        Dim ChildFormNew As New ReposicionesImportar
        ChildFormNew.Tag = "Importar Reposiciones"
        ChildFormNew.MdiParent = Me.MdiParent
        ChildFormNew.Show()
    End Sub

    Sub Editar()

    End Sub

    ''' <summary>
    ''' Cancelling needs a focused row with idreposicion above zero, codigo_estado "01" and
    ''' flag_enviado "N". With no focused row the cell value is Nothing, which compares as 0 and
    ''' leads to the "no record selected" alert. The action runs only if the confirmation dialog
    ''' returns Tag "1" and Respuesta True.
    ''' </summary>
    Sub Anular()
        Try
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "N" Then
                    Dim f1 As New Mensaje_Confirmacion
                    f1.Titulo = "Anular"
                    f1.Mensaje = "¿Desea anular la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    f1.ShowDialog()
                    If f1.Tag = "1" Then
                        If f1.Respuesta = True Then
                            ' The number is kept in a local so the result messages can still show
                            ' it after Actualizar reloads the grid and moves the focus.
                            Dim NroReposicion As String = GridView1.GetFocusedRowCellValue("idreposicion")
                            ' Sends the transfer id and its audit id. The list is reloaded only
                            ' when the business layer returns True.
                            If Reposiciones_BL.anular(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                AlertControl1.Show(Me, "Anulado", "se anulo la Transferencia N°: " & NroReposicion, "", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo la Transferencia n°: " & NroReposicion, "", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "La Transferencia no puede ser Anulada.", "", My.Resources.warning)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "comuniquese con el departamento de soporte técnico del sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Works like Anular but requires flag_enviado "S". An open transfer ("01") can therefore be
    ''' cancelled while unsent and closed once sent, never both.
    ''' </summary>
    Sub cerrar()
        Try
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "S" Then
                    Dim f1 As New Mensaje_Confirmacion
                    f1.Titulo = "Cerrar"
                    f1.Mensaje = "¿Desea Cerrar la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    f1.ShowDialog()
                    If f1.Tag = "1" Then
                        If f1.Respuesta = True Then
                            Dim NroReposicion As String = GridView1.GetFocusedRowCellValue("idreposicion")
                            If Reposiciones_BL.cerrar(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                AlertControl1.Show(Me, "Cerrado", "Se Cerro la Transferencia N°: " & NroReposicion, "", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se Cerro la Transferencia n°: " & NroReposicion, "", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "La Transferencia no puede ser Cerrada.", "", My.Resources.warning)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "comuniquese con el departamento de soporte técnico del sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub eliminar()
        
    End Sub


    Sub Auditoria()
        Try
            ' The id is compared with the string "0". Under late binding the cell value and "0"
            ' are compared as numbers, so the row must have an idreposicion above zero. The audit
            ' viewer is then opened with the row's idauditoria, not its idreposicion.
            If GridView1.GetFocusedRowCellValue("idreposicion") > "0" Then
                Dim f As New Ver_Auditoria
                f.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                f.ShowDialog()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region


    Private Sub btnIngresoOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    ''' <summary>
    ''' Unlike Anular and cerrar, only Respuesta is checked here, not the dialog's Tag. Any
    ''' exception, whether from reading documentoReq or from AtenderDiferencias, is shown under the
    ''' "no record selected" alert with the exception text as detail.
    ''' </summary>
    Private Sub btnEdicionRapida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick
        Try
            Dim f1 As New Mensaje_Confirmacion
            f1.Titulo = "Pregunta"
            f1.Mensaje = "¿Está seguro de solicitar atender las diferencias de la TRF Nº " & GridView1.GetFocusedRowCellValue("documentoReq") + ".?"
            f1.ShowDialog()
            If f1.Respuesta = True Then
                AtenderDiferencias()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Each click on the header grid reloads the detail lines of the focused transfer, so the
    ''' detail grid follows the selection.
    ''' </summary>
    Private Sub GridControl2_Click(sender As Object, e As System.EventArgs) Handles GridControl2.Click
        verdetalle()
    End Sub

    ''' <summary>
    ''' Runs synchronously on the UI thread, unlike the header query, so a slow detail query blocks
    ''' the form until it returns.
    ''' </summary>
    Sub verdetalle()
        Try
            Dim tb As DataTable = Reposiciones_BL.Listar_Todos_Detalle(GridView1.GetFocusedRowCellValue("idreposicion"))
            GridControl3.DataSource = tb
            GridView3.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' btnAnular, btnExportar and btnCerrar are shown only when the user has Modificar, Exportar
    ''' and Cerrar access, respectively, on Transferencia_por_temporada_TELAS. btnAuditoria and
    ''' btnEdicionRapida are always shown. IIf evaluates both branches, which is harmless here
    ''' because both are constants.
    ''' </summary>
    Public Sub validaUsuario()

        'Ventas
        btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencia_por_temporada_TELAS, eTipoAcceso.Modificar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        'Consulta
        btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencia_por_temporada_TELAS, eTipoAcceso.Exportar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnEdicionRapida.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnCerrar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Transferencia_por_temporada_TELAS, eTipoAcceso.Cerrar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is bound to btnCerrar and runs cerrar.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick
        cerrar()
    End Sub


End Class
