' Lists people or clients in a grid and opens the add, edit, audit, complementary-data and annul
' screens for the focused row, with buttons, captions and target forms chosen by Idmodulo and the
' user's access rights. The query runs on BackgroundWorker1: Actualizar disables the toolbar and
' starts the worker, Actualizar_Inicio builds the filter and fills TB off the UI thread, and
' Actualizar_Fin re-enables the toolbar and binds TB or shows the captured error. TB and
' Msje_Error are the fields that pass results from the worker back to the form. Idmodulo must be
' set before the form loads, because Inicio reads it during Load.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors

Imports DevExpress.XtraPrinting
Imports System.Configuration

Public Class Clientes

    ''' <summary>
    ''' Holds the last query result; it is only bound to GridControl2 in Actualizar_Fin, after the
    ''' worker has finished.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Filled by the worker instead of throwing, so that the error can be shown on the UI thread in
    ''' Actualizar_Fin; an empty string means success.
    ''' </summary>
    Dim Msje_Error As String
    Dim filtro As String
    ''' <summary>
    ''' Keeps its previous value between searches, because Actualizar_Inicio only assigns it when
    ''' the filter text is not empty.
    ''' </summary>
    Dim TipoBusqueda As eTipoBusqueda
    Private _idmodulo As eModulo

    Public Property Idmodulo() As eModulo
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As eModulo)
            _idmodulo = value
        End Set
    End Property

#Region "Eventos"
    ''' <summary>
    ''' While a query is running, answering Yes requests cancellation and lets the form close; No or
    ''' Cancel sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Si se esta realizando la consulta, cancelar 
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                'ojo el WorkerSupportsCancellation debe ser True
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    'cargar formulario
    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    ' salir
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    ' salir
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    'Nuevo
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    'Editar
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    ' actualizar
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    'exportar
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' Cancellation is only checked after Listar_Todos returns, so a cancelled query still runs
        ' to the end; setting e.Cancel makes RunWorkerCompleted skip the grid update.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Leaves without touching controls when the query was cancelled or the form is being
        ' closed or has already been disposed.
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then
            Exit Sub
        End If
        Actualizar_Fin()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
#End Region

