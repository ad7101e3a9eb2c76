' Lists stock transfer headers for a date range in a WinForms MDI child. Clicking a header loads
' its detail lines, and the user can annul or close the focused transfer, export either grid to
' Excel, or open the import form. The header list loads on BackgroundWorker1 in three steps.
' Actualizar copies the date editors into fechaIni and fechaFin and disables buttons,
' Actualizar_Inicio runs the query on a worker thread, and Actualizar_Fin binds the result back on
' the UI thread. TB and Msje_Error carry the result between the last two steps, so they are only
' read once the worker has completed.
Imports System.ComponentModel
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Public Class ReposicionesTransferencias

    ''' <summary>
    ''' Replaced by each query and bound to GridControl2 only when the query succeeds, so after a
    ''' failure the grid keeps showing its previous rows.
    ''' </summary>
    Dim TB As New DataTable
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Empty means the last query succeeded. It is reset at the start of every query so that an old
    ''' error is never reported again.
    ''' </summary>
    Dim Msje_Error As String
    Dim BESucursal As New Sucursal_BE
    Dim IdAlmacen As Integer


#Region " Propiedades "

    Private _botonOC As Boolean
    Private _idmodulo As Int32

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
        Set(ByVal BotonOC As Boolean)
            _botonOC = BotonOC
        End Set
    End Property

