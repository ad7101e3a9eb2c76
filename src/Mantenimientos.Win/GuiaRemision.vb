' A Windows Forms screen that lists stock dispatch documents (code '005') by warehouse and date
' range, or entry documents (code '040') when GuiaIngreso is set. Load runs Inicio, which shapes
' columns and buttons for the module, applies the caller's preset warehouse and dates, and starts
' the first query. Actualizar copies the filter controls into fields and starts BackgroundWorker1.
' DoWork fills TB through Actualizar_Inicio, reading only fields and properties, and
' RunWorkerCompleted binds TB to the grid in Actualizar_Fin. Row actions read the focused grid row
' and call Actualizar again after a change succeeds.
Imports System.ComponentModel
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios

Imports Reportes.Win.Reportes
Imports System.Configuration

Public Class GuiaRemision
    ''' <summary>
    ''' Replaced on the worker thread by each query and bound to the grid only on the UI thread in
    ''' Actualizar_Fin; after a failed query it keeps the previous result.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' fechaIni and fechaFin are copies of the date editors taken on the UI thread in Actualizar,
    ''' so the worker thread never reads controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Cleared at the start of every query; a non-empty value tells Actualizar_Fin to show the
    ''' error and skip binding.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' 0 when the warehouse combo has no value; passed as is to the list queries.
    ''' </summary>
    Dim IdAlmacen As Integer
    ''' <summary>
    ''' Replaced by almacenPorDefecto when the config key idsucursal holds a positive number.
    ''' </summary>
    Dim BESucursal As New TelviZo.BusinessEntities.Sucursal_BE
    Dim _guiaIngreso As Boolean
    ''' <summary>
    ''' Read only in the Inventarios_Externo, non-entry branch of Actualizar_Inicio, where True
    ''' narrows the list to rows whose FLAG_IMPRESO is null or 'N'.
    ''' </summary>
    Public Property flag_impreso As Boolean

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Preset warehouse from the caller; 0 means none. almacenPorDefecto runs later in Inicio and
    ''' can replace it.
    ''' </summary>
    Public Property idalmacen2() As Integer
        Get
            Return _idalmacen2
        End Get
        Set(ByVal value As Integer)
            _idalmacen2 = value
        End Set
    End Property
    ''' <summary>
    ''' Fecha_fin and Fecha_inicio left at the default Date keep today's date in the editors.
    ''' </summary>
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
    Dim _fecha_inicio As Date
    Dim _fecha_fin As Date
    Dim _idalmacen2 As Integer
    Dim _idmodulo As Integer
    ''' <summary>
    ''' Switches the screen between entry ('040') and dispatch ('005') documents in the title, the
    ''' query, Nuevo and Editar.
    ''' </summary>
    Public Property GuiaIngreso As Boolean
        Get
            Return _guiaIngreso
        End Get
        Set(ByVal value As Boolean)
            _guiaIngreso = value
        End Set
    End Property

    ''' <summary>
    ''' Asks only while a query is running: Yes requests cancellation and lets the form close, No or
    ''' Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

    ''' <summary>
    ''' Goes through Editar, so double-click obeys the same visibility and privilege checks as the
    ''' button.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' Blocks voiding when the focused row's date falls in a locked period, before any other
        ' check in Anular.
        If Util.validaPeriodo(CDate(GridView1.GetFocusedRowCellValue("fecha"))) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Exit Sub
        End If
        Anular()
    End Sub

    ''' <summary>
    ''' Runs on a pool thread, so Actualizar_Inicio must not touch controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread, which is why binding and button changes happen in Actualizar_Fin.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