#Region "Formulario"
    Sub ValidaUsuario()
        Try
            ' IIf returns 0 to show the bar item and 1 to hide it, which are BarItemVisibility's
            ' Always and Never.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Clientes, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Clientes, eTipoAcceso.Auditoria), 0, 1)
            btnDatosComplementarios.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Clientes, eTipoAcceso.Complementarios), 0, 1)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Clientes, eTipoAcceso.Eliminar), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    'Proc Principal
    Sub Inicio()
        Try
            ValidaUsuario()
            Dim DRow As DataRow()
            ' Colours the two grid format conditions with the id_color of states '01' and '02'; if
            ' either state row is absent, DRow(0) throws and the catch shows the alert.
            DRow = TB_Estados.Select("codigo_estado='01'")
            ' id_color is read as a packed ARGB integer.
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(DRow(0)("id_color")))
            Dim DRow_b As DataRow()
            DRow_b = TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(DRow_b(0)("id_color")))
            ' These module adjustments run after ValidaUsuario, so for MantClientesHD they hide
            ' New, Delete and Complementary data even when the user has access to them.
            If Idmodulo = eModulo.MantPersonas Then
                btnEditar.Caption = "Consultar"
                btnEditar.LargeGlyph = My.Resources.accept_page1
            End If
            If Idmodulo = eModulo.MantClientesHD Then
                btnNuevo.Visibility = 1
                btnEliminar.Visibility = 1
                btnDatosComplementarios.Visibility = 1
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    'Proc para Actualizar la Consulta
    Sub Actualizar()
        ' Only one query can run at a time; a second request shows an alert instead of restarting
        ' the worker.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            'Iniciamos el Marquee Progressar
            BarEditItem1.Visibility = Windows.Forms.FormWindowState.Normal
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnAuditoria.Enabled = False
            ' Toolbar buttons stay disabled until Actualizar_Fin re-enables them, which also
            ' blocks Editar while the grid is reloading.
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    'Proc para Actualizar la Consulta
    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' An empty filter sends "" with whatever TipoBusqueda was set last. Otherwise the
            ' radio group index selects the search type: 0 code, 1 description, 2 fiscal document,
            ' 3 all.
            If txtFiltro.EditValue = Nothing Then
                filtro = ""
            Else
                filtro = txtFiltro.EditValue
                If rgFiltro.SelectedIndex = 0 Then
                    TipoBusqueda = eTipoBusqueda.Codigo
                Else
                    If rgFiltro.SelectedIndex = 1 Then
                        TipoBusqueda = eTipoBusqueda.Descripcion
                    Else
                        If rgFiltro.SelectedIndex = 2 Then
                            TipoBusqueda = eTipoBusqueda.DocFiscal
                        Else
                            If rgFiltro.SelectedIndex = 3 Then
                                TipoBusqueda = eTipoBusqueda.Todos
                            End If
                        End If
                    End If
                End If
            End If
            ' Runs on the worker thread, and any exception is stored in Msje_Error instead of
            ' being raised.
            TB = Persona_BL.Listar_Todos(1, filtro, TipoBusqueda)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    'Proc para terminar la ejecucion
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' The grid keeps its previous data when the query failed.
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub
    'Proc de Nuevo
    Sub Nuevo()
        ' MantPersonas uses Man_Cliente_Edit at a fixed height. Every other module opens
        ' ClienteEdit with Id_Registro 0 to create a record. The list is not refreshed afterwards.
        Select Case Idmodulo
            Case eModulo.MantPersonas
                Dim f As New Man_Cliente_Edit
                f.IdModulo = Idmodulo
                f.Height = 320
                f.ShowDialog()
            Case Else
                Dim oFrm As New ClienteEdit
                oFrm.Id_Registro = 0 'nuevo
                oFrm.ShowDialog()
        End Select
    End Sub
    'Proc de Edicion
    Sub Editar()
        ' Acts only when the edit button is shown (visibility 0) and enabled, so a double-click on
        ' the grid during a refresh does nothing.
        If btnEditar.Visibility = Windows.Forms.FormWindowState.Normal And btnEditar.Enabled = True Then
            ' With no row focused, or an id that is not positive, the "no record selected" alert
            ' is shown.
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                If Idmodulo = eModulo.MantPersonas Then
                    Dim f As New Man_Cliente_Edit
                    f.Id_Registro = GridView1.GetFocusedRowCellValue("idpersona")
                    f.IdModulo = Idmodulo
                    f.Height = 340
                    f.ShowDialog()

                Else
                    ' Only the HD edit form triggers a reload, and only when it returns Tag "1".
                    If Idmodulo = eModulo.MantClientesHD Then
                        Dim oFrm As New HD_ClienteEdit
                        oFrm.Id_Registro = GridView1.GetFocusedRowCellValue("idpersona")
                        oFrm.ShowDialog()
                        If oFrm.Tag = "1" Then
                            Actualizar()
                        End If
                    Else
                        Dim oFrm As New ClienteEdit
                        oFrm.Id_Registro = GridView1.GetFocusedRowCellValue("idpersona")
                        oFrm.ShowDialog()
                        If oFrm.Tag = "1" Then
                        End If
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    'exportar
    Sub Exportar()
        Dim options As New XlsExportOptionsEx
        Dim nameFile As String
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        ' For MantPersonas with a ruta_xls setting, a timestamped file
        ' (Clientes_yyyyMMddHHmmss.xlsx) is written straight to that folder. The setting is
        ' concatenated as is, so it has to end with a path separator.
        If Idmodulo = eModulo.MantPersonas And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then

            nameFile = "Clientes_" + DateTime.Now.ToString("yyyyMMddHHmmss") + ".xlsx"
            GridView1.ExportToXlsx(ConfigurationManager.AppSettings("ruta_xls") & nameFile)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nameFile), "OK", My.Resources.ok)
            Exit Sub 'salimos
        End If

        ' GetTempFileName creates an empty temp file whose path is used as a prefix for the export
        ' name; that placeholder is deleted once the export exists.
        Dim tempBase As String = My.Computer.FileSystem.GetTempFileName
        ' Grids under 65000 rows use the legacy XLS format, which is capped at 65536 rows per
        ' sheet; larger grids go to XLSX.
        If GridView1.RowCount < 65000 Then
            nameFile = tempBase & "_Clientes.xls"
            GridView1.ExportToXls(nameFile, options)
        Else
            nameFile = tempBase & "_Clientes.xlsx"
            GridView1.ExportToXlsx(nameFile)
        End If
        My.Computer.FileSystem.DeleteFile(tempBase)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with its
        ' extension.
        Process.Start(nameFile)

    End Sub
    'Proc para la Auditoria del Sistema
    Sub Auditoria()
        Try
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim oAud As New Ver_Auditoria
                ' The audit form receives the row's idauditoria, not idpersona, and the list is
                ' reloaded after it closes.
                oAud.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                oAud.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    'datos complementarios
    Sub datosComplementarios()
        Try
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim oFrm As New ClientesDatosComplementarios
                ' Both the person id and the audit id of the focused row are handed to the
                ' complementary data form.
                oFrm.Idpersona = GridView1.GetFocusedRowCellValue("idpersona")
                oFrm.IdAuditoria = GridView1.GetFocusedRowCellValue("idauditoria")
                oFrm.ShowDialog()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region
    Private Sub btnDatosComplementarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDatosComplementarios.ItemClick
        datosComplementarios()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Clientes"
            f.Mensaje = "¿Esta seguro de eliminar al cliente selecionado?"
            f.ShowDialog()
            If f.Respuesta = True Then
                Dim retorno As String
                ' Each lookup returns "" when the person is not referenced, or else a description
                ' of the referencing document for the message. The warehouse lookup only runs when
                ' no document was found.
                retorno = Persona_BL.buscarPersonaEnDocumentos(GridView1.GetFocusedRowCellValue("idpersona"))
                If (retorno = "") Then
                    retorno = Persona_BL.buscarPersonaEnAlmacen(GridView1.GetFocusedRowCellValue("idpersona"))
                End If
                If (retorno = "") Then
                    ' The person is annulled only when neither lookup found a reference, and the
                    ' list reloads only when anular reports success.
                    If (Persona_BL.anular(GridView1.GetFocusedRowCellValue("idpersona"))) Then
                        AlertControl1.Show(Me, "Éxito", "Se anulo al cliente con exito.", My.Resources.ok)
                        Actualizar()
                    End If
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "El cliente se encuentra en el documento " + retorno, "", My.Resources.problema)
                End If
            End If

        End If
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub txtFiltro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFiltro.KeyPress
        ' Pressing Enter in the filter box runs the same search as btnBuscar.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Actualizar()
        End If
    End Sub
End Class
