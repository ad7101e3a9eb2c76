' Lists pending transit dispatches (document '007' in state '09') and lets the user receive, edit,
' void, audit or export them. Loading runs on BackgroundWorker1: Actualizar copies the warehouse
' and dates from the controls into fields, Actualizar_Inicio queries on the worker thread, and
' Actualizar_Fin binds the result on the UI thread. Receiving goes recepcionar → Grabar_Parte →
' movimientoInverso → Kardex_BL.Nuevo. These steps share the fields BE, TBDet, BEMovimiento,
' BEMovInverso and tipoCambio, so they must run in that order. The loaded origin header becomes an
' outgoing '008', a mirrored incoming '007' is built for the destination, and both kardex ids are
' set to state '10'.
Option Explicit On

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports Reportes.Win
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Configuration

Public Class RecepcionDespachosMerma
    ''' <summary>
    ''' TB holds the header rows from the last query. fechaIni and fechaFin are captured on the UI
    ''' thread so the worker never reads controls. Msje_Error carries a worker exception back to
    ''' Actualizar_Fin. filtro is the SQL where-fragment passed to Kardex_BL.
    ''' </summary>
    Dim TB As New DataTable, fechaIni, fechaFin As DateTime, Msje_Error, filtro As String
    Dim BESucursal As New Sucursal_BE

    Dim IdAlmacen As Integer

    Dim _botonOC As Boolean
    ''' <summary>
    ''' Incoming document that movimientoInverso builds and recepcionar passes to Kardex_BL.Nuevo
    ''' together with BE.
    ''' </summary>
    Dim BEMovInverso As New Kardex_BE
    Dim _idmodulo As Integer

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

#Region "Carga Inicial"
    ''' <summary>
    ''' Closing while a query runs asks the user first. Yes only sets CancellationPending and lets
    ''' the form close; No or Cancel keeps it open. The running query is not interrupted: DoWork
    ''' checks the flag only after Actualizar_Inicio returns, and the completed handler then
    ''' discards the result.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            Dim salida As DialogResult
            salida = MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If salida = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    'Botones
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles gcDocumentos.DoubleClick
        Editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' validaPeriodo returns True when the focused row's date falls in a blocked period, and in
        ' that case Anular is never reached.
        If Util.validaPeriodo(CDate(gvDocumentos.GetFocusedRowCellValue("fecha"))) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Return
        End If

        Anular()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so Actualizar_Inicio touches only configuration and fields.
    ''' Cancellation is checked after the query finishes, which marks the result as cancelled rather
    ''' than stopping the call.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. Skipping cancelled runs and a closing form keeps Actualizar_Fin from
    ''' touching disposed controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then
            Return
        End If
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
#End Region

#Region "Funciones y Procedimientos"
    ''' <summary>
    ''' The warehouse combo and date editors must be filled before Actualizar, which reads them. The
    ''' exchange rate is fetched while the first query is already running in the background. An
    ''' exception anywhere here, such as a missing state colour row, skips every later step,
    ''' including validaUsuario and the first load.
    ''' </summary>
    Public Sub Inicio()
        'COMBO ALMACEN
        Try
            ' Only warehouses flagged as transit (flag_transito 'S') are offered. Selecting index
            ' 0 means a warehouse is chosen even when the combo is later hidden.
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "isnull(a.flag_transito,'N') = 'S'", 0)
            cbAlmacen.ItemIndex = 0
            'FECHAS
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now
            ' In the external-inventory mode the range from 1900 to 2500 makes the date filter
            ' cover everything, and the filter controls are hidden because they no longer apply.
            If Idmodulo = General.eModulo.Inventarios_Externo Then
                deFechaInicio.EditValue = New Date(1900, 1, 1)
                deFechaFin.EditValue = New Date(2500, 12, 31)
                deFechaInicio.Visible = False
                deFechaFin.Visible = False
                LabelControl5.Visible = False
                LabelControl6.Visible = False
                LabelControl7.Visible = False
                btnBuscar.Visible = False
                cbAlmacen.Visible = False

                Text = "Pendientes Entrada"
            End If
            'TABLA DE ESTADOS
            Dim Colores_10() As DataRow = General.TB_Estados.Select("codigo_estado='10'")
            ' FormatConditions 0, 1 and 2 must exist in this order on gvDocumentos. Each state
            ' code must have a row in General.TB_Estados, or indexing Colores(0) throws and the
            ' Catch below ends Inicio.
            gvDocumentos.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(Colores_10(0)("id_color")))
            Dim Colores_05() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
            gvDocumentos.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(Colores_05(0)("id_color")))
            Dim Colores_23() As DataRow = General.TB_Estados.Select("codigo_estado='23'")
            gvDocumentos.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(Colores_23(0)("id_color")))

            validaUsuario()

            Me.Actualizar()
            personaliza()
            visor()

            ' A rate of 0 means none was found for today in currency "02". recepcionar refuses to
            ' receive while tipoCambio stays 0, because both built documents store it.
            tipoCambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)

            If tipoCambio = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo de Cambio, favor de coordinar con el área Contable.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by Inicio, which sets it, by recepcionar, which checks it, and by Grabar_Parte and
    ''' movimientoInverso, which copy it into the documents.
    ''' </summary>
    Dim tipoCambio As Decimal

    ''' <summary>
    ''' The detail grid sits in Panel2. It gets half the height in POS_Online, or when
    ''' flag_verDetallePE is "S"; otherwise the header grid fills the container. For example, a
    ''' height of 601 gives CInt(300.5) = 300 for each panel, since CInt rounds halves to even.
    ''' </summary>
    Public Sub visor()
        If Idmodulo = General.eModulo.POS_Online Then
            SplitContainerControl1.Panel1.Height = CInt(SplitContainerControl1.Height / 2)
            SplitContainerControl1.Panel2.Height = CInt(SplitContainerControl1.Height / 2)
        Else
            ' AppSettings keys are matched case-insensitively, so this reads the same setting that
            ' verdetalle reads as "flag_verdetallepe".
            If ConfigurationManager.AppSettings("flag_verDetallePE") = "S" Then
                SplitContainerControl1.Panel1.Height = CInt(SplitContainerControl1.Height / 2)
                SplitContainerControl1.Panel2.Height = CInt(SplitContainerControl1.Height / 2)
            Else
                SplitContainerControl1.Panel1.Dock = DockStyle.Fill
                SplitContainerControl1.Panel2.Height = 0
                SplitContainerControl1.Panel2.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only one system credential changes the layout: it hides the quantity column. Every other
    ''' credential keeps the designer layout.
    ''' </summary>
    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.FAC_Eldetix
                colCantidad.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Val turns a missing or non-numeric idsucursal into 0, so only a positive id triggers the
    ''' branch lookup. A branch whose idalmacen is 0 leaves the combo selection unchanged.
    ''' </summary>
    Public Sub almacenPorDefecto()
        Dim num As Double
        num = Val(ConfigurationManager.AppSettings("idsucursal"))
        If num > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings("idsucursal")))
            Dim idalmacenSucursal As Integer = BESucursal.idalmacen
            If Not (idalmacenSucursal = 0) Then
                cbAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If
    End Sub
    ''' <summary>
    ''' RunWorkerAsync throws if the worker is already busy, so a second refresh is refused here.
    ''' The buttons stay disabled until Actualizar_Fin re-enables them, and the detail grid is
    ''' cleared because its rows belong to the old header list.
    ''' </summary>
    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' An empty combo gives IdAlmacen 0, and that 0 is passed unchanged to
        ' Listar_Todos_Cabecera as the warehouse argument.
        If cbAlmacen.EditValue = Nothing Then
            IdAlmacen = 0
        Else
            IdAlmacen = CInt(cbAlmacen.EditValue)
        End If

        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnRecepcionar.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        GridControl3.DataSource = Nothing
        GridView3.RefreshData()

        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' With a positive idalmacen setting and a trimmed usuario_id starting with "VENTAS"
            ' (InStr returns 1), results are limited to merma warehouses of branches using that
            ' warehouse. "VENTAS01" matches, but "XVENTAS" gives 2 and does not. Because this uses
            ' And rather than AndAlso, a missing usuario_id raises on Trim even when idalmacen is
            ' 0; the Catch then stores the error. Doubling single quotes keeps the configured
            ' value inside its SQL string literal.
            If Val(ConfigurationManager.AppSettings("idalmacen")) > 0 And InStr(ConfigurationManager.AppSettings("usuario_id").Trim, "VENTAS") = 1 Then
                filtro = "a.codigo_documento='007' and a.codigo_estado='09' and idalmacen_destino in ( select idalmacen_merma from m_sucursales with (nolock) where idalmacen ='" & ConfigurationManager.AppSettings("idalmacen").Replace("'", "''") & "')"
            Else
                filtro = "a.codigo_documento='007' and a.codigo_estado='09'"
            End If

            If Idmodulo = General.eModulo.Inventarios_Externo Then
                ' The external-inventory mode adds a fixed list of destination warehouses on top
                ' of the base filter.
                filtro += " and a.idalmacen_destino IN ( 559, 560, 561 ) "
            End If

            ' Any failure is stored in Msje_Error instead of shown, because MessageBox and alert
            ' calls belong on the UI thread.
            TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, filtro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Buttons are re-enabled even after an error. On error the grid keeps its previous data source
    ''' and is not cleared.
    ''' </summary>
    Sub Actualizar_Fin()
        'Mostrar datos en la grilla
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnRecepcionar.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            gcDocumentos.DataSource = TB
            gvDocumentos.BestFitColumns()
        End If
    End Sub
    Sub Exportar()
        ' Only POS_Online with a configured ruta_xls writes to a fixed folder. The name is joined
        ' directly onto ruta_xls, so that path must end with a separator, and the 14-digit
        ' timestamp keeps repeated exports from overwriting each other.
        If Idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            Dim nombre As String = "Partes_Entrada_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gvDocumentos.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & nombre)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nombre), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file; the suffix makes a second path ending in
            ' .xls. Process.Start then opens that path with whatever program the shell associates
            ' with .xls.
            Dim sArchivoTemporal As String = My.Computer.FileSystem.GetTempFileName & "_Partes_Entrada.xls"
            gvDocumentos.ExportToXls(sArchivoTemporal)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(sArchivoTemporal)
        End If
    End Sub

    ''' <summary>
    ''' IdRegistro 0 opens ParteEdit for a new '007' document, as a sibling MDI child of this form's
    ''' parent.
    ''' </summary>
    Sub Nuevo()
        Dim FE As New ParteEdit
        FE.IdRegistro = 0
        FE.Codigo_Documento = "007"
        FE.BotonOC = False
        FE.MdiParent = Me.MdiParent
        FE.Show()
    End Sub
    Sub Editar()
        ' The check on button visibility makes double-click on the grid follow the same access
        ' rule as the Edit button. A hidden button makes double-click do nothing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Read privilege "R" is checked against the row's warehouse and movement;
                ' usuario_id "Q" passes regardless.
                If Almacen_Privilegio_BL.ValidarPrivilegios(CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen")), CInt(gvDocumentos.GetFocusedRowCellValue("idmovimiento")), "R") Or ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                    For Each ChildForm As Form In Me.MdiParent.MdiChildren
                        ' The Tag "PARTE-ENTRADA-<idkardex>" identifies an open editor, so a
                        ' second request for the same document focuses the existing window instead
                        ' of opening a duplicate.
                        If ChildForm.Tag = "PARTE-ENTRADA-" & gvDocumentos.GetFocusedRowCellValue("idkardex") Then
                            ChildForm.Focus()
                            Return
                        End If
                    Next
                    Dim FE As New ParteEdit
                    FE.IdRegistro = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex"))
                    FE.Codigo_Documento = "007"
                    FE.Tag = "PARTE-ENTRADA-" & gvDocumentos.GetFocusedRowCellValue("idkardex")
                    FE.MdiParent = Me.MdiParent
                    FE.Show()
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Anular()
        Try
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Void needs privilege "D" on the row's warehouse and movement, or usuario_id "Q".
                If Almacen_Privilegio_BL.ValidarPrivilegios(CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen")), CInt(gvDocumentos.GetFocusedRowCellValue("idmovimiento")), "D") Or ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then

                    ' Rows in state '05' are deleted outright through EliminaDocumento. Rows in
                    ' any other state are voided, unless they are linked to an origin document.
                    If gvDocumentos.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        Dim idkardexVinculado As Integer = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex_origen"))
                        If idkardexVinculado > 0 Then
                            Dim BEKardexSalida As New Kardex_BE
                            Dim BEDocumentoSalida As New Documento_BE

                            BEKardexSalida = Kardex_BL.Obtener_Cabecera(idkardexVinculado)
                            BEDocumentoSalida = Documento_BL.Obtener(BEKardexSalida.Codigo_Documento)

                            ' The linked number is padded to six digits, so 42 shows as "000042"
                            ' after the origin document's abbreviation.
                            AlertControl1.Show(Me, "Denegado", String.Format("El Documento esta vinculado al {2}{0} {1}, no puede ser anulado.", BEDocumentoSalida.Abreviado, Format(BEKardexSalida.Numero_Documento, "000000"), vbNewLine), "", My.Resources.problema)
                            Exit Sub
                        Else
                            Dim M As New Mensaje_Confirmacion
                            M.Titulo = "Anular"
                            M.Mensaje = "¿Desea anular el Parte de Entrada N°: " & gvDocumentos.GetFocusedRowCellValue("documento")
                            M.ShowDialog()
                            ' Tag "1" marks that the dialog was completed, and Respuesta holds the
                            ' answer; both must hold before voiding.
                            If M.Tag = "1" Then
                                If M.Respuesta Then
                                    Dim documento As String = CStr(gvDocumentos.GetFocusedRowCellValue("documento"))
                                    Dim idkardexAnular As Integer = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex"))
                                    Dim idauditoria As Integer = CInt(gvDocumentos.GetFocusedRowCellValue("idauditoria"))
                                    Dim series As Integer = CInt(gvDocumentos.GetFocusedRowCellValue("numero_serie"))
                                    ' The reference passed to Anula is series-number: series 3 and
                                    ' number 1234 give "003-0001234". The warehouse argument comes
                                    ' from the combo, not from the row.
                                    Dim sseries As String = series.ToString("000")
                                    Dim guion As String = "-"
                                    Dim num As Integer = CInt(gvDocumentos.GetFocusedRowCellValue("numero_documento"))
                                    Dim numeros As String = num.ToString("0000000")

                                    If Kardex_BL.Anula(idkardexAnular, idauditoria, sseries & guion & numeros, CInt(cbAlmacen.EditValue), 0) Then
                                        AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada N°: " & documento, "", My.Resources.ok)
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se anulo el Parte de Entrada N°: " & documento, "", My.Resources.problema)
                                    End If
                                End If
                            End If
                        End If

                    Else
                        Dim mensaje As New Mensaje_Confirmacion
                        mensaje.Titulo = "Eliminación de documentos"
                        mensaje.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & gvDocumentos.GetFocusedRowCellValue("documento") & "?"
                        mensaje.ShowDialog()
                        ' Unlike the void branch, deletion checks only Respuesta. A failed delete
                        ' shows no message.
                        If mensaje.Respuesta Then
                            If Kardex_BL.EliminaDocumento(CInt(gvDocumentos.GetFocusedRowCellValue("idkardex"))) Then
                                AlertControl1.Show(Me, "Éxito", "Se elimino el documento Nro " & gvDocumentos.GetFocusedRowCellValue("documento"), "", My.Resources.ok)
                                Actualizar()
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the audit history for the row's idauditoria. The list is reloaded after the modal
    ''' dialog closes.
    ''' </summary>
    Sub Auditoria()
        If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim FA As New Ver_Auditoria
            FA.Id_Registro = CInt(gvDocumentos.GetFocusedRowCellValue("idauditoria"))
            FA.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Same as Nuevo, but opens ParteEdit with BotonOC True.
    ''' </summary>
    Private Sub btnIngresoOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim FE As New ParteEdit
        FE.IdRegistro = 0
        FE.Codigo_Documento = "007"
        FE.BotonOC = True
        FE.MdiParent = Me.MdiParent
        FE.Show()
    End Sub

    ''' <summary>
    ''' The quick-edit dialog sets Tag to 1 when something was saved, and only then is the list
    ''' reloaded. Any exception is reported as "no record selected", with the exception text as
    ''' detail.
    ''' </summary>
    Private Sub btnEdicionRapida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim FE As New EdicionRapidaDocumentosAlmacen
                FE.Idkardex = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex"))
                FE.Codigo_documento = CStr(gvDocumentos.GetFocusedRowCellValue("codigo_documento"))
                FE.ShowDialog()
                If FE.Tag = 1 Then
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' A single click loads the detail lines of the focused header.
    ''' </summary>
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles gcDocumentos.Click
        verdetalle()
    End Sub

    Dim TBDet As New DataTable
    Sub verdetalle()
        Try
            ' POS_Online and the external-inventory mode always load details. Other modules do so
            ' only when flag_verdetallepe is "S", matching whether visor showed the detail panel.
            ' The combo value is used even in the external mode, where the combo is hidden but
            ' still holds the item Inicio selected.
            If Idmodulo = General.eModulo.POS_Online Or Idmodulo = General.eModulo.Inventarios_Externo Then
                TBDet = Kardex_BL.Listar_Todos_Detalles(CInt(gvDocumentos.GetFocusedRowCellValue("idkardex")), CInt(cbAlmacen.EditValue))
                GridControl3.DataSource = TBDet
                GridView3.BestFitColumns()
            Else
                If ConfigurationManager.AppSettings("flag_verdetallepe") = "S" Then
                    Dim TBDetalle As DataTable = Kardex_BL.Listar_Todos_Detalles(CInt(gvDocumentos.GetFocusedRowCellValue("idkardex")), CInt(cbAlmacen.EditValue))
                    GridControl3.DataSource = TBDetalle
                    GridView3.BestFitColumns()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' IIf yields 0 or 1, which cast to BarItemVisibility Always (0) or Never (1). An accessible
    ''' action therefore shows its button and a denied one hides it. Modules not listed keep the
    ''' designer's visibility.
    ''' </summary>
    Sub validaUsuario()
        Try
            Select Case Idmodulo
                Case General.eModulo.POS_Online
                    'Parte Entrada
                    btnEditar.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Editar), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnAnular.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Anular), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnExportar.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Exportar), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnAuditoria.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Auditoria), 0, 1), DevExpress.XtraBars.BarItemVisibility)

                Case General.eModulo.Inventarios
                    'Recepcion de Despachos
                    btnRecepcionar.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Recepcionar), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnEditar.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Editar), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnAnular.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Anular), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnExportar.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Exportar), 0, 1), DevExpress.XtraBars.BarItemVisibility)
                    btnAuditoria.Visibility = CType(IIf(UsuarioBL.EsAccesible(General.ePrograma.PE_AP, Definiciones.eTipoAcceso.Auditoria), 0, 1), DevExpress.XtraBars.BarItemVisibility)

                Case General.eModulo.Inventarios_Externo
                    btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnAnular.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Ids copied from the focused row at the start of receiving, so later refreshes or focus
    ''' changes do not alter the dispatch being processed.
    ''' </summary>
    Dim idKardex, idAlmacen2, idAlmacenDestino2, idKardexOrigen As Integer
    Dim BE As New Kardex_BE, TBDet2 As DataTable, BEMovimiento As New Almacen_Movimiento_BE
    ''' <summary>
    ''' The external mode skips recepcionar and hands the dispatch to the picking form. In any other
    ''' mode the standard receive flow runs.
    ''' </summary>
    Private Sub btnRecepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionar.ItemClick
        If Idmodulo = General.eModulo.Inventarios_Externo Then
            Dim f As New TipoDespachoExterno
            f.Flag_total = "N"
            f.Flag_picking = "N"
            f.Formulario = Me
            f.Idmodulo = General.eModulo.Inventarios_Externo
            f.ShowDialog()

            ' TipoDespachoExterno sets one flag to "S" on a choice. If both stay "N", the dialog
            ' was dismissed.
            If f.Flag_total = "N" And f.Flag_picking = "N" Then
                Exit Sub
            End If


            Dim frm As New RecepcionDespachosPicking
            frm.idkardex = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex"))
            frm.idAlmacen2 = CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen"))
            frm.idAlmacenDestino = CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen_destino"))
            frm.idKardexOrigen = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex_origen"))
            ' The picking form gets a copy of the lines of the focused dispatch, loaded here as
            ' verdetalle does, so its changes do not alter TBDet.
            TBDet = Kardex_BL.Listar_Todos_Detalles(frm.idkardex, CInt(cbAlmacen.EditValue))
            frm.TB = TBDet.Copy

            ' "S" for total receipt switches picking off; any other completed choice means
            ' picking.
            If f.Flag_total = "S" Then
                frm.flag_total = "S"
                frm.flag_picking = "N"
            Else
                frm.flag_total = "N"
                frm.flag_picking = "S"
            End If

            frm.ShowDialog()

            ' Runs whatever the picking form did, so the list reflects any reception it saved.
            Actualizar()
        Else
            recepcionar()
        End If
    End Sub
    Sub recepcionar()
        Try
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Receiving checks write privilege "W" against the destination warehouse rather
                ' than the origin.
                If Almacen_Privilegio_BL.ValidarPrivilegios(CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen_destino")), CInt(gvDocumentos.GetFocusedRowCellValue("idmovimiento")), "W") Or ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                    idKardex = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex"))
                    idAlmacen2 = CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen"))
                    idAlmacenDestino2 = CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen_destino"))
                    idKardexOrigen = CInt(gvDocumentos.GetFocusedRowCellValue("idkardex_origen"))

                    gvDocumentos.SetFocusedRowCellValue("idkardex", idKardex)
                    Dim seleccion5 As Boolean
                    seleccion5 = False
                    Dim p As New Mensaje_Confirmacion
                    p.Titulo = "Pregunta"
                    p.Mensaje = "¿Está seguro de aceptar el despacho?"
                    p.ShowDialog()
                    If p.Respuesta Then

                        If tipoCambio = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo de Cambio, favor de coordinar con el área Contable.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        ' The header is queried again for just this idkardex, still in state '09',
                        ' using the warehouse and dates of the last refresh. A missing row means
                        ' it was already received or falls outside the current range. Assigning TB
                        ' here does not rebind the grid, which keeps the old table until
                        ' Actualizar replaces it.
                        filtro = "a.codigo_documento='007' and a.codigo_estado='09' and a.idkardex=" & idKardex & ""
                        TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, filtro)
                        seleccion5 = False
                        Dim row As DataRow
                        For Each row In TB.Rows
                            If row("idkardex") = idKardex Then
                                seleccion5 = True
                                Exit For
                            End If
                        Next
                        If Not seleccion5 Then
                            AlertControl1.Show(Me, "Denegado", "Las fechas no coinciden o el despacho ya fue recepcionado", "", My.Resources.problema)
                            Actualizar()
                            Exit Sub
                        End If

                        ' BE starts as the origin dispatch header and Grabar_Parte reshapes it.
                        ' TBDet holds the transit document's lines read for the origin warehouse,
                        ' and BEMovimiento supplies the inverse movement id.
                        BE = Kardex_BL.Obtener_Cabecera(idKardexOrigen)
                        TBDet = Kardex_BL.Listar_Todos_Detalles(idKardex, idAlmacen2)

                        BEMovimiento = Almacen_Movimiento_BL.Obtener(BE.IdMovimiento)

                        Grabar_Parte()

                        ' Set after Grabar_Parte, which does not touch these fields. They link the
                        ' new outgoing document to the transit document and its origin.
                        BE.idkardex_origen_transito = idKardex
                        BE.idkardex_origen_transito_idkardex_origen = idKardexOrigen

                        'GRABAR PE
                        movimientoInverso(idAlmacenDestino2, BEMovimiento.IdMovimiento_Inverso)

                        ' Both the origin document and the transit document move to state '10' in
                        ' the same Nuevo call that saves the two new documents.
                        Dim detallesEstados As New List(Of Kardex_BE.DetalleIdKardexEstadosBE)

                        Dim detalleEstado As New Kardex_BE.DetalleIdKardexEstadosBE

                        detalleEstado.idkardex = idKardexOrigen
                        detalleEstado.glosa = "CAMBIO AL ESTADO ATENTIDO"
                        detalleEstado.codigo_estado = "10"
                        detallesEstados.Add(detalleEstado)

                        detalleEstado = New Kardex_BE.DetalleIdKardexEstadosBE
                        detalleEstado.idkardex = idKardex
                        detalleEstado.glosa = "CAMBIO AL ESTADO ATENTIDO"
                        detalleEstado.codigo_estado = "10"
                        detallesEstados.Add(detalleEstado)

                        BE.kardexEstados = detallesEstados

                        ' 0 means the save failed. Otherwise the id is read as a kardex header
                        ' whose Idkardex_destino points to the created incoming document, shown
                        ' with six digits.
                        Dim resultado As Integer = Kardex_BL.Nuevo(BE, BEMovInverso, Nothing, Nothing, Nothing)
                        If resultado = 0 Then
                            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
                        Else
                            AlertControl1.Show(Me, "Éxito", "Se recepción el despacho.", "", My.Resources.accept)

                            Actualizar()

                            If Idmodulo <> General.eModulo.Inventarios_Externo Then
                                'revision de documentos relacionados
                                Dim BEKardexOrigen As New Kardex_BE
                                Dim DEKardexDestino As New Kardex_BE

                                BEKardexOrigen = Kardex_BL.Obtener_Cabecera(resultado)
                                DEKardexDestino = Kardex_BL.Obtener_Cabecera(BEKardexOrigen.Idkardex_destino)

                                Dim documento_pe As String = Format(DEKardexDestino.Numero_Documento, "000000")

                                Dim response As Boolean = Util.confirmacion("Pregunta", "¿Desea ver el PE Nro: " & documento_pe & "?")

                                If response Then

                                    Dim frm As New ParteEdit

                                    frm.Idmodulo = CStr(Idmodulo)

                                    frm.IdRegistro = DEKardexDestino.IdKardex
                                    frm.Codigo_Documento = "007"
                                    frm.Tag = "PARTE-ENTRADA-" & DEKardexDestino.IdKardex
                                    frm.MdiParent = Me.MdiParent
                                    frm.origenForm = 0
                                    frm.Show()
                                End If
                            End If

                        End If

                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Reuses the loaded origin header. Zeroing id, number, series and audit makes Nuevo treat it
    ''' as a new '008' document. Fields not reset here, such as Idkardex_destino and a nonzero
    ''' Modo_impresion, keep their loaded values.
    ''' </summary>
    Sub Grabar_Parte()

        BE.IdKardex = 0
        BE.IdAlmacen = CInt(gvDocumentos.GetFocusedRowCellValue("idalmacen"))
        BE.Numero_Documento = 0
        BE.Numero_Serie = 0
        BE.IdAuditoria = 0
        BE.Codigo_Documento = "008"
        BE.Fecha = Now
        BE.Tipo_Cambio_Almacen = tipoCambio
        BE.Tipo_Persona = 0
        BE.IdPersona = 0
        BE.Nombre = ""
        BE.Glosa = ""

        BE.IdMovimiento = BEMovimiento.IdMovimiento
        BE.Direccion_entrega = ""
        BE.Codigo_Moneda = "01"
        BE.Idobra = 0
        BE.Idsucursal_referencia = 0

        BE.Codigo_Transportista = 0
        ' A print mode of 0 becomes the barcode mode; any other loaded value is kept.
        BE.Modo_impresion = CInt(IIf(BE.Modo_impresion = 0, Definiciones.eModoImpresion.CódigoCodebar, BE.Modo_impresion))

        BE.Idpersona_referencia = 0
        BE.Fecha_traslado = Now
        BE.Codigo_Estado = "10"

        BE.Codigo_Documento_Factura = ""
        BE.Numero_Documento_Factura = ""

        Dim Sec As Integer = 0
        Dim DetBE As Kardex_BE.DetalleBE
        Dim ListDetBE As New List(Of Kardex_BE.DetalleBE)
        ' One detail per TBDet row, numbered from 1. Quantity is rounded to four decimals through
        ' the "n4" format, so 2.123456 becomes 2.1235. Null prices, costs and machinery ids become
        ' 0, and a null gloss becomes empty. idorden and idrequerimiento are converted without a
        ' null check, so a null there raises and recepcionar's Catch reports it.
        For Each row As DataRow In TBDet.Rows
            DetBE = New Kardex_BE.DetalleBE
            Sec += 1
            Dim ImporteInicial, ImporteNeto As Decimal
            Dim cantidad As Decimal
            cantidad = CType(row("cantidad"), Decimal)
            ImporteInicial = 0
            ImporteNeto = cantidad

            DetBE.Secuencia = Sec
            DetBE.Codigo_Producto = CType(row("codigo_producto"), String)
            DetBE.Codigo_producto_conversion = ""
            DetBE.Cantidad = CType(Format(cantidad, "n4"), Decimal)
            Dim precio_unitario As Decimal = CType(IIf(IsDBNull(row("precio_unitario")), 0, row("precio_unitario")), Decimal)


            DetBE.Precio_Unitario = precio_unitario

            DetBE.Valor_manual = "N"

            DetBE.Costo_Movimiento = CType(Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), ""), Decimal)
            DetBE.Costo_MovimientoD = CType(Format(IIf(IsDBNull(row("costo_movimientod")), 0, row("costo_movimientod")), ""), Decimal)
            DetBE.Codigo_UniMed = Trim(CType(row("codigo_unimed"), String))
            DetBE.Precio_venta = CDbl(IIf(IsDBNull(row("precio_venta")), 0, row("precio_venta")))
            DetBE.Idmaquinaria = CInt(IIf(IsDBNull(row("idmaquinaria")), 0, row("idmaquinaria")))
            DetBE.IdOrden = CInt(row("idorden"))
            DetBE.Glosa_detalle = CStr(IIf(IsDBNull(row("glosa_detalle")), "", row("glosa_detalle")))
            ' Lot codes are copied, except under one credential, which stores an empty partida.
            If Not General.CredencialSistema = General.eCredencial.FAC_Eldetix Then
                DetBE.Partida = Trim(CStr(IIf(IsDBNull(row("partida")), "", row("partida"))))
            Else
                DetBE.Partida = ""
            End If

            DetBE.Cantidad_Atendida_Orden_Compra = 0
            DetBE.IdRequerimiento = CInt(row("idrequerimiento"))
            DetBE.Cantidad_Atendida_Requerimiento = 0


            ListDetBE.Add(DetBE)
        Next
        BE.Detalles = ListDetBE
    End Sub

    ''' <summary>
    ''' A new Kardex_BE on each call keeps earlier details from carrying over. The id comes from the
    ''' origin header's Idkardex_destino, so BE must already hold the loaded header. The document is
    ''' '007' in the destination warehouse, state '10', using the inverse of the origin movement.
    ''' </summary>
    Public Sub movimientoInverso(ByVal idalmacenDestino As Integer, ByVal idmovimientoInverso As Integer)
        Dim BEDocumento As New Documento_BE
        BEMovInverso = New Kardex_BE

        BEMovInverso.IdKardex = BE.Idkardex_destino
        BEMovInverso.IdAlmacen = idalmacenDestino
        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0
        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = Now
        BEMovInverso.Tipo_Cambio_Almacen = tipoCambio
        BEMovInverso.Tipo_Persona = 0
        BEMovInverso.IdPersona = 0
        BEMovInverso.Nombre = ""
        BEMovInverso.Codigo_Estado = "10"


        BEMovInverso.Glosa = "INGRESO AUTOMÁTICO | ALM. : " & cbAlmacen.Text & "INGRESO AUTOMÁTICO | ALM: " & gvDocumentos.GetFocusedRowCellValue("almacen") & ""
        BEMovInverso.IdMovimiento = idmovimientoInverso
        BEMovInverso.Direccion_entrega = ""
        BEMovInverso.Codigo_Moneda = "01"

        BEMovInverso.Codigo_Documento_Factura = ""
        BEMovInverso.Numero_Documento_Factura = ""

        BEMovInverso.Codigo_Transportista = 0

        Dim Sec As Integer = 0
        Dim DetBE As Kardex_BE.DetalleBE
        Dim ListDetBE As New List(Of Kardex_BE.DetalleBE)
        ' Mirrors Grabar_Parte line by line: same sequence, product, four-decimal quantity, costs
        ' and unit of measure. Prices, orders, requirements, machinery and lot are zeroed, so the
        ' incoming document carries cost but no sale or order links.
        For Each row As DataRow In TBDet.Rows
            DetBE = New Kardex_BE.DetalleBE
            Sec += 1
            Dim ImporteInicial, ImporteNeto As Decimal
            Dim cantidad As Decimal
            cantidad = CType(row("cantidad"), Decimal)
            ImporteInicial = 0
            ImporteNeto = cantidad

            DetBE.Secuencia = Sec
            DetBE.Codigo_Producto = CType(row("codigo_producto"), String)
            DetBE.Cantidad = CType(Format(cantidad, "n4"), Decimal)
            DetBE.Precio_Unitario = 0

            DetBE.Valor_manual = "N"

            DetBE.Costo_Movimiento = CType(Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), ""), Decimal)
            DetBE.Costo_MovimientoD = CType(Format(IIf(IsDBNull(row("costo_movimientod")), 0, row("costo_movimientod")), ""), Decimal)
            DetBE.Codigo_UniMed = Trim(CType(row("codigo_unimed"), String))
            DetBE.Precio_venta = CDbl(0)
            DetBE.Idmaquinaria = 0
            DetBE.IdOrden = 0
            DetBE.Partida = ""
            DetBE.Cantidad_Atendida_Orden_Compra = 0
            DetBE.IdRequerimiento = 0
            DetBE.Cantidad_Atendida_Requerimiento = 0
            ListDetBE.Add(DetBE)
        Next
        BEMovInverso.Detalles = ListDetBE
    End Sub

End Class