#Region "Procedimientos"
    Sub Inicio()
        Try
            If (GuiaIngreso) Then
                Text = "Guía Ingreso"
            End If

            ' Outside the external module, the warehouse list comes from Lista_CB_Externo(True,
            ' ...) and the print flag and folio2 columns are hidden; the external module turns
            ' Editar into a print action and hides the document reference, currency and status
            ' columns.
            If Idmodulo <> General.eModulo.Inventarios_Externo Then
                cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(True, "", 0)
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                    If col.FieldName = "a.flag_impreso" Or col.FieldName = "folio2" Then
                        col.Visible = False
                    End If
                Next
            Else
                btnEditar.Caption = "Imprimir"
                btnEditar.LargeGlyph = My.Resources.printer
                btnEdicionRapida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                colMoneda.Visible = False
                colTipoDocRef.Visible = False
                colNumDocRef.Visible = False
                colFacturado.Visible = False
                colRecepcionado.Visible = False
                colAlmacenTransito.Visible = False
                cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            End If
            ' Selects the first warehouse so the filter has a value before the presets below
            ' replace it.
            cbAlmacen.ItemIndex = 0
            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now

            ' Format conditions 0, 1 and 2 take the colours of states '10', '05' and '23'; if a
            ' state is missing, row(0) throws, the Catch shows the support message, and the rest
            ' of Inicio, including the first query, is skipped.
            Dim row1() As DataRow = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(row1(0).Item("id_color")))
            Dim row2() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(row2(0).Item("id_color")))
            Dim row3() As DataRow = General.TB_Estados.Select("codigo_estado='23'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(row3(0).Item("id_color")))

            If idalmacen2 <> 0 Then
                cbAlmacen.EditValue = idalmacen2
            End If
            ' Nothing here is the default Date, so only a date set by the caller passes.
            If Fecha_inicio <> Nothing Then
                deFechaInicio.EditValue = Fecha_inicio
            End If

            If Fecha_fin <> Nothing Then
                deFechaFin.EditValue = Fecha_fin
            End If
            ' Order matters: validaUsuario resets the start date to the first of the month in the
            ' external module, overriding Fecha_inicio; almacenPorDefecto can override idalmacen2;
            ' Actualizar then reads whatever the controls end up holding.
            validaUsuario()
            almacenPorDefecto()
            Actualizar()
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub personaliza()
        ' Hides the quantity column only for the Meltedex credential.
        Select Case General.CredencialSistema
            Case General.eCredencial.Meltedex
                colCantidad.Visible = False
        End Select
    End Sub
    Sub almacenPorDefecto()
        ' Val gives 0 for a missing or non-numeric key, so the branch is skipped; a value such as
        ' "3" loads that branch's default warehouse.
        If Val(ConfigurationManager.AppSettings.Item("idsucursal")) > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings.Item("idsucursal")))
            ' A branch with idalmacen 0 leaves the current warehouse choice untouched.
            If BESucursal.idalmacen <> 0 Then
                cbAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If
    End Sub
    Sub Actualizar()
        ' RunWorkerAsync throws while the worker is busy, so a second refresh is refused with a
        ' message instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' No warehouse selected yields IdAlmacen 0 for the query.
        If cbAlmacen.EditValue = Nothing Then
            IdAlmacen = 0
        Else
            IdAlmacen = CInt(cbAlmacen.EditValue)
        End If

        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)

        ' Shows the progress item and disables every action button so no row action or new refresh
        ' can start until Actualizar_Fin turns them back on.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnEdicionRapida.Enabled = False

        BackgroundWorker1.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Chooses the query: entry mode filters code '040'; other modules filter '005'; the external
    ''' module uses the Externo query for '005', adding the unprinted filter when flag_impreso is
    ''' set. Exceptions are kept in Msje_Error so Actualizar_Fin can report them on the UI thread.
    ''' </summary>
    Sub Actualizar_Inicio()
        Me.Msje_Error = ""
        Try
            If GuiaIngreso Then
                TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, "a.codigo_documento='040'")
            Else
                If Idmodulo <> General.eModulo.Inventarios_Externo Then
                    TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, "a.codigo_documento='005'")
                Else
                    If flag_impreso Then
                        TB = Kardex_BL.Listar_Todos_Cabecera_Externo(IdAlmacen, fechaIni, fechaFin, "ISNULL(A.FLAG_IMPRESO,'N') = 'N' AND a.codigo_documento='005'")
                    Else
                        TB = Kardex_BL.Listar_Todos_Cabecera_Externo(IdAlmacen, fechaIni, fechaFin, "a.codigo_documento='005'")
                    End If
                End If
            End If
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Sub Actualizar_Fin()
        ' Buttons are re-enabled whether the query succeeded or not; on error the grid keeps its
        ' old data and BestFitColumns is skipped.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnEdicionRapida.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        Else
            GridControl2.DataSource = TB
        End If
        GridView1.BestFitColumns()
    End Sub
    Sub Exportar()
        Dim sArchivo As String

        ' In POS_Online with ruta_xls set, the file goes there with a timestamp name such as
        ' Guia_Remision_yyyyMMddHHmmss.xls, joined to the path without a separator, so ruta_xls
        ' must end in one. Otherwise it is written next to a new temp file name and opened with
        ' the default program.
        If Idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings.Item("ruta_xls")) Then
            sArchivo = "Guia_Remision_" & Date.Now.ToString("yyyyMMddHHmmss") & ".xls"
            GridView1.ExportToXls(ConfigurationManager.AppSettings.Item("ruta_xls") & sArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", sArchivo), "OK", My.Resources.ok)
        Else
            sArchivo = My.Computer.FileSystem.GetTempFileName() + "_Guia_Remision.xls"
            GridView1.ExportToXls(sArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(sArchivo)
        End If
    End Sub
    Sub Nuevo()
        Dim FrmNew As New ParteEdit
        ' IdRegistro 0 opens ParteEdit for a new document; origenForm 3 is passed as it stands.
        FrmNew.IdRegistro = 0
        If GuiaIngreso Then
            FrmNew.Codigo_Documento = "040"
        Else
            FrmNew.Codigo_Documento = "005"
        End If

        FrmNew.MdiParent = Me.MdiParent
        FrmNew.idalmacen = CInt(cbAlmacen.EditValue)
        FrmNew.origenForm = 3
        FrmNew.Idmodulo = Idmodulo
        FrmNew.Show()
    End Sub
    Sub Editar()
        ' Returns silently when validaUsuario has hidden the edit button, so double-click cannot
        ' reach the editor without that right.
        If btnEditar.Visibility <> DevExpress.XtraBars.BarItemVisibility.Always Then Exit Sub

        ' With no focused row the value is Nothing, the comparison is False, and the "no record
        ' selected" message is shown.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            ' Needs read privilege "R" on the row's warehouse and movement, unless the config key
            ' usuario_id is "Q".
            If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), CInt(GridView1.GetFocusedRowCellValue("idmovimiento")), "R") Or ConfigurationManager.AppSettings.Item("usuario_id").Equals("Q") Then
                Dim f As Form
                ' An editor already open for this row carries the tag GUIA-REMISION-<idkardex>,
                ' for example GUIA-REMISION-57, and is focused instead of opening a second copy.
                For Each f In Me.MdiParent.MdiChildren
                    If f.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("idkardex") Then
                        f.Focus()
                        Exit Sub
                    End If
                Next

                Dim FrmNew As New ParteEdit
                FrmNew.IdRegistro = GridView1.GetFocusedRowCellValue("idkardex")
                FrmNew.Codigo_Documento = If(GuiaIngreso, "040", "005")

                FrmNew.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("idkardex")
                FrmNew.MdiParent = Me.MdiParent
                FrmNew.origenForm = 3
                FrmNew.Idmodulo = Idmodulo
                FrmNew.Show()
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                Exit Sub
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Checks in order: a selected row, delete privilege "D", state not '05' (already voided), not
    ''' invoiced, confirmation, no consignment returns, then the void and any linked transfer entry.
    ''' </summary>
    Sub Anular()
        Try
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), CInt(GridView1.GetFocusedRowCellValue("idmovimiento")), "D") Or ConfigurationManager.AppSettings.Item("usuario_id").Equals("Q") Then
                    If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        If GridView1.GetFocusedRowCellValue("flag_facturado") = "S" Then
                            AlertControl1.Show(Me, "Denegado", "No puede Anular una Guía que fue Facturada.", "", My.Resources.problema)
                            Exit Sub
                        End If

                        Dim frm As New Mensaje_Confirmacion
                        frm.Titulo = "Anular"
                        frm.Mensaje = "¿Desea anular el Parte de Salida N°: " & GridView1.GetFocusedRowCellValue("documento") & "?"
                        frm.ShowDialog()
                        ' Tag "1" marks a completed dialog; Respuesta then carries the yes or no
                        ' answer, and an incomplete dialog falls to the denial message.
                        If (frm.Tag = "1") Then
                            If frm.Respuesta Then
                                ' For consignment rows, any detail of the linked consignment
                                ' document with cantidad_devuelta above 0 blocks the void; the
                                ' loop leaves on the first match.
                                If GridView1.GetFocusedRowCellValue("flag_consignacion") = "S" Then
                                    'Validar si tiene algun item devuelto
                                    Dim dt As New DataTable
                                    dt = Kardex_BL.Listar_Todos_Detalles(GridView1.GetFocusedRowCellValue("idkardex_consignacion"), GridView1.GetFocusedRowCellValue("idalmacen"))
                                    For Each row As DataRow In dt.Select("cantidad_devuelta>0")
                                        AlertControl1.Show(Me, "Consignación", "No puede anular una Guía de Remisión con items devueltos.", "", My.Resources.warning)
                                        Exit Sub
                                    Next
                                End If

                                Dim documento As String
                                documento = GridView1.GetFocusedRowCellValue("documento")
                                Dim n As String
                                ' The reference passed to Anula is series and number padded, for
                                ' example series 1 and number 42 give "001-0000042".
                                n = CInt(GridView1.GetFocusedRowCellValue("numero_serie")).ToString("000")
                                If Kardex_BL.Anula(GridView1.GetFocusedRowCellValue("idkardex"), GridView1.GetFocusedRowCellValue("idauditoria"), n & "-" & CInt(GridView1.GetFocusedRowCellValue("numero_documento")).ToString("0000000"), GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idvoucher")) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Salida N°: " & documento, "", My.Resources.ok)

                                    Dim iTransferencia As Integer
                                    ' A positive idkardex_destino links the dispatch to a transfer
                                    ' entry, which is voided with its own header values and
                                    ' voucher 0; if that second void fails nothing is shown and
                                    ' the first void stands.
                                    iTransferencia = GridView1.GetFocusedRowCellValue("idkardex_destino")
                                    If iTransferencia > 0 Then
                                        Dim k As Kardex_BE
                                        k = Kardex_BL.Obtener_Cabecera(iTransferencia)
                                        If Kardex_BL.Anula(iTransferencia, k.IdAuditoria, k.Codigo_Documento, k.IdAlmacen, 0) Then
                                            AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada por transferencia N°: " & Format(k.Numero_Documento, "000000"), "", My.Resources.ok)
                                        End If
                                    End If

                                    ' Reloads so the voided row shows its new state and colour.
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Parte de Salida N°: " & documento, "error", My.Resources.problema)
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "El documento ya fue anulado.", "", My.Resources.problema)
                        Exit Sub
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Unlike Anular, deletion requires the document to be voided first (state '05'), and invoiced
    ''' ones are still refused. It checks only Respuesta, not the dialog Tag, and has no exception
    ''' handler.
    ''' </summary>
    Sub eliminar()
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), CInt(GridView1.GetFocusedRowCellValue("idmovimiento")), "D") Or ConfigurationManager.AppSettings.Item("usuario_id").Equals("Q") Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "05" Then
                    If GridView1.GetFocusedRowCellValue("flag_facturado") = "S" Then
                        AlertControl1.Show(Me, "Denegado", "No puede Eliminar una Guía que fue Facturada.", "", My.Resources.problema)
                        Exit Sub
                    End If
                    Dim frm As New Mensaje_Confirmacion
                    frm.Titulo = "Eliminación de documentos"
                    frm.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & GridView1.GetFocusedRowCellValue("documento") & "?"
                    frm.ShowDialog()
                    If frm.Respuesta Then
                        If Kardex_BL.EliminaDocumento(GridView1.GetFocusedRowCellValue("idkardex")) Then
                            ' The focused row still holds the deleted document here because the
                            ' grid reloads only afterwards.
                            AlertControl1.Show(Me, "Éxito", "Se elimino el documento Nro " & GridView1.GetFocusedRowCellValue("documento"), "", My.Resources.ok)
                            Actualizar()
                        End If
                    End If

                Else
                    AlertControl1.Show(Me, "Denegado", "Debe anular el documento previamente.", "", My.Resources.problema)
                    Exit Sub
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                Exit Sub
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub
    Sub Auditoria()
        ' Opens the audit viewer modally with the row's audit id and document id.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim Frm As New Ver_Auditoria
            Frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            Frm.idkardex = GridView1.GetFocusedRowCellValue("idkardex")
            Frm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region

    Private Sub btnEdicionRapida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick
        Try
            ' In the external module the quick editor opens with chkFolio checked and the listed
            ' fields disabled. A Tag of 1 after the dialog closes triggers a reload, and any
            ' exception is shown as a selection error with its detail.
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim frm As New EdicionRapidaDocumentosAlmacen
                frm.Idkardex = GridView1.GetFocusedRowCellValue("idkardex")

                frm.Codigo_documento = GridView1.GetFocusedRowCellValue("codigo_documento")
                If Idmodulo = General.eModulo.Inventarios_Externo Then
                    frm.chkFolio.Checked = True

                    frm.chkFolio.Enabled = False
                    frm.chkReferencia.Enabled = False
                    frm.txtNumeroDocumento.Enabled = False
                    frm.txtNumeroDocumentoFactura.Enabled = False
                    frm.txtSerieDocumentoFactura.Enabled = False
                    frm.cboAlmacen.Enabled = False
                    frm.cboSeries.Enabled = False
                    frm.deFecha.Enabled = False
                    frm.busDocumentoFactura.Enabled = False

                    frm.idmodulo = Idmodulo
                End If

                frm.ShowDialog()
                If frm.Tag = 1 Then
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' In Inventarios each button's visibility comes from the user's rights: IIf yields 0 or 1,
    ''' which map to BarItemVisibility Always and Never. Quick edit checks the BalanceDocumentos
    ''' update right; the rest check FacturaOperEdicion. Other modules keep the designer defaults.
    ''' </summary>
    Public Sub validaUsuario()
        Try
            Select Case Idmodulo()
                Case General.eModulo.Inventarios
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.FacturaOperEdicion, Definiciones.eTipoAcceso.Inserta), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.FacturaOperEdicion, Definiciones.eTipoAcceso.Imprime), 0, 1)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.FacturaOperEdicion, Definiciones.eTipoAcceso.Anula), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.FacturaOperEdicion, Definiciones.eTipoAcceso.Exporta), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.FacturaOperEdicion, Definiciones.eTipoAcceso.Auditoria), 0, 1)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.FacturaOperEdicion, Definiciones.eTipoAcceso.Elimina), 0, 1)
                    btnEdicionRapida.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BalanceDocumentos, Definiciones.eTipoAcceso.Actualiza), 0, 1)

                Case General.eModulo.Inventarios_Externo

                    btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnAnular.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnEdicionRapida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                    ' Starts the range on the first day of the current month, for example any day
                    ' in March gives March 1, replacing any Fecha_inicio applied earlier in
                    ' Inicio.
                    deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' Same locked-period check as voiding, based on the focused row's date, before eliminar
        ' runs.
        If Util.validaPeriodo(CDate(GridView1.GetFocusedRowCellValue("fecha"))) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Exit Sub
        End If
        eliminar()
    End Sub

End Class
