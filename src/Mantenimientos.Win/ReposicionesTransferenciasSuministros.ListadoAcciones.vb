' Lists replenishment and transfer headers for a date range, shows the detail lines of the focused
' header, and offers actions on it: annul, close, audit, export, quick edit and opening the import
' window. The header query runs on BackgroundWorker1. Actualizar copies the dates into fields and
' starts the worker. Actualizar_Inicio runs on the worker thread and leaves either a table in TB
' or an error text in Msje_Error. Actualizar_Fin runs back on the UI thread, re-enables the
' toolbar and binds TB. TB and Msje_Error must be read only after the worker finishes, because
' they are the only channel between the two threads.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Drawing.Printing
Imports BE = TelviZo.BusinessEntities
Imports BL = TelviZo.BusinessLogic
Imports Reportes.Win
Imports System.ComponentModel
Imports System.Threading


Partial Public Class ReposicionesTransferenciasSuministros
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
    Public Property BotonOC() As Boolean
        Get
            Return _botonOC
        End Get
        Set(value As Boolean)
            _botonOC = value
        End Set
    End Property

    ''' <summary>
    ''' While a query runs, only an explicit Yes lets the form close. No, Cancel or dismissing the
    ''' box sets e.Cancel and keeps the form open. Yes requests cancellation, and the completed
    ''' handler then skips Actualizar_Fin for the cancelled or disposed form.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            Else
                BackgroundWorker1.CancelAsync()
            End If
        End If

    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicio()

    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
