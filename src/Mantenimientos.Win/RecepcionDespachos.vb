' Lists pending dispatch documents (code "007", state "09") and lets the user receive, annul,
' edit, export or audit the focused one. A refresh starts in Actualizar, which captures the filter
' values on the UI thread and starts BackgroundWorker1. Actualizar_Inicio then builds the filter
' text and queries headers on the worker, and Actualizar_Fin binds the result or shows the message
' left in Msje_Error. Receiving re-queries the focused header, then Grabar_Parte and
' movimientoInverso fill the shared fields BE and BEMovInverso from TBDet before Kardex_BL.Nuevo
' saves both, so that order is required. Idmodulo decides which controls, filters and receive path
' apply.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Auditoria
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports TelviZo.BusinessLogic
Imports Google.Apis.Drive.v3
Imports DevExpress.XtraGrid.Views.Grid

Public Class RecepcionDespachos
    ''' <summary>
    ''' Header rows shared by the worker, which fills it, and Actualizar_Fin, which binds it;
    ''' recepcionar also overwrites it with a one-row recheck result and then calls Actualizar.
    ''' </summary>
    Dim TB As New DataTable
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Passes the worker's exception text to Actualizar_Fin; an empty string means the query
    ''' succeeded.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Condition text handed to Kardex_BL.Listar_Todos_Cabecera; both Actualizar_Inicio and
    ''' recepcionar rebuild it from scratch before each query.
    ''' </summary>
    Dim filtro As String
    ''' <summary>
    ''' Must be assigned before the form loads, because Inicio, validaUsuario, visor and the refresh
    ''' filter all branch on it.
    ''' </summary>
    Public Property Idmodulo As Int32
    Dim BESucursal As New BusinessEntities.Sucursal_BE
    ''' <summary>
    ''' Warehouse captured from the combo by Actualizar, 0 when nothing is selected; recepcionar
    ''' reuses it so its recheck matches the last refresh.
    ''' </summary>
    Dim IdAlmacen As Integer
    Public Property BotonOC As Boolean
    ''' <summary>
    ''' Entry document built by movimientoInverso and passed as the second argument to
    ''' Kardex_BL.Nuevo.
    ''' </summary>
    Dim BEMovInverso As New Kardex_BE
    ''' <summary>
    ''' Starts as the origin document's header loaded in recepcionar; Grabar_Parte overwrites only
    ''' some fields, so the others keep the origin's values.
    ''' </summary>
    Dim BE As New Kardex_BE
    ''' <summary>
    ''' Detail rows of the document being received; filled by verdetalle in some modules and always
    ''' reloaded by recepcionar, then read by Grabar_Parte and movimientoInverso.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Exchange rate loaded once in Inicio; a value of 0 blocks recepcionar.
    ''' </summary>
    Dim tipoCambio As Decimal
    ''' <summary>
    ''' Movement definition of the origin document; supplies IdMovimiento for BE and
    ''' IdMovimiento_Inverso for BEMovInverso.
    ''' </summary>
    Dim BEMovimiento As New Almacen_Movimiento_BE()
    ''' <summary>
    ''' While a query runs, Yes requests cancellation and lets the form close, and No or Cancel
    ''' keeps it open; CancelAsync only raises the worker's cancellation flag.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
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
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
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
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles gcDocumentos.DoubleClick
        Editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' The period check uses the focused row's date, so a locked period stops both annulment
        ' and deletion before Anular runs.
        If Util.validaPeriodo(gvDocumentos.GetFocusedRowCellValue("fecha")) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
        Else
            Anular()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    ''' <summary>
    ''' Order matters: the combo gets its data and first item before Actualizar reads it, and
    ''' validaUsuario sets button visibility before any refresh. The refresh then runs on the worker
    ''' while the exchange rate loads. A failure anywhere jumps to the Catch and skips every later
    ''' step.
    ''' </summary>
    Sub Inicio()
        Try
            ' Only warehouses flagged as transit ('S') are offered, and the first one is
            ' preselected.
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "isnull(a.flag_transito,'N') = 'S'", 0)
            cbAlmacen.ItemIndex = 0
            ' Default range runs from day 1 of the current month to the current moment; on the
            ' 17th, for example, that covers days 1 through 17.
            deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now()

            ' The external module widens the range to 1900-01-01 to 2500-12-31 so dates do not
            ' limit the list. It also hides the date, search and warehouse controls, but the
            ' warehouse already selected at index 0 is still sent to the query.
            If Idmodulo = General.eModulo.Inventarios_Externo Then
                deFechaInicio.EditValue = New DateTime(1900, 1, 1)
                deFechaFin.EditValue = New DateTime(2500, 12, 31)

                deFechaInicio.Visible = False
                deFechaFin.Visible = False
                LabelControl5.Visible = False
                LabelControl6.Visible = False
                LabelControl7.Visible = False
                btnBuscar.Visible = False
                cbAlmacen.Visible = False

                Text = "Pendientes Entrada"
            End If

            ' Format conditions 0, 1 and 2 take their colours from the rows for states '10', '05'
            ' and '23' in TB_Estados. If one of those rows is absent, TB(0) throws and the Catch
            ' skips the rest of Inicio.
            Dim TB As DataRow() = TB_Estados.Select("codigo_estado='10'")
            gvDocumentos.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(TB(0)("id_color")))

            Dim TB2 As DataRow() = TB_Estados.Select("codigo_estado='05'")
            gvDocumentos.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(TB2(0)("id_color")))

            Dim TB3 As DataRow() = TB_Estados.Select("codigo_estado='23'")
            gvDocumentos.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(TB3(0)("id_color")))

            validaUsuario()
            Actualizar()
            personaliza()
            visor()

            ' Rate code "02" for today; a result of 0 only warns here, and recepcionar blocks
            ' receiving later.
            tipoCambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now())

            If tipoCambio = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo de Cambio, favor de coordinar con el área Contable.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the two panels evenly when details are shown, otherwise hides the detail panel.
    ''' Height / 2 is a Double that VB rounds to even when it is stored, so a height of 601 gives
    ''' 300.5, which is stored as 300.
    ''' </summary>
    Public Sub visor()
        If Idmodulo = General.eModulo.POS_Online Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            ' This setting must be exactly "S" to show the detail panel outside POS_Online.
            If System.Configuration.ConfigurationManager.AppSettings("flag_verDetallePE") = "S" Then
                SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
                SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
            Else
                SplitContainerControl1.Panel1.Dock = DockStyle.Fill
                SplitContainerControl1.Panel2.Height = 0
                SplitContainerControl1.Panel2.Visible = False
            End If

        End If
    End Sub
    Public Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.Meltetix
                colCantidad.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Val turns a missing or non-numeric idsucursal setting into 0, which leaves the combo
    ''' unchanged. A branch whose idalmacen is 0 also leaves it unchanged.
    ''' </summary>
    Public Sub almacenPorDefecto()
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))
            If BESucursal.idalmacen <> 0 Then
                cbAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only one query may run at a time. Control values are read here on the UI thread because the
    ''' worker must not touch controls. The buttons stay disabled until Actualizar_Fin re-enables
    ''' them, and the detail grid is cleared because its rows belong to the previous focus.
    ''' </summary>
    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            If cbAlmacen.EditValue = Nothing Then
                IdAlmacen = 0
            Else
                IdAlmacen = cbAlmacen.EditValue
            End If

            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            BarEditItem1.Visibility = BarItemVisibility.Always

            btnRecepcionar.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False

            GridControl3.DataSource = Nothing
            GridView3.RefreshData()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and reads only the fields captured by Actualizar. Any exception is
    ''' stored rather than thrown so Actualizar_Fin can report it on the UI thread.
    ''' </summary>
    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' InStr = 1 means usuario_id starts with "VENTAS". For example, "VENTAS02" with
            ' idalmacen "12" adds idalmacen_destino='12', while "XVENTAS" gives 2 and no
            ' restriction. And evaluates both sides, so a missing usuario_id throws on Trim and
            ' ends up in Msje_Error.
            If Val(System.Configuration.ConfigurationManager.AppSettings("idalmacen")) > 0 And InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id").Trim(), "VENTAS") = 1 Then
                filtro = "a.codigo_documento='007' and a.codigo_estado='09' and idalmacen_destino='" & CInt(Val(System.Configuration.ConfigurationManager.AppSettings("idalmacen"))) & "'"
            Else
                filtro = "a.codigo_documento='007' and a.codigo_estado='09'"
            End If

            ' Module-specific destination warehouse lists are appended to the base filter.
            ' Inventarios excludes its list and Inventarios_Externo keeps only its list.
            If Idmodulo = General.eModulo.Inventarios Then
                filtro = filtro & " and a.idalmacen_destino NOT IN ( 18, 18, 116, 196, 367 ) "
            End If

            If Idmodulo = General.eModulo.Inventarios_Externo Then
                filtro = filtro & " and a.idalmacen_destino IN ( 559, 560, 561, 744 ) "
            End If

            TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, filtro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker ends, successful or not. The buttons are re-enabled
    ''' either way, and on error the grid keeps its previous data source.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never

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
    ''' <summary>
    ''' POS_Online with a ruta_xls setting writes "Partes_Entrada_" plus a 14-digit yyyyMMddHHmmss
    ''' stamp and joins it directly onto the setting, so the setting must end in a path separator.
    ''' Otherwise the grid goes to a temp name plus "_Partes_Entrada.xls" and the file is opened
    ''' through its shell association.
    ''' </summary>
    Sub Exportar()
        Dim sFile As String
        If Idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            Dim sFile_Excel As String = "Partes_Entrada_" & Date.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gvDocumentos.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & sFile_Excel)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", sFile_Excel), "OK", My.Resources.ok)
        Else
            sFile = My.Computer.FileSystem.GetTempFileName() & "_Partes_Entrada.xls"
            gvDocumentos.ExportToXls(sFile)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(sFile)
        End If
    End Sub
    ''' <summary>
    ''' Opens a blank ParteEdit as a sibling MDI child, without the purchase-order option.
    ''' </summary>
    Sub Nuevo()
        Dim f = New Mantenimientos.Win.ParteEdit
        f.IdRegistro = 0 'Nuevo
        f.Codigo_Documento = "007" 'Parte de Entrada
        f.BotonOC = False
        f.MdiParent = Me.MdiParent
        f.Show()
    End Sub
    ''' <summary>
    ''' Hiding btnEditar in validaUsuario therefore also blocks editing by double-click. Access
    ''' needs privilege "R" on the row's warehouse and movement, or a usuario_id of exactly "Q".
    ''' </summary>
    Sub Editar()
        If btnEditar.Visibility = BarItemVisibility.Always Then
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                If Almacen_Privilegio_BL.ValidarPrivilegios(gvDocumentos.GetFocusedRowCellValue("idalmacen"), gvDocumentos.GetFocusedRowCellValue("idmovimiento"), "R") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                    Dim f As ParteEdit

                    ' An editor already open for the same idkardex is found by its Tag and focused
                    ' instead of opening a second copy.
                    For Each c As Form In Me.MdiParent.MdiChildren
                        If c.Tag = "PARTE-ENTRADA-" & gvDocumentos.GetFocusedRowCellValue("idkardex") Then
                            c.Focus()
                            Exit Sub
                        End If
                    Next

                    f = New ParteEdit
                    f.IdRegistro = gvDocumentos.GetFocusedRowCellValue("idkardex")
                    f.Codigo_Documento = "007"
                    f.Tag = "PARTE-ENTRADA-" & gvDocumentos.GetFocusedRowCellValue("idkardex")
                    f.MdiParent = Me.MdiParent
                    f.Show()
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Needs privilege "D", or usuario_id "Q". Rows in state '05' take the delete branch. Any other
    ''' state is annulled, but only when it has no origin document.
    ''' </summary>
    Sub Anular()
        Try
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                If Almacen_Privilegio_BL.ValidarPrivilegios(gvDocumentos.GetFocusedRowCellValue("idalmacen"), gvDocumentos.GetFocusedRowCellValue("idmovimiento"), "D") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                    If gvDocumentos.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        Dim idKardex_origen As Integer = gvDocumentos.GetFocusedRowCellValue("idkardex_origen")
                        ' A linked origin blocks annulment; the message shows its abbreviation and
                        ' six-digit number, so document 42 appears as "000042".
                        If idKardex_origen > 0 Then
                            Dim BE2 = New Kardex_BE()
                            Dim BEDoc = New Documento_BE()

                            BE2 = Kardex_BL.Obtener_Cabecera(idKardex_origen)
                            BEDoc = Documento_BL.Obtener(BE2.Codigo_Documento)

                            AlertControl1.Show(Me, "Denegado", "El Documento esta vinculado al " & vbNewLine & BEDoc.Abreviado & " " & Format(BE2.Numero_Documento, "000000") & ", no puede ser anulado.", "", My.Resources.problema)
                            Exit Sub
                        End If

                        Dim f = New Mensaje_Confirmacion
                        f.Titulo = "Anular"
                        f.Mensaje = "¿Desea anular el Parte de Entrada N°: " & gvDocumentos.GetFocusedRowCellValue("documento")
                        f.ShowDialog()
                        ' Annulment proceeds only when the dialog leaves Tag as "1" and Respuesta
                        ' is True.
                        If f.Tag = "1" Then
                            If f.Respuesta Then
                                Dim documento_Pe As String = gvDocumentos.GetFocusedRowCellValue("documento")
                                Dim idkardex As Integer = gvDocumentos.GetFocusedRowCellValue("idkardex")
                                Dim idauditoria As Integer = gvDocumentos.GetFocusedRowCellValue("idauditoria")
                                ' Series and number are zero-padded and joined, so series 3 with
                                ' number 125 becomes "003-0000125".
                                Dim numero_serie As String = CInt(gvDocumentos.GetFocusedRowCellValue("numero_serie")).ToString("000") + "-" + CInt(gvDocumentos.GetFocusedRowCellValue("numero_documento")).ToString("0000000")
                                If Kardex_BL.Anula(idkardex, idauditoria, numero_serie, cbAlmacen.EditValue, 0) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada N°: " & documento_Pe, "", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Parte de Entrada N°: " & documento_Pe, "", My.Resources.problema)
                                End If
                            End If
                        End If
                    Else
                        ' The delete branch checks only Respuesta, not the dialog's Tag.
                        Dim f = New Mensaje_Confirmacion()
                        f.Titulo = "Eliminación de documentos"
                        f.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & gvDocumentos.GetFocusedRowCellValue("documento") & "?"
                        f.ShowDialog()
                        If f.Respuesta Then
                            If Kardex_BL.EliminaDocumento(gvDocumentos.GetFocusedRowCellValue("idkardex")) Then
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
    ''' Opens the audit viewer for the row's idauditoria modally, then refreshes the list once the
    ''' viewer closes.
    ''' </summary>
    Sub Auditoria()
        If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim f = New Ver_Auditoria
            f.Id_Registro = gvDocumentos.GetFocusedRowCellValue("idauditoria")
            f.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Same as Nuevo, except that ParteEdit opens with BotonOC True.
    ''' </summary>
    Private Sub btnIngresoOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim f = New Mantenimientos.Win.ParteEdit
        f.IdRegistro = 0 'Nuevo
        f.Codigo_Documento = "007" 'Parte de Entrada
        f.BotonOC = True
        f.MdiParent = Me.MdiParent
        f.Show()
    End Sub

    ''' <summary>
    ''' Refreshes only when the quick-edit dialog sets Tag to 1. Any exception is reported as no row
    ''' being selected.
    ''' </summary>
    Private Sub btnEdicionRapida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim f = New EdicionRapidaDocumentosAlmacen
                f.Idkardex = gvDocumentos.GetFocusedRowCellValue("idkardex")
                f.Codigo_documento = gvDocumentos.GetFocusedRowCellValue("codigo_documento")
                f.ShowDialog()
                If f.Tag = 1 Then
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles gcDocumentos.Click
        verdetalle()
    End Sub
    ''' <summary>
    ''' POS_Online and Inventarios_Externo store the rows in the field TBDet, which btnRecepcionar
    ''' copies for the picking form. The other modules load into a local table only when
    ''' flag_verdetallepe is "S", so the field TBDet is left untouched there.
    ''' </summary>
    Public Sub verdetalle()
        Try

            If Idmodulo = General.eModulo.POS_Online Or Idmodulo = General.eModulo.Inventarios_Externo Then
                TBDet = Kardex_BL.Listar_Todos_Detalles(gvDocumentos.GetFocusedRowCellValue("idkardex"), cbAlmacen.EditValue)
                GridControl3.DataSource = TBDet
                GridView3.BestFitColumns()
            Else
                If System.Configuration.ConfigurationManager.AppSettings("flag_verdetallepe") = "S" Then
                    Dim TB As DataTable
                    TB = Kardex_BL.Listar_Todos_Detalles(gvDocumentos.GetFocusedRowCellValue("idkardex"), cbAlmacen.EditValue)
                    GridControl3.DataSource = TB
                    GridView3.BestFitColumns()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Each module sets button visibility differently. POS_Online does not touch btnRecepcionar, so
    ''' it keeps its designer setting. In Inventarios, receiving is tied to the Eliminar access
    ''' right. Inventarios_Externo uses fixed visibilities.
    ''' </summary>
    Public Sub validaUsuario()
        Try

            Select Case Idmodulo

                Case General.eModulo.POS_Online

                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Activar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Imprimir), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.VerAuditoria), BarItemVisibility.Always, BarItemVisibility.Never)

                Case General.eModulo.Inventarios
                    btnRecepcionar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Activar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.Imprimir), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RecepcionDespachos, eTipoAcceso.VerAuditoria), BarItemVisibility.Always, BarItemVisibility.Never)

                Case General.eModulo.Inventarios_Externo
                    btnRecepcionar.Visibility = BarItemVisibility.Always
                    btnEditar.Visibility = BarItemVisibility.Never
                    btnAnular.Visibility = BarItemVisibility.Never
                    btnExportar.Visibility = BarItemVisibility.Always
                    btnAuditoria.Visibility = BarItemVisibility.Never
            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The external module asks for a receive mode first, and both flags still "N" means the dialog
    ''' was dismissed. Every other module receives directly through recepcionar.
    ''' </summary>
    Private Sub btnRecepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionar.ItemClick
        If Idmodulo = General.eModulo.Inventarios_Externo Then
            Dim frm = New TipoDespachoExterno
            frm.Flag_total = "N"
            frm.Flag_picking = "N"
            frm.Formulario = Me
            frm.Idmodulo = General.eModulo.Inventarios_Externo
            frm.ShowDialog()

            If frm.Flag_total = "N" And frm.Flag_picking = "N" Then
                Exit Sub
            End If

            Dim f = New RecepcionDespachosPicking
            f.idkardex = gvDocumentos.GetFocusedRowCellValue("idkardex")
            f.idAlmacen2 = gvDocumentos.GetFocusedRowCellValue("idalmacen")
            f.idAlmacenDestino = gvDocumentos.GetFocusedRowCellValue("idalmacen_destino")
            f.idKardexOrigen = gvDocumentos.GetFocusedRowCellValue("idkardex_origen")
            ' TBDet is reloaded for the focused header row before it is copied.
            verdetalle()
            ' A copy is passed so the picking form's edits do not change this form's TBDet.
            f.TB = TBDet.Copy
            ' Flag_total "S" selects total receipt; any other choice opens the picking form in
            ' picking mode.
            If frm.Flag_total = "S" Then
                f.flag_total = "S"
                f.flag_picking = "N"
            Else
                f.flag_total = "N"
                f.flag_picking = "S"
            End If
            f.ShowDialog()

            Actualizar()
        Else
            recepcionar()
        End If

    End Sub
    ''' <summary>
    ''' Focused-row values captured at the start of recepcionar, so later grid refreshes cannot
    ''' change which document is received.
    ''' </summary>
    Dim idKardex, idAlmacen2, idAlmacenDestino, idKardexOrigen As Integer

    ''' <summary>
    ''' Checks privilege "W" on the destination warehouse, then asks for confirmation and requires a
    ''' non-zero exchange rate. It rechecks that the dispatch is still pending, builds the new
    ''' documents from the origin header and the transit details, and saves them with
    ''' Kardex_BL.Nuevo.
    ''' </summary>
    Public Sub recepcionar()
        Try
            If gvDocumentos.GetFocusedRowCellValue("idkardex") > 0 Then
                If Almacen_Privilegio_BL.ValidarPrivilegios(gvDocumentos.GetFocusedRowCellValue("idalmacen_destino"), gvDocumentos.GetFocusedRowCellValue("idmovimiento"), "W") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                    idKardex = gvDocumentos.GetFocusedRowCellValue("idkardex")
                    idAlmacen2 = gvDocumentos.GetFocusedRowCellValue("idalmacen")
                    idAlmacenDestino = gvDocumentos.GetFocusedRowCellValue("idalmacen_destino")
                    idKardexOrigen = gvDocumentos.GetFocusedRowCellValue("idkardex_origen")

                    gvDocumentos.SetFocusedRowCellValue("idkardex", idKardex)
                    Dim es_atendido = False

                    Dim f = New Mensaje_Confirmacion
                    f.Titulo = "Pregunta"
                    f.Mensaje = "¿Está seguro de aceptar el despacho?"
                    f.ShowDialog()

                    If f.Respuesta Then
                        If tipoCambio = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo de Cambio, favor de coordinar con el área Contable.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        ' The recheck uses the same warehouse, date range and VENTAS rule as the
                        ' last refresh, narrowed to this idkardex, but without the module-specific
                        ' warehouse lists.
                        If Val(System.Configuration.ConfigurationManager.AppSettings("idalmacen")) > 0 And InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id").Trim(), "VENTAS") = 1 Then
                            filtro = "a.codigo_documento='007' and a.codigo_estado='09' and idalmacen_destino='" & CInt(Val(System.Configuration.ConfigurationManager.AppSettings("idalmacen"))) & "' and a.idkardex=" & idKardex & ""
                        Else
                            filtro = "a.codigo_documento='007' and a.codigo_estado='09' and a.idkardex=" & idKardex & ""
                        End If

                        TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, filtro)

                        Dim valorBuscado As Boolean = False

                        For Each row As DataRow In TB.Rows
                            If row("idkardex") = idKardex Then
                                valorBuscado = True
                                Exit For
                            End If
                        Next

                        ' No matching row means the dispatch is outside the captured dates or is
                        ' no longer in state '09', so the list is refreshed instead.
                        If Not valorBuscado Then
                            AlertControl1.Show(Me, "Denegado", "Las fechas no coinciden o el despacho ya fue recepcionado", "", My.Resources.problema)
                            Actualizar()
                            Exit Sub
                        Else
                            ' BE comes from the origin document and TBDet from the transit
                            ' document in its own warehouse; Grabar_Parte and movimientoInverso
                            ' both depend on these two loads.
                            BE = Kardex_BL.Obtener_Cabecera(idKardexOrigen)
                            TBDet = Kardex_BL.Listar_Todos_Detalles(idKardex, idAlmacen2)
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(BE.IdMovimiento)

                            Grabar_Parte()

                            Dim idKardexIngreso As Integer
                            ' These links are set after Grabar_Parte, so its field resets do not
                            ' clear them.
                            BE.idkardex_origen_transito = idKardex
                            BE.idkardex_origen_transito_idkardex_origen = idKardexOrigen

                            movimientoInverso(idAlmacenDestino, BEMovimiento.IdMovimiento_Inverso)

                            ' Both the origin and the transit document are sent with state '10'
                            ' and the same glosa, and Nuevo saves them together with the new
                            ' documents.
                            Dim TBidkardexEstados As New List(Of BusinessEntities.Kardex_BE.DetalleIdKardexEstadosBE)
                            Dim idkardexEstados As New Kardex_BE.DetalleIdKardexEstadosBE

                            idkardexEstados.idkardex = idKardexOrigen
                            idkardexEstados.glosa = "CAMBIO AL ESTADO ATENTIDO"
                            idkardexEstados.codigo_estado = "10"

                            TBidkardexEstados.Add(idkardexEstados)

                            idkardexEstados = New Kardex_BE.DetalleIdKardexEstadosBE
                            idkardexEstados.idkardex = idKardex
                            idkardexEstados.glosa = "CAMBIO AL ESTADO ATENTIDO"
                            idkardexEstados.codigo_estado = "10"

                            TBidkardexEstados.Add(idkardexEstados)
                            BE.kardexEstados = TBidkardexEstados

                            idKardexIngreso = Kardex_BL.Nuevo(BE, BEMovInverso, Nothing, Nothing, Nothing)

                            ' Nuevo returns the new document's id, and 0 is treated as failure.
                            If idKardexIngreso = 0 Then
                                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
                            Else
                                AlertControl1.Show(Me, "Éxito", "Se recepción el despacho.", "", My.Resources.accept)
                                Actualizar()
                                ' Outside the external module, the new entry document is found
                                ' through Idkardex_destino of the saved header and offered for
                                ' opening. Its number is padded to six digits.
                                If Idmodulo <> General.eModulo.Inventarios_Externo Then
                                    Dim BEKardex = New Kardex_BE()
                                    Dim DEKardex = New Kardex_BE()
                                    BEKardex = Kardex_BL.Obtener_Cabecera(idKardexIngreso)
                                    DEKardex = Kardex_BL.Obtener_Cabecera(BEKardex.Idkardex_destino)

                                    If Util.confirmacion("Pregunta", "¿Desea ver el PE Nro: " + Format(DEKardex.Numero_Documento, "000000") + "?") Then
                                        Dim frmParte = New Mantenimientos.Win.ParteEdit
                                        frmParte.Idmodulo = Idmodulo
                                        frmParte.IdRegistro = DEKardex.IdKardex
                                        frmParte.Codigo_Documento = "007"
                                        frmParte.Tag = "PARTE-ENTRADA-" & DEKardex.IdKardex
                                        frmParte.MdiParent = Me.MdiParent
                                        frmParte.origenForm = 0
                                        frmParte.Show()
                                    End If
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
    ''' Overwrites the origin header loaded into BE. Ids, series and number are reset to 0 and the
    ''' code is set to "008", dated now. The warehouse is the focused row's idalmacen, and every
    ''' detail row is copied from TBDet.
    ''' </summary>
    Public Sub Grabar_Parte()
        BE.IdKardex = 0
        BE.IdAlmacen = gvDocumentos.GetFocusedRowCellValue("idalmacen")
        BE.Numero_Documento = 0
        BE.Numero_Serie = 0
        BE.IdAuditoria = 0
        BE.Codigo_Documento = "008"
        BE.Fecha = Now()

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
        ' A print mode already set on the origin header is kept; 0 becomes Pre_Impreso.
        BE.Modo_impresion = IIf(BE.Modo_impresion = 0, eModoImpresion.Pre_Impreso, BE.Modo_impresion)
        BE.Idpersona_referencia = 0
        BE.Fecha_traslado = Now()
        BE.Codigo_Estado = "10"
        BE.Codigo_Documento_Factura = ""
        BE.Numero_Documento_Factura = ""


        ' Sequence numbers start at 1 in TBDet row order.
        Dim Secuencia As Integer = 0
        Dim TBDet As New List(Of Kardex_BE.DetalleBE)
        Dim DEKardex As Kardex_BE.DetalleBE
        Dim Cantidad, Precio As Decimal
        For Each row As DataRow In Me.TBDet.Rows
            DEKardex = New Kardex_BE.DetalleBE()
            Secuencia += 1
            Cantidad = 0
            Cantidad = CDec(row("cantidad"))
            DEKardex.Secuencia = Secuencia
            DEKardex.Codigo_Producto = row("codigo_producto")
            DEKardex.Codigo_producto_conversion = ""
            ' Format "n4" rounds the quantity to four decimals, so 2.123456 becomes 2.1235.
            DEKardex.Cantidad = Format(Cantidad, "n4")
            ' Missing price, sale price, machinery and detail note fall back to 0 or an empty
            ' string. IdOrden and IdRequerimiento are read directly, so a DBNull in either one
            ' throws.
            Precio = IIf(IsDBNull(row("precio_unitario")) = True, 0, row("precio_unitario"))
            DEKardex.Precio_Unitario = Precio
            DEKardex.Valor_manual = "N"
            DEKardex.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimiento")) = True, 0, row("costo_movimiento")), "")
            DEKardex.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimientod")) = True, 0, row("costo_movimientod")), "")
            DEKardex.Codigo_UniMed = Trim(row("codigo_unimed"))
            DEKardex.Precio_venta = IIf(IsDBNull(row("precio_venta")) = True, 0, row("precio_venta"))
            DEKardex.Idmaquinaria = IIf(IsDBNull(row("idmaquinaria")) = True, 0, row("idmaquinaria"))
            DEKardex.IdOrden = row("idorden")
            DEKardex.Glosa_detalle = IIf(IsDBNull(row("glosa_detalle")) = True, "", row("glosa_detalle"))
            ' Under the Meltetix credential, partida is always blank.
            If CredencialSistema <> eCredencial.Meltetix Then
                DEKardex.Partida = Trim(IIf(IsDBNull(row("partida")) = True, "", row("partida")))
            Else
                DEKardex.Partida = ""
            End If
            DEKardex.Cantidad_Atendida_Orden_Compra = 0
            DEKardex.IdRequerimiento = row("idrequerimiento")
            DEKardex.Cantidad_Atendida_Requerimiento = 0
            TBDet.Add(DEKardex)
        Next
        BE.Detalles = TBDet
    End Sub
    ''' <summary>
    ''' Builds the entry document "007" for the destination warehouse under the inverse movement.
    ''' Its IdKardex is taken from BE.Idkardex_destino, so BE must already hold the origin header.
    ''' Details repeat quantities, costs and units from TBDet, with prices and references set to 0.
    ''' </summary>
    Public Sub movimientoInverso(idalmacenDestino As Integer, idmovimientoInverso As Integer)
        Dim preDoc = New Documento_BE()
        BEMovInverso = New Kardex_BE
        BEMovInverso.IdKardex = BE.Idkardex_destino
        BEMovInverso.IdAlmacen = idalmacenDestino
        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0
        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = Now()
        BEMovInverso.Tipo_Cambio_Almacen = tipoCambio
        BEMovInverso.Tipo_Persona = 0
        BEMovInverso.IdPersona = 0
        BEMovInverso.Nombre = ""
        BEMovInverso.Codigo_Estado = "10"
        ' The glosa combines the combo's warehouse text with the focused row's "almacen" value.
        BEMovInverso.Glosa = "INGRESO AUTOMÁTICO | ALM. : " + Me.cbAlmacen.Text + "INGRESO AUTOMÁTICO | ALM: " & gvDocumentos.GetFocusedRowCellValue("almacen") & ""
        BEMovInverso.IdMovimiento = idmovimientoInverso
        BEMovInverso.Direccion_entrega = ""
        BEMovInverso.Codigo_Moneda = "01"
        BEMovInverso.Codigo_Documento_Factura = ""
        BEMovInverso.Numero_Documento_Factura = ""
        BEMovInverso.Codigo_Transportista = 0
        Dim Secuencia As Integer = 0
        Dim TBDet As New List(Of Kardex_BE.DetalleBE)
        Dim DEKardex As Kardex_BE.DetalleBE
        Dim Cantidad As Decimal
        For Each row As DataRow In Me.TBDet.Rows
            DEKardex = New Kardex_BE.DetalleBE
            Secuencia += 1
            Cantidad = 0
            Cantidad = CDec(row("cantidad"))
            DEKardex.Secuencia = Secuencia
            DEKardex.Codigo_Producto = row("codigo_producto")
            DEKardex.Cantidad = Format(Cantidad, "n4")
            DEKardex.Precio_Unitario = 0
            DEKardex.Valor_manual = "N"
            DEKardex.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimiento")) = True, 0, row("costo_movimiento")), "")
            DEKardex.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimientod")) = True, 0, row("costo_movimientod")), "")
            DEKardex.Codigo_UniMed = Trim(row("codigo_unimed"))
            DEKardex.Precio_venta = 0
            DEKardex.Idmaquinaria = 0
            DEKardex.IdOrden = 0
            DEKardex.Partida = ""
            DEKardex.Cantidad_Atendida_Orden_Compra = 0
            DEKardex.IdRequerimiento = 0
            DEKardex.Cantidad_Atendida_Requerimiento = 0
            TBDet.Add(DEKardex)
        Next
        BEMovInverso.Detalles = TBDet
    End Sub

End Class
