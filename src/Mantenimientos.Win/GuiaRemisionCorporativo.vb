' Lists the kardex documents with document code '005' for a date range and a set of warehouses,
' and runs the row actions on the focused grid row: create, edit, annul, delete, audit, quick
' edit, export and label printing. Inicio fills the warehouse combo, the default dates, the status
' colours and the button permissions, then calls Actualizar. Actualizar copies the editor values
' into private fields, disables the toolbar and starts BackgroundWorker1. The worker runs
' Actualizar_Inicio, which queries into TB or records Msje_Error. Actualizar_Fin then runs on the
' UI thread, restores the toolbar and binds the grid or shows the error.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel

Public Class GuiaRemisionCorporativo
    ''' <summary>
    ''' Result of the last query; Actualizar_Inicio fills it on the worker thread, and
    ''' Actualizar_Fin binds it only when no error was recorded.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Warehouse rows behind cboAlmacenes; Inicio also builds the default all-warehouse selection
    ''' from them.
    ''' </summary>
    Dim TBAlmacenes As New DataTable
    ''' <summary>
    ''' fechaIni, fechaFin, flagTRF and idAlmacenesSel are copies of the editor values taken on the
    ''' UI thread in Actualizar, so the worker never reads controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim flagTRF As Boolean
    ''' <summary>
    ''' Comma-separated warehouse ids, pasted as-is into the SQL IN clause built in
    ''' Actualizar_Inicio.
    ''' </summary>
    Dim idAlmacenesSel As String
    ''' <summary>
    ''' Empty string means the last query succeeded; any other value is the exception message from
    ''' the worker.
    ''' </summary>
    Dim Msje_Error As String
    Dim IdAlmacen As Integer
    Dim BESucursal As New Sucursal_BE
    ''' <summary>
    ''' When True, Nuevo opens the editor with document code "040" instead of "005".
    ''' </summary>
    Private _guiaIngreso As Boolean
    ''' <summary>
    ''' Optional start and end dates from the caller; Inicio uses them only when they differ from
    ''' the default Date value.
    ''' </summary>
    Private _fecha_inicio As Date
    Private _fecha_fin As Date
    Private _idalmacen2 As Integer
    ''' <summary>
    ''' Chooses the permission set in validaUsuario and is passed on to every editor form this
    ''' screen opens.
    ''' </summary>
    Private _idmodulo As Integer

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Public Property idalmacen2() As Integer
        Get
            Return _idalmacen2
        End Get
        Set(ByVal value As Integer)
            _idalmacen2 = value
        End Set
    End Property

    Public Property Fecha_fin() As Date
        Get
            Return _fecha_fin
        End Get
        Set(ByVal value As Date)
            _fecha_fin = value
        End Set
    End Property

    Public Property Fecha_inicio() As Date
        Get
            Return _fecha_inicio
        End Get
        Set(ByVal value As Date)
            _fecha_inicio = value
        End Set
    End Property

    Public Property GuiaIngreso() As Boolean
        Get
            Return _guiaIngreso
        End Get
        Set(ByVal value As Boolean)
            _guiaIngreso = value
        End Set
    End Property

    ''' <summary>
    ''' While a query runs, answering Yes requests cancellation and lets the form close; No or
    ''' Cancel set e.Cancel and keep the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' validaPeriodo returning True means the period of the row's date is locked, so nothing
        ' reaches eliminar's own checks.
        If Util.validaPeriodo(GridView1.GetFocusedRowCellValue("fecha")) Then
            Me.AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Return
        End If

        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Double-click goes through Editar, so it obeys the same edit-permission visibility check as
    ''' the toolbar button.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If Util.validaPeriodo(GridView1.GetFocusedRowCellValue("fecha")) Then
            Me.AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Return
        End If
        Anular()
    End Sub

    ''' <summary>
    ''' Runs on a pool thread; Actualizar_Inicio must only use the snapshot fields, never the form's
    ''' controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Raised back on the UI thread, which is why Actualizar_Fin may touch controls and the grid.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Public Sub Inicio()
        Try
            ' Loads only warehouses whose transit flag is 'N' and whose flag_cd is 'N' or null.
            TBAlmacenes = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "a.flag_transito='N' and isnull(flag_cd,'N')='N'", 0)
            cboAlmacenes.Properties.DataSource = TBAlmacenes

            ' Builds the default selection of every warehouse, e.g. ids 3, 8 and 12 give "3,8,12,"
            ' trimmed to "3,8,12". With no rows, Substring gets length -1 and throws, and the
            ' Catch reports it, skipping the rest of the setup.
            Dim idAlmacenes As String = ""
            For Each dr As DataRow In TBAlmacenes.Rows
                idAlmacenes += dr("idalmacen") & ","
            Next
            idAlmacenes = idAlmacenes.Substring(0, idAlmacenes.Length - 1)
            cboAlmacenes.EditValue = idAlmacenes


            ' Default range runs from the first day of the current month up to now.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now()

            ' The first three grid format conditions take their back colours from the status rows
            ' '10', '05' and '23', in that order. If a status code is missing, indexing (0) throws
            ' and the Catch handles it.
            Dim drEstado_10() As DataRow
            drEstado_10 = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drEstado_10(0)("id_color"))
            Dim drEstado_05() As DataRow
            drEstado_05 = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(drEstado_05(0)("id_color"))

            Dim drEstado_23() As DataRow
            drEstado_23 = General.TB_Estados.Select("codigo_estado='23'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(drEstado_23(0)("id_color"))

            ' Comparing a Date with Nothing compares it with the default Date, so caller dates
            ' that were never set keep the defaults above.
            If Fecha_inicio <> Nothing Then
                deFechaInicio.EditValue = Fecha_inicio
            End If

            If Fecha_fin <> Nothing Then
                deFechaFin.EditValue = Fecha_fin
            End If

            ' Permissions are applied before the first query and personalization after it;
            ' Actualizar only starts the worker, so the query finishes later.
            validaUsuario()
            Actualizar()
            personaliza()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub personaliza()
        ' Credential 111 hides the quantity column; any other credential leaves the grid as
        ' designed.
        Select Case General.CredencialSistema
            Case 111
                colCantidad.Visible = False
        End Select
    End Sub

    Sub almacenPorDefecto()
    End Sub

    Sub Actualizar()
        ' Only one query can run at a time; a second request is refused instead of queued.
        If BackgroundWorker1.IsBusy Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            flagTRF = chkFlagTRF.EditValue
            ' The combo's EditValue is the comma-separated id string, in the same form Inicio
            ' assigned.
            idAlmacenesSel = cboAlmacenes.EditValue

            ' BarEditItem1 stays visible and these buttons stay disabled until Actualizar_Fin
            ' reverses both.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            btnEdicionRapida.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub Actualizar_Inicio()

        ' Reset first so an error from an earlier run does not block binding this one.
        Msje_Error = ""

        Try
            Dim vFiltro = ""

            ' With flagTRF the prefix keeps rows whose idreposicion belongs to reposition headers
            ' of type 5, 6 or 7 and leaves out warehouse 47. It ends in "and" so the document-code
            ' clause completes it.
            If flagTRF Then
                vFiltro += " idreposicion in (select idreposicion from reposiciones_cabecera where idtipo in (5,6,7)) and a.idalmacen not in (47) and  "
            End If
            vFiltro += "a.codigo_documento='005' "

            ' Example: flagTRF False and idAlmacenesSel "3,8" give "a.codigo_documento='005'  and
            ' a.idalmacen in (3,8)".
            vFiltro += " and a.idalmacen in (" & idAlmacenesSel & ")"
            TB = Kardex_BL.ListaGuiasCorporativo(fechaIni, fechaFin, vFiltro)
        Catch ex As Exception
            ' An exception cannot be shown from the worker thread, so only its message is kept for
            ' Actualizar_Fin.
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnEdicionRapida.Enabled = True
        ' On error the grid keeps its previous data source and only the alert is shown.
        If Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Sub Exportar()
        Dim RutaTemporal As String
        ' GetTempFileName creates a unique temp file; adding the suffix gives a new path ending in
        ' .xls, which Process.Start then opens with the associated program.
        RutaTemporal = My.Computer.FileSystem.GetTempFileName & "_Guia_Remision.xls"
        GridView1.ExportToXls(RutaTemporal)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(RutaTemporal)
    End Sub

    Sub Nuevo()
        Dim frm As New ParteEdit
        ' IdRegistro 0 makes ParteEdit start a new document rather than load one.
        frm.IdRegistro = 0

        If GuiaIngreso Then
            frm.Codigo_Documento = "040"
        Else
            frm.Codigo_Documento = "005"
        End If

        frm.MdiParent = Me.MdiParent
        ' The new document takes its warehouse from the focused row, not from the combo selection.
        frm.idalmacen = GridView1.GetFocusedRowCellValue("idalmacen")
        frm.origenForm = 3 'Guia Remision
        frm.Idmodulo = Idmodulo

        frm.Show()
    End Sub

    Sub Editar()
        ' Buttons hidden by validaUsuario disable editing from both the toolbar and the grid
        ' double-click.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then

            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim form As Form

                ' Open editors carry the tag "GUIA-REMISION-<idkardex>", so an editor already open
                ' for this document is focused instead of duplicated. The form must be an MDI
                ' child for this loop to work.
                For Each form In Me.MdiParent.MdiChildren
                    If form.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("idkardex") Then
                        form.Focus()
                        Exit Sub
                    End If
                Next

                Dim frm As New ParteEdit
                frm.IdRegistro = GridView1.GetFocusedRowCellValue("idkardex")
                ' Editing always uses code "005", whatever GuiaIngreso holds.
                frm.Codigo_Documento = "005"
                frm.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("idkardex")
                frm.MdiParent = Me.MdiParent
                frm.origenForm = 3 'Guia Remision
                frm.Idmodulo = Idmodulo
                frm.Show()

            Else
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    Sub Anular()
        Try
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Status '05' marks an already annulled document, which gets the "ya fue anulado"
                ' message; invoiced guides ('S') are refused next.
                If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                    If GridView1.GetFocusedRowCellValue("flag_facturacion") = "S" Then
                        Me.AlertControl1.Show(Me, "Denegado", "No puede Anular una Guía que fue Facturada.", "", My.Resources.problema)
                        Exit Sub
                    End If

                    Dim frm As New Mensaje_Confirmacion
                    frm.Titulo = "Anular"
                    frm.Mensaje = "¿Desea anular el Parte de Salida N°: " & GridView1.GetFocusedRowCellValue("documento") & "?"
                    frm.ShowDialog()

                    ' The dialog must report Tag "1" and a positive Respuesta; any other answer
                    ' silently does nothing.
                    If frm.Tag = "1" Then
                        If frm.Respuesta Then
                            ' For consignment guides, the linked consignment's detail lines are
                            ' read, and any line with a returned quantity above zero blocks the
                            ' annulment. The loop exits on the first match, so one alert at most
                            ' is shown.
                            If GridView1.GetFocusedRowCellValue("flag_consignacion") = "S" Then
                                Dim TB As DataTable
                                TB = New DataTable
                                TB = Kardex_BL.Listar_Todos_Detalles(GridView1.GetFocusedRowCellValue("idkardex_consignacion"), GridView1.GetFocusedRowCellValue("idalmacen"))
                                Dim drD() As DataRow
                                drD = TB.Select("cantidad_devuelta>0")
                                For Each dr As DataRow In drD
                                    Me.AlertControl1.Show(Me, "Consignación", "No puede anular una Guía de Remisión con items devueltos.", "", My.Resources.warning)
                                    Exit Sub
                                Next
                            End If

                            Dim DocumentoNro As String = GridView1.GetFocusedRowCellValue("documento")
                            Dim Llave As Integer = GridView1.GetFocusedRowCellValue("idkardex")
                            Dim LlaveAuditoria As Integer = GridView1.GetFocusedRowCellValue("idauditoria")

                            ' Builds the series-number text, e.g. serie 1 and number 4567 give
                            ' "001-0004567".
                            Dim SerieRelacion As Integer = GridView1.GetFocusedRowCellValue("numero_serie")
                            Dim Serie As String
                            Serie = SerieRelacion.ToString("000")

                            Dim dato = "-"

                            Dim NumeroDocumentoRelacion As Integer = GridView1.GetFocusedRowCellValue("numero_documento")
                            Dim NumeroDocumento As String
                            NumeroDocumento = NumeroDocumentoRelacion.ToString("0000000")

                            Dim RetVal As Boolean
                            RetVal = Kardex_BL.Anula(Llave, LlaveAuditoria, Serie & dato & NumeroDocumento, GridView1.GetFocusedRowCellValue("idalmacen"), 0)

                            If RetVal Then
                                Me.AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Salida N°: " & DocumentoNro, "", My.Resources.ok)

                                ' After the exit document is annulled, a linked destination
                                ' document (idkardex_destino > 0) is annulled too, using its own
                                ' header's audit id, code and warehouse. A failure there shows no
                                ' message.
                                Dim Llave_destino As Integer = GridView1.GetFocusedRowCellValue("idkardex_destino")

                                If Llave_destino > 0 Then
                                    Dim dato_destino As Kardex_BE = Kardex_BL.Obtener_Cabecera(Llave_destino)
                                    RetVal = Kardex_BL.Anula(Llave_destino, dato_destino.IdAuditoria, dato_destino.Codigo_Documento, dato_destino.IdAlmacen, 0)

                                    If RetVal Then
                                        Me.AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada por transferencia N°: " & Format(dato_destino.Numero_Documento, "000000"), "", My.Resources.ok)
                                    End If
                                End If

                                ' Reloads the list so the grid shows the new states; the refresh
                                ' runs only when the first annulment succeeded.
                                Actualizar()
                            Else
                                Me.AlertControl1.Show(Me, "Error", "No se anulo el Parte de Salida N°: " & DocumentoNro, "error", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "El documento ya fue anulado.", "", My.Resources.problema)
                End If

            Else
                Me.AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub eliminar()
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            ' Only documents already in status '05' may be deleted; others must be annulled first,
            ' and invoiced ones are refused.
            If GridView1.GetFocusedRowCellValue("codigo_estado") = "05" Then

                If GridView1.GetFocusedRowCellValue("flag_facturacion") = "S" Then
                    Me.AlertControl1.Show(Me, "Denegado", "No puede Eliminar una Guía que fue Facturada.", "", My.Resources.problema)
                    Exit Sub
                End If

                Dim frm As New Mensaje_Confirmacion
                frm.Titulo = "Eliminación de documentos"
                frm.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & GridView1.GetFocusedRowCellValue("documento") & "?"

                frm.ShowDialog()
                ' Unlike Anular, only Respuesta is checked here, not the dialog's Tag.
                If frm.Respuesta Then
                    If Kardex_BL.EliminaDocumento(GridView1.GetFocusedRowCellValue("idkardex")) Then
                        Me.AlertControl1.Show(Me, "Éxito", "Se elimino el documento Nro " & GridView1.GetFocusedRowCellValue("documento"), "", My.Resources.ok)
                        Actualizar()
                    End If
                End If
            Else
                Me.AlertControl1.Show(Me, "Denegado", "Debe anular el documento previamente.", "", My.Resources.problema)
            End If
        Else
            Me.AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Sub ImprimirRotulo(ByVal vista As String)

    End Sub

    Sub Auditoria()
        ' The guard checks idkardex, but the audit viewer is opened with the row's idauditoria.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEdicionRapida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick
        Try
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim frm As New EdicionRapidaDocumentosAlmacen
                frm.Idkardex = GridView1.GetFocusedRowCellValue("idkardex")
                frm.Codigo_documento = GridView1.GetFocusedRowCellValue("codigo_documento")
                frm.ShowDialog()
                ' The quick-edit dialog sets Tag to 1 when something changed, and only then is the
                ' list reloaded.
                If frm.Tag = 1 Then
                    Actualizar()
                End If
            End If

        Catch ex As Exception
            ' Any failure, including a missing row, shows the "no record selected" alert with the
            ' exception text.
            Me.AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub validaUsuario()
        Try

            ' Only the Inventarios module changes visibility; in every other module the buttons
            ' keep their designer settings. Each button maps to one access type on
            ' Parte_Facturacion, while quick edit checks Consultar on its own program.
            Select Case Idmodulo
                Case eModulo.Inventarios
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Parte_Facturacion, Definiciones.eTipoAcceso.Nuevo), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Parte_Facturacion, Definiciones.eTipoAcceso.Edicion), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Parte_Facturacion, Definiciones.eTipoAcceso.Anular), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Parte_Facturacion, Definiciones.eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never) 'Exportar
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Parte_Facturacion, Definiciones.eTipoAcceso.Auditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never) 'Auditoria
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Parte_Facturacion, Definiciones.eTipoAcceso.Eliminar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEdicionRapida.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.EdicionRapidaDocumentoFacturacion, Definiciones.eTipoAcceso.Consultar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never) 'btnEdicionRapida 
            End Select

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnImprimirRotulo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirRotulo.ItemClick
        ' One label row is added to table 0 of the report DataSet for each detail line of the
        ' focused document. Header values (company, barcode, document, series and number) come
        ' from the grid row, and product, quantity and date come from the detail line.
        Dim TB As New DataSet
        Dim ChildRow As DataRow = Nothing
        Dim Rpt As New Reportes.Win.Rpt_Imprimir_Rotulo
        Dim RutaTemp As String
        Dim TB_Plantilla As New DataTable
        Dim TB_Detalle As New DataTable

        RutaTemp = My.Computer.FileSystem.GetTempFileName & "_repx"

        TB = Rpt_Logistica_BL.Listar_Rotulo_Impresion

        'PLANTILLA
        TB_Plantilla = Plantilla_BL.Lista_CB(5035, "S")

        'DETALLE
        TB_Detalle = Kardex_BL.Listar_Rotulo(GridView1.GetFocusedRowCellValue("idkardex"), "")

        For Each dr As DataRow In TB_Detalle.Rows

            ChildRow = TB.Tables(0).NewRow
            ChildRow("EMPRESA") = GridView1.GetFocusedRowCellValue("persona")
            ChildRow("FECHA_IMPRESION") = Now.Date
            ChildRow("CODIGO_BARRAS") = GridView1.GetFocusedRowCellValue("documento_barra")
            ChildRow("CODIGO_PADRE") = dr("CODIGO_PADRE")
            ChildRow("CODIGO_PRODUCTO") = dr("CODIGO_PRODUCTO")
            ChildRow("PRODUCTO") = dr("PRODUCTO")
            ChildRow("CANTIDAD") = dr("CANTIDAD")
            ChildRow("DOCUMENTO") = GridView1.GetFocusedRowCellValue("documento")
            ChildRow("SERIE") = GridView1.GetFocusedRowCellValue("numero_serie")
            ChildRow("GUIA") = GridView1.GetFocusedRowCellValue("numero_documento")
            ChildRow("FECHA_GR") = dr("FECHA")

            TB.Tables(0).Rows.Add(ChildRow)

        Next

        ' The report layout is the "archivo" text of the first row of template 5035; it is written
        ' to a temp file because LoadLayout reads from a path. At least one template row must
        ' exist.
        System.IO.File.WriteAllText(RutaTemp, TB_Plantilla.Rows(0)("archivo"))

        Rpt.LoadLayout(RutaTemp)

        ' The connection string is set before the data source and preview, so the layout's own SQL
        ' connection also points at the current database.
        Rpt.SqlConnection1.ConnectionString = General.Conexion
        Rpt.DataSource = TB

        Rpt.ShowRibbonPreview()

    End Sub
End Class