#End Region

    ''' <summary>
    ''' If a query is running, answering Yes requests cancellation and lets the form close, while No
    ''' or Cancel keeps it open. CancelAsync only raises CancellationPending and does not interrupt
    ''' the running query.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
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

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' The flag is read only after the query has returned. Setting Cancelled makes the
        ' completion handler skip binding.
        e.Cancel = BackgroundWorker1.CancellationPending
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Cancellation comes only from the closing prompt, so in both cases the form is going away
        ' and neither the buttons nor the grid need restoring.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Sub Inicio()
        Try
            ' The range runs from the first of the current month to 31 days from now, time of day
            ' included. For example, on 15 March it runs from 1 March to 15 April.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now.AddDays(31)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub visor()
        ' Any value other than "S", including a missing key, hides the detail panel. With "S" and
        ' a container height of 600, each panel gets 300.
        If ConfigurationManager.AppSettings("flag_verDetallePE") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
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

    Sub Actualizar()
        ' Only one query may run at a time, because RunWorkerAsync throws if the worker is already
        ' busy.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' The dates are copied into fields on the UI thread because the worker thread must not
            ' read the editors.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' Actualizar_Fin later re-enables only Anular, Actualizar, Cerrar and Buscar, so
            ' Editar and Auditoria stay disabled after a load.
            btnNuevo.Enabled = True
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            btnCerrar.Enabled = False
            ' The detail grid is cleared because the header it belonged to may not be in the
            ' reloaded list.
            GridControl3.DataSource = Nothing
            GridView3.RefreshData()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub Actualizar_Inicio()
        Msje_Error = ""

        Try
            ' The filter is an SQL fragment. It leaves out state '29' and keeps rows whose
            ' idinterface is null or equal to 1.
            TB = Reposiciones_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, "a.codigo_estado not in('29') and isnull(a.idinterface,1)=1 ")


        Catch ex As Exception
            ' The error text is stored rather than shown because this runs on the worker thread.
            ' Actualizar_Fin reports it on the UI thread.
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnCerrar.Enabled = True
        btnBuscar.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            Me.GridView1.BestFitColumns()
        End If
    End Sub

    Sub Exportar()
        ' GetTempFileName creates an empty temp file, and the suffix makes a separate path next to
        ' it. Process.Start then opens that path with the program associated with .xlsx.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName & "_Lista_Transferencias.xlsx"
        GridView1.ExportToXlsx(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(NombreArchivo)
    End Sub

    Sub Nuevo()

        ' The form must be an MDI child. Tag identifies an open import window, so a second click
        ' focuses that window instead of opening another.
        For Each FrmHijo As Form In Me.MdiParent.MdiChildren
            If FrmHijo.Tag = "Importar Reposiciones" Then
                FrmHijo.Focus()
                Exit Sub
            End If
        Next

        Dim FrmImportarRep As New ReposicionesImportar
        FrmImportarRep.Tag = "Importar Reposiciones"
        FrmImportarRep.MdiParent = Me.MdiParent
        FrmImportarRep.Show()

    End Sub

    Sub Editar()

    End Sub

    Sub Anular()
        Try

            ' A focused id of zero or less is reported as no selection. Any exception from reading
            ' or annulling goes to the generic error alert.
            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                ' Annulling needs state "01" and a transfer not yet sent ("N"). Closing, in
                ' cerrar, needs the same state but already sent ("S"), so at most one of the two
                ' applies to a row.
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "N" Then

                    Dim FConfirmacion As New Mensaje_Confirmacion
                    FConfirmacion.Titulo = "Anular"
                    FConfirmacion.Mensaje = "¿Desea anular la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    FConfirmacion.ShowDialog()

                    ' The operation proceeds only when the dialog ends with Tag "1" and Respuesta
                    ' True. Any other way of dismissing it does nothing.
                    If FConfirmacion.Tag = "1" Then
                        If FConfirmacion.Respuesta Then
                            ' The id is kept as text for the alert messages shown after the
                            ' operation.
                            Dim emp As String = GridView1.GetFocusedRowCellValue("idreposicion")

                            If Reposiciones_BL.anular(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                AlertControl1.Show(Me, "Anulado", "se anulo la Transferencia N°: " & emp, "", My.Resources.ok)
                                ' Reloads the header list in the background so the grid shows the
                                ' transfer's new state. This also clears the detail grid.
                                Me.Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo la Transferencia n°: " & emp, "", My.Resources.problema)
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

    Sub cerrar()
        Try

            If GridView1.GetFocusedRowCellValue("idreposicion") > 0 Then
                ' Same checks as Anular, except the transfer must already have been sent.
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" And GridView1.GetFocusedRowCellValue("flag_enviado") = "S" Then

                    Dim FConfirmacion As New Mensaje_Confirmacion
                    FConfirmacion.Titulo = "Cerrar"
                    FConfirmacion.Mensaje = "¿Desea Cerrar la Transferencia N°: " & GridView1.GetFocusedRowCellValue("idreposicion")
                    FConfirmacion.ShowDialog()

                    If FConfirmacion.Tag = "1" Then
                        If FConfirmacion.Respuesta Then
                            Dim emp As String = GridView1.GetFocusedRowCellValue("idreposicion")

                            If Reposiciones_BL.cerrar(GridView1.GetFocusedRowCellValue("idreposicion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then

                                ' ListaDetMQ is emptied before the Kardex_BL call and then passed
                                ' to sendQueue. Without the Clear, entries from a previous close
                                ' would be sent again.
                                ListaDetMQ.Clear()
                                Kardex_BL.EnviarColasRabbitTransferencias(GridView1.GetFocusedRowCellValue("idreposicion"), "A")

                                Dim rabbit As New RabbitMQ.EnviarColaMQ
                                ' The queue name is "cruce_saldos_up" followed by PrefijoColas, so
                                ' each environment prefix addresses its own queue.
                                rabbit.sendQueue("cruce_saldos_up" & PrefijoColas, ListaDetMQ, "", ConexionMQ, ConexionMQSQLCompact, Definiciones.Maquina)

                                AlertControl1.Show(Me, "Cerrado", "Se Cerro la Transferencia N°: " & emp, "", My.Resources.ok)
                                ' The queue work happens only when Reposiciones_BL.cerrar returns
                                ' True. A False result shows the error alert and sends nothing.
                                Me.Actualizar()

                            Else
                                AlertControl1.Show(Me, "Error", "No se Cerro la Transferencia n°: " & emp, "", My.Resources.problema)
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

    End Sub

    Private Sub btnIngresoOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnEdicionRapida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick

    End Sub

    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click
        verdetalle()
    End Sub

    ''' <summary>
    ''' Runs synchronously on the UI thread on every grid click, using whichever header row is
    ''' focused at that moment.
    ''' </summary>
    Sub verdetalle()
        Try
            Dim tb1 As DataTable
            ' The detail is fetched fresh on each click rather than cached, so it reflects the
            ' current data.
            tb1 = Reposiciones_BL.Listar_Todos_Detalle(GridView1.GetFocusedRowCellValue("idreposicion"))

            GridControl3.DataSource = tb1
            GridView3.BestFitColumns()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub validaUsuario()
        ' As DevExpress BarItemVisibility values, 0 is Always and 1 is Never. Each button is shown
        ' only when the user has the matching access right on Importacion_Reposiciones.
        btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Importacion_Reposiciones, eTipoAcceso.Nuevo), 0, 1)
        btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Importacion_Reposiciones, eTipoAcceso.Anular), 0, 1)
        btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Importacion_Reposiciones, eTipoAcceso.Exportar), 0, 1)
        btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Importacion_Reposiciones, eTipoAcceso.Auditoria), 0, 1)
        ' The close button is governed by the FacturaReposicion access type.
        btnCerrar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Importacion_Reposiciones, eTipoAcceso.FacturaReposicion), 0, 1)
    End Sub


    ''' <summary>
    ''' Despite its name, this handler is wired to btnCerrar and runs the close operation.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick
        cerrar()
    End Sub

    Private Sub btnExportaDetalle_Click(sender As Object, e As EventArgs) Handles btnExportaDetalle.Click
        ' The detail grid is exported in the older .xls format, while the header list uses .xlsx.
        ' It follows the same temp-file and open-with-default-program steps as Exportar.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName & "_detalle_Transferencias.xls"
        GridView3.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(NombreArchivo)
    End Sub

End Class
