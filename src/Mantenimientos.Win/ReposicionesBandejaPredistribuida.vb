' A WinForms screen lists replenishment transfers in state '29' for a date range, lets the user
' tick several of them for approval, and also cancels or closes the focused one. Loading runs on
' BackgroundWorker1: Actualizar copies the dates and disables the toolbar on the UI thread,
' Actualizar_Inicio queries in the background, and Actualizar_Fin binds the result and re-enables
' buttons. The TB table is shared across these steps and with Aprobar, which reads the approval
' flags toggled in GridView1. Clicking a header row loads its detail lines into GridControl3.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports System.Windows.Forms.CheckBox
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars


Public Class ReposicionesBandejaPredistribuida
    ''' <summary>
    ''' Header rows for the grid; filled on the worker thread and bound later on the UI thread, and
    ''' it is the table Aprobar scans for ticked rows.
    ''' </summary>
    Dim TB As New DataTable
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
    ''' <summary>
    ''' Carries an exception message from the worker thread to Actualizar_Fin; empty means the query
    ''' succeeded.
    ''' </summary>
    Dim Msje_Error As String
    Dim BESucursal As New Sucursal_BE
    Dim IdAlmacen As Integer
    Property Idmodulo() As Integer
    Property BotonOC As Boolean
    ''' <summary>
    ''' If a query is still running, Yes requests cancellation and lets the form close, while No or
    ''' Cancel keeps the form open by setting e.Cancel.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Aprobar()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub GridControl2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has closed, so touching controls then would fail;
        ' the check skips the UI update in that case.
        If IsDisposed OrElse Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Public Sub Inicio()
        Try
            ' The default range runs from the first day of the current month to 31 days ahead of
            ' now.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now.AddDays(31)
            Actualizar()
            GridControl2.Focus()
            verdetalle()
            visor()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the appSetting flag_verDetallePE: "S" splits the space evenly, e.g. a 600-pixel
    ''' container gives 300 to each panel; any other value hides the detail panel and lets the
    ''' header grid fill.
    ''' </summary>
    Sub visor()
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetallePE") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub
    Public Sub personaliza()
        
    End Sub
    Public Sub almacenPorDefecto()
        
    End Sub
    Public Sub Actualizar()
        ' Only one query may run at a time, since RunWorkerAsync on a busy worker throws; the user
        ' is told instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        ' The dates are copied into fields here because the worker thread must not read editor
        ' controls.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnCerrar.Enabled = False
        ' The detail grid is cleared because its rows would no longer match whatever header gets
        ' focused after the reload.
        GridControl3.DataSource = Nothing
        GridView3.RefreshData()
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls and reports failure only through
    ''' Msje_Error.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            TB = Reposiciones_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, " a.CODIGO_ESTADO = '29' ")
            ' Adds a client-side column holding "S" or "N" for the approval tick; every row starts
            ' as "N", so a reload drops earlier ticks.
            TB.Columns.Add("flag_aprobar")
            For Each row As DataRow In TB.Rows
                row("flag_aprobar") = "N"
            Next
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs back on the UI thread; the buttons are re-enabled before the error check so a failed
    ''' query does not leave the toolbar locked, and on error the grid keeps its previous data
    ''' source.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnCerrar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        GridControl2.DataSource = TB
        GridView1.BestFitColumns()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates a unique temp file; appending a suffix yields a new unique path
        ' whose .xlsx extension lets Process.Start open it with the associated spreadsheet
        ' program.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName & "_Lista_Transferencias.xlsx"
        GridView1.ExportToXlsx(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ruta)
    End Sub
    ''' <summary>
    ''' Builds a comma-separated list of ticked ids, e.g. ids 15 and 22 give "15,22," and then
    ''' "15,22" after the trailing comma is cut; nothing happens when no row is ticked.
    ''' </summary>
    Public Sub Aprobar()
        Dim vcadena As String = ""
        For Each row As DataRow In TB.Rows
            If row("flag_aprobar") = "S" Then
                vcadena += row("idreposicion") & ","
            End If
        Next

        If vcadena <> "" Then
            vcadena = vcadena.Substring(0, vcadena.Length - 1)
            Dim msg As New Mensaje_Confirmacion()
            msg.Titulo = "TRF Predist. por Aprobar"
            msg.Mensaje = "¿Desea aprobar los pedidos seleccionados?"
            msg.ShowDialog()
            ' Tag "1" and Respuesta True must both hold before the approval call; afterwards the
            ' list reloads so approved transfers leave the state-'29' listing.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then
                    Reposiciones_BL.ApruebaTransferencia(vcadena)
                    Actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub Editar()

    End Sub
    Public Sub Anular()
        Try
            ' Requires a focused row with a positive id; any exception raised while reading or
            ' processing it is reported by the Catch below.
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                ' Only transfers in state '29' that are not yet sent (flag_enviado "N") may be
                ' cancelled; both conditions are evaluated since And does not short-circuit.
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "29" And GridView1.GetFocusedRowCellValue("flag_enviado") = "N" Then
                    Dim msg As New Mensaje_Confirmacion()
                    msg.Titulo = "Anular"
                    msg.Mensaje = "¿Desea anular la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    msg.ShowDialog()
                    If msg.Tag = "1" Then
                        If msg.Respuesta = True Then
                            ' The id is kept as a string so the success and failure alerts can
                            ' show the transfer number.
                            Dim num As String = GridView1.GetFocusedRowCellValue("idreposicion")
                            ' The business layer returns True on success; only then is the list
                            ' reloaded.
                            If Reposiciones_BL.anular(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                AlertControl1.Show(Me, "Anulado", "se anulo la Transferencia N°: " & num, "", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo la Transferencia n°: " & num, "", My.Resources.problema)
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
    ''' Mirrors Anular but accepts the opposite case: state '01' with flag_enviado "S".
    ''' </summary>
    Public Sub cerrar()
        Try
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "S" Then
                    Dim msg As New Mensaje_Confirmacion()
                    msg.Titulo = "Cerrar"
                    msg.Mensaje = "¿Desea Cerrar la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    msg.ShowDialog()
                    If msg.Tag = "1" Then
                        If msg.Respuesta = True Then
                            Dim num As String = GridView1.GetFocusedRowCellValue("idreposicion")
                            If Reposiciones_BL.cerrar(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                AlertControl1.Show(Me, "Cerrado", "Se Cerro la Transferencia N°: " & num, "", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se Cerro la Transferencia n°: " & num, "", My.Resources.problema)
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
    Public Sub eliminar()


    End Sub
    Public Sub Auditoria()

    End Sub
    Private Sub btnIngresoOC_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    Private Sub btnEdicionRapida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick


    End Sub
    Private Sub GridControl2_Click(sender As System.Object, e As System.EventArgs) Handles GridControl2.Click

        verdetalle()
    End Sub
    ''' <summary>
    ''' The local TB shadows the form's field, so loading detail lines never replaces the header
    ''' table that Aprobar reads.
    ''' </summary>
    Sub verdetalle()
        Try
            ' Uses the id of whichever header row is focused; a failed lookup is reported by the
            ' Catch below.
            Dim TB As DataTable = Reposiciones_BL.Listar_Todos_Detalle(GridView1.GetFocusedRowCellValue("idreposicion"))
            GridControl3.DataSource = TB
            GridView3.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Shows each toolbar button only if the current user has the matching access type on
    ''' Frm_Reposiciones, and hides it otherwise.
    ''' </summary>
    Public Sub validaUsuario()
        btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Frm_Reposiciones, eTipoAcceso.Insertar), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Frm_Reposiciones, eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
        btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Frm_Reposiciones, eTipoAcceso.Imprimir), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Frm_Reposiciones, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        btnCerrar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Frm_Reposiciones, eTipoAcceso.Cerrar), BarItemVisibility.Always, BarItemVisibility.Never)
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to btnCerrar and closes the focused transfer.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick
        cerrar()
    End Sub
    Private Sub btnExportaDetalle_Click(sender As System.Object, e As System.EventArgs) Handles btnExportaDetalle.Click
        ' Same temp-file approach as Exportar, but writes the detail grid in the older .xls
        ' format.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName & "_detalle_Transferencias.xls"
        GridView3.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ruta)
    End Sub

    ''' <summary>
    ''' A click on the flag_aprobar cell flips it: "N" becomes "S", and any other value becomes "N".
    ''' </summary>
    Private Sub GridView1_RowCellClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick

        If e.Column.FieldName = "flag_aprobar" AndAlso Not IsNothing(e.RowHandle) Then
            If e.CellValue = "N" Then
                ' GetRow returns the bound row object, so writing here changes TB directly and
                ' Aprobar sees the tick.
                GridView1.GetRow(e.RowHandle)("flag_aprobar") = "S"
            Else
                GridView1.GetRow(e.RowHandle)("flag_aprobar") = "N"
            End If
            ' Commits the edit to the row and redraws the grid so the new flag shows at once.
            GridView1.UpdateCurrentRow()
            GridView1.RefreshData()
        End If

    End Sub


End Class