#Region "Botones Barra de Herramientas Items"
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
    ''' <summary>
    ''' A double-click on the header grid goes to the same routine as the Edit button.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread. Cancellation does not interrupt the query; e.Cancel only
    ''' records whether it was requested meanwhile, so the completed handler can discard the result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        e.Cancel = BackgroundWorker1.CancellationPending
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. Returning early when cancelled or disposed avoids touching the
    ''' controls of a closed form, and in the cancelled case the buttons stay disabled.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Cancelled OrElse Me.IsDisposed Then Return
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
#End Region
#Region "Mantenimiento"
    ''' <summary>
    ''' The default range runs from the first day of the current month to 31 days after now, time of
    ''' day included. For example, on 15 March at 10:00 it is 1 March to 15 April 10:00. verdetalle
    ''' runs right after the query starts, not after it completes.
    ''' </summary>
    Public Sub Inicio()
        Try
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now.AddDays(31)

            Actualizar()
            GridControl2.Focus()
            Me.verdetalle()
            Me.visor()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The detail panel is shown only when the appSetting flag_verDetallePE is exactly "S"; any
    ''' other or missing value hides it. Height / 2 yields a Double that is rounded into the Integer
    ''' height, so a height of 501 gives 250.5, which rounds to 250 for each panel.
    ''' </summary>
    Public Sub visor()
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
    ''' <summary>
    ''' The busy check is needed because RunWorkerAsync throws InvalidOperationException on a worker
    ''' that is already running. The dates are read here on the UI thread so the worker never
    ''' touches controls. BarEditItem1 stays visible and the action buttons stay disabled until
    ''' Actualizar_Fin, and the detail grid is cleared because its rows belong to the old list.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If
        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnNuevo.Enabled = True
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = True
        btnCerrar.Enabled = False

        GridControl3.DataSource = Nothing
        GridView3.RefreshData()

        BackgroundWorker1.RunWorkerAsync() 'Este ejecuta el thread de fondo, es decir la consulta pero no el Actualizar_Fin

    End Sub
    ''' <summary>
    ''' Resetting Msje_Error first keeps an earlier failure from being reported after a later
    ''' success. The filter fragment excludes state code '29' and keeps only rows whose idinterface
    ''' is 3. On an exception TB is left as it was, and only the message is stored.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' Define el código que se queda segundo plano. No se debe llamar
            ' a ningún miembro de System.Windows.Forms.Control de forma 
            ' directa desde este método, sino que hay que realizar llamadas 
            ' por medio de un elemento InvokeRequired.
            TB = Reposiciones_BL.Listar_Todos_Cabecera_tela(fechaIni, fechaFin, "a.codigo_estado not in('29') and isnull(a.idinterface,0) = 3 ")


        Catch ex As Exception
            Msje_Error = ex.Message

        End Try
    End Sub
    ''' <summary>
    ''' Re-enables what Actualizar disabled, except btnEditar. On error it returns before binding,
    ''' so the header grid keeps its previous rows.
    ''' </summary>
    Public Sub Actualizar_Fin()

        BarEditItem1.Visibility = BarItemVisibility.Never
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnCerrar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Return
        End If
        Me.GridControl2.DataSource = TB
        GridView1.BestFitColumns()
    End Sub

    ''' <summary>
    ''' GetTempFileName creates an empty .tmp file and returns its path. Appending the suffix gives
    ''' a separate, unique name such as "...\tmp1A2B.tmp_Lista_Transferencias.xlsx". The export
    ''' follows the view, so its current filter and sort apply. Process.Start then opens the file
    ''' with the application associated with .xlsx.
    ''' </summary>
    Public Sub Exportar()
        Dim TempFile As String

        TempFile = My.Computer.FileSystem.GetTempFileName & "_Lista_Transferencias.xlsx"
        GridView1.ExportToXlsx(TempFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(TempFile)
    End Sub
    ''' <summary>
    ''' The Tag string serves as a key so only one import window exists among the MDI children; an
    ''' existing one is focused instead of creating another. This needs the form to be an MDI child,
    ''' since MdiParent is dereferenced.
    ''' </summary>
    Public Sub Nuevo()
        For Each f As Form In Me.MdiParent.MdiChildren
            If f.Tag = "Importar Reposiciones" Then
                f.Focus()
                Return
            End If
        Next

        Dim c As New ReposicionesImportar
        c.Tag = "Importar Reposiciones"
        c.MdiParent = Me.MdiParent
        c.Show()
    End Sub

    Public Sub Editar()

    End Sub
    ''' <summary>
    ''' Annulment is allowed only for a selected row whose codigo_estado is "01" and whose
    ''' flag_enviado is "N". Both the dialog Tag "1" and Respuesta True are required before calling
    ''' the business layer with the row's idreposicion and idauditoria. After success, Actualizar
    ''' reloads the list, or shows the busy alert if a query is still running.
    ''' </summary>
    Public Sub Anular()
        Try
            Dim Cod_Documento As String
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "N" Then

                    Dim b As New Mensaje_Confirmacion
                    b.Titulo = "Anular"
                    b.Mensaje = "¿Desea anular la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    b.ShowDialog()
                    If b.Tag = "1" Then
                        If b.Respuesta = True Then
                            Cod_Documento = GridView1.GetFocusedRowCellValue("idreposicion")
                            If Reposiciones_BL.anular(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                                AlertControl1.Show(Me, "Anulado", "se anulo la Transferencia N°: " + Cod_Documento, "", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo la Transferencia n°: " + Cod_Documento, "", My.Resources.problema)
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
    ''' Mirrors Anular, but it requires flag_enviado "S". A state-"01" transfer that was sent can
    ''' only be closed here, while an unsent one can only be annulled. On success it reloads the
    ''' list the same way.
    ''' </summary>
    Public Sub cerrar()
        Try
            Dim Cod_Documento As String
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "S" Then

                    Dim b As New Mensaje_Confirmacion
                    b.Titulo = "Cerrar"
                    b.Mensaje = "¿Desea Cerrar la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    b.ShowDialog()
                    If b.Tag = "1" Then
                        If b.Respuesta = True Then
                            Cod_Documento = GridView1.GetFocusedRowCellValue("idreposicion")
                            If Reposiciones_BL.cerrar(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                                AlertControl1.Show(Me, "Cerrado", "Se Cerro la Transferencia N°: " + Cod_Documento, "", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se Cerro la Transferencia n°: " + Cod_Documento, "", My.Resources.problema)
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

    ''' <summary>
    ''' Opens the audit viewer modally for the idauditoria of the focused header.
    ''' </summary>
    Public Sub Auditoria()
        Try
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

    Private Sub btnIngresoOC_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    ''' <summary>
    ''' Asks for confirmation, quoting the focused row's documentoReq, and calls AtenderDiferencias
    ''' only if the answer is yes. Unlike Anular, it does not check the dialog Tag. Any exception is
    ''' reported under the "no record selected" text, with the exception message as detail.
    ''' </summary>
    Private Sub btnEdicionRapida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick

        Try

            Dim c As New Mensaje_Confirmacion
            c.Titulo = "Pregunta"
            c.Mensaje = "¿Está seguro de solicitar atender las diferencias de la TRF Nº " & GridView1.GetFocusedRowCellValue("documentoReq") + ".?"
            c.ShowDialog()
            If c.Respuesta Then
                AtenderDiferencias()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try


    End Sub

    ''' <summary>
    ''' Each click reloads the detail for whichever header row is focused after the click.
    ''' </summary>
    Private Sub GridControl2_Click(sender As System.Object, e As System.EventArgs) Handles GridControl2.Click

        verdetalle()

    End Sub
    ''' <summary>
    ''' Queries the detail lines by the focused header's idreposicion and binds them to the lower
    ''' grid. A failure is shown as an alert, and the grid keeps its previous content.
    ''' </summary>
    Public Sub verdetalle()
        Try

            Dim t As DataTable = Reposiciones_BL.Listar_Todos_Detalle(GridView1.GetFocusedRowCellValue("idreposicion"))

            GridControl3.DataSource = t
            GridView3.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Annul, export and close are shown only if the user has the matching permission on the
    ''' Transferencias_inventarios program; close requires Grabar_Update. Audit and quick edit are
    ''' always shown.
    ''' </summary>
    Public Sub validaUsuario()
        btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Transferencias_inventarios, Definiciones.eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
        btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Transferencias_inventarios, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAuditoria.Visibility = BarItemVisibility.Always
        btnEdicionRapida.Visibility = BarItemVisibility.Always
        btnCerrar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Transferencias_inventarios, Definiciones.eTipoAcceso.Grabar_Update), BarItemVisibility.Always, BarItemVisibility.Never)

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to btnCerrar and closes the focused transfer.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick
        cerrar()
    End Sub
End Class
