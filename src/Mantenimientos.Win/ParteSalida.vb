' Lists exit parts (kardex headers with document code '008') for a chosen warehouse and date
' range, and lets the user create, edit, annul, delete, audit, quick-edit, convert and export
' them. Inicio runs on load: it fills the warehouse combo, colours the grid states, applies
' per-module permissions and default warehouse, then starts the first query. Actualizar copies the
' filters into fields and starts BackgroundWorker1. Actualizar_Inicio queries on the worker
' thread, and Actualizar_Fin binds the result on the UI thread. Every row action reads the focused
' row of GridView1 and calls Actualizar again after a successful change.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars

Public Class ParteSalida

    ''' <summary>
    ''' Set by the caller before the form loads; it decides whether validaUsuario applies
    ''' permissions (28), which export path Exportar takes (30), and it is passed on to ParteEdit.
    ''' </summary>
    Public Property Idmodulo As Integer
    ''' <summary>
    ''' Result of the last query, written by the worker thread in Actualizar_Inicio and bound to
    ''' GridControl2 in Actualizar_Fin.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' fechaIni, fechaFin and IdAlmacen are copied from the controls on the UI thread in Actualizar
    ''' so that the worker thread reads only these fields, never the editors.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Empty after a successful query; otherwise holds the exception text that Actualizar_Fin shows
    ''' instead of binding TB.
    ''' </summary>
    Dim Msje_Error As String
    Dim IdAlmacen As Integer
    Dim BESucursal As New Sucursal_BE

#Region "Eventos"

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only matters while a query runs: Yes requests cancellation and lets the form close,
        ' while No or Cancel set e.Cancel and keep the form open.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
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

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' validaPeriodo returning True means the row's date lies in a locked period, so the
        ' annulment is refused before any privilege or state checks run.
        If Util.validaPeriodo(GridView1.GetFocusedRowCellValue("fecha")) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Exit Sub
        End If

        Anular()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region

#Region "Metodos"

    ''' <summary>
    ''' Any exception, such as a missing state row, jumps to the alert and skips every later step,
    ''' including the first query.
    ''' </summary>
    Sub Inicio()
        Try
            Dim criterio As String = ""

            ' InStr returns 1 only when usuario_id starts with "VENTAS"; such users see only the
            ' warehouses tied to the configured branch, either as its own warehouse or as its
            ' consignment warehouse. Other users get an empty criterion.
            If InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id").Trim, "VENTAS") = 1 Then
                ' A non-numeric idsucursal setting becomes 0 through Val, so no branch matches and
                ' the combo lists no warehouses.
                criterio = " ( A.IDALMACEN IN ( SELECT IDALMACEN FROM ALMACENES WITH (NOLOCK) WHERE IDALMACEN IN ( SELECT IDALMACEN FROM M_SUCURSALES WITH (NOLOCK) WHERE IDSUCURSAL = " & CInt(Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))) & " ) ) "
                criterio = criterio & " OR A.IDALMACEN IN ( SELECT IDALMACEN FROM ALMACENES WITH (NOLOCK) WHERE IDALMACEN IN ( SELECT IDALMACEN_CONSIGNACION FROM M_SUCURSALES WITH (NOLOCK) WHERE IDSUCURSAL = " & CInt(Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))) & " ) ) )"
            End If

            ' Selecting index 0 gives a default that almacenPorDefecto may override with the
            ' branch's warehouse.
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, criterio, 0)
            cbAlmacen.ItemIndex = 0
            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now

            Dim dr() As DataRow

            ' Each Select must find a row, because dr(0) throws on an empty result; format
            ' conditions 0, 1 and 2 take the stored colour of states '10', '05' and '23' in that
            ' order.
            dr = General.TB_Estados.Select("codigo_estado='10'")
            CType(GridView1.FormatConditions(0), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            dr = General.TB_Estados.Select("codigo_estado='05'")
            CType(GridView1.FormatConditions(1), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            dr = General.TB_Estados.Select("codigo_estado='23'")
            CType(GridView1.FormatConditions(2), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            ' Permissions and the default warehouse are applied before Actualizar, so the first
            ' query already uses the branch warehouse.
            validaUsuario()

            almacenPorDefecto()

            Actualizar()


            personaliza()
            visor()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub visor()
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetallePS") = "S" Then

            ' With the flag "S" the two panels share the height equally; for example, a 600-pixel
            ' container gives each panel 300. Otherwise the detail panel is hidden and the header
            ' grid fills the space.
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False


        End If
    End Sub

    Sub almacenPorDefecto()
        ' The branch's warehouse is applied only when idsucursal is positive and the branch has a
        ' nonzero idalmacen; otherwise the first combo item chosen in Inicio stays.
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            Me.BESucursal = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))
            If Not Me.BESucursal.idalmacen = 0 Then
                cbAlmacen.EditValue = Me.BESucursal.idalmacen
            End If
        End If
    End Sub

    Sub personaliza()
        ' For the TalteTix credential the quantity column is hidden.
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.TalteTix
                colCantidad.Visible = False
        End Select

    End Sub

    Sub Actualizar()
        ' Only one query may run at a time, because TB, the date fields and the buttons are shared
        ' with the running worker.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' An empty warehouse selection is sent as 0.
            If cbAlmacen.EditValue = Nothing Then
                IdAlmacen = 0
            Else
                IdAlmacen = cbAlmacen.EditValue
            End If

            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue


            ' BarEditItem1 acts as the busy indicator, and the action buttons stay disabled until
            ' Actualizar_Fin re-enables them, even if the query fails.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            ' The detail grid is cleared so that lines of the previously clicked part do not
            ' remain visible next to a refreshed header list.
            GridControl3.DataSource = Nothing
            GridView3.RefreshData()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub Actualizar_Inicio()

        ' The error is reset on every run so that a past failure does not stop a later successful
        ' result from being bound.
        Msje_Error = ""

        Try
            ' Runs on the worker thread; exceptions are captured into Msje_Error rather than
            ' raised, because the completion handler only reports what this method stored.
            TB = Kardex_BL.Listar_Todos_Cabecera(IdAlmacen, fechaIni, fechaFin, "a.codigo_documento='008'")
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so touching controls here is allowed.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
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

        Dim Archivo As String
        ' The configured path is joined by plain concatenation, so ruta_xls must end with a
        ' separator. The timestamp has 14 digits (yyyyMMddHHmmss), keeping names unique for
        ' exports made in different seconds.
        If Idmodulo = 30 And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            Archivo = "Partes_Salida_" & Date.Now.ToString("yyyyMMddHHmmss") & ".xls"
            GridView1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & Archivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", Archivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file and returns its name; the suffix makes a
            ' new .xls path beside it, which Process.Start then opens with the program associated
            ' with .xls.
            Archivo = My.Computer.FileSystem.GetTempFileName() & "_Partes_Salida.xls"
            GridView1.ExportToXls(Archivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(Archivo)
        End If

    End Sub

    Sub Nuevo()

        Dim cForm As New ParteEdit
        ' A new part uses 0 where Editar passes the row's idkardex, and it gets no Tag, so several
        ' new-part windows can be open at once.
        cForm.IdRegistro = 0
        cForm.Codigo_Documento = "008"
        cForm.MdiParent = MdiParent
        cForm.Idmodulo = Idmodulo
        cForm.idalmacen = cbAlmacen.EditValue
        cForm.origenForm = 2
        cForm.Show()
    End Sub

    Sub Editar()
        ' Runs only while the edit button's visibility is 0, the value validaUsuario assigns when
        ' editing is accessible; otherwise a double-click on the grid does nothing.
        If btnEditar.Visibility = 0 Then
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Read privilege "R" on the row's warehouse and movement is required, unless
                ' usuario_id is exactly "Q".
                If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "R") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then

                    ' An MDI child whose Tag matches the row is brought to the front instead of
                    ' being opened twice; for example, idkardex 152 gives the tag
                    ' "PARTE-SALIDA-152".
                    For Each frm As Form In MdiParent.MdiChildren
                        If frm.Tag = "PARTE-SALIDA-" & GridView1.GetFocusedRowCellValue("idkardex") Then
                            frm.Focus()
                            Exit Sub
                        End If
                    Next
                    Dim cForm As New ParteEdit
                    cForm.IdRegistro = GridView1.GetFocusedRowCellValue("idkardex")
                    cForm.Codigo_Documento = "008"
                    cForm.Tag = "PARTE-SALIDA-" & GridView1.GetFocusedRowCellValue("idkardex")
                    cForm.MdiParent = MdiParent
                    cForm.Idmodulo = Idmodulo
                    cForm.origenForm = 2
                    cForm.Show()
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
            ' The checks run in order: a selected row, the delete privilege "D" (or user "Q"), not
            ' yet received (flag_recepcionado not "S"), and state not '05', which the code reports
            ' as already annulled.
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "D") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                    If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                        If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                            Dim frmEli As New Mensaje_Confirmacion
                            frmEli.Titulo = "Anular"
                            frmEli.Mensaje = "¿Desea anular el Parte de Salida N°: " & GridView1.GetFocusedRowCellValue("documento")
                            frmEli.ShowDialog()
                            ' Both a Tag of "1" and a True answer are required before anything is
                            ' annulled.
                            If frmEli.Tag = "1" Then

                                If frmEli.Respuesta = True Then
                                    Dim cNumeroDocumento As String = GridView1.GetFocusedRowCellValue("documento")

                                    ' The number is rebuilt from series and document padded to 3
                                    ' and 7 digits; for example, series 1 and document 45 give
                                    ' "001-0000045".
                                    If Kardex_BL.Anula(GridView1.GetFocusedRowCellValue("idkardex"), GridView1.GetFocusedRowCellValue("idauditoria"), (CType(GridView1.GetFocusedRowCellValue("numero_serie"), Integer).ToString("000")) _
                                                    & "-" & (CType(GridView1.GetFocusedRowCellValue("numero_documento"), Integer).ToString("0000000")), 0, GridView1.GetFocusedRowCellValue("idauditoria")) Then

                                        AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Salida N°: " & cNumeroDocumento, "", My.Resources.ok)

                                        '--> Anulación Kardex Giro

                                        Dim NumeroDoc As Integer = GridView1.GetFocusedRowCellValue("idkardex_destino")

                                        ' A positive idkardex_destino links to a transfer entry
                                        ' part, which is loaded and annulled as well; its number
                                        ' is shown with 6 digits, so 45 appears as "000045".
                                        If NumeroDoc > 0 Then
                                            Dim cKardexGiro As Kardex_BE = Kardex_BL.Obtener_Cabecera(NumeroDoc)
                                            If Kardex_BL.Anula(NumeroDoc, cKardexGiro.IdAuditoria, cKardexGiro.Codigo_Documento, cKardexGiro.IdAlmacen, 0) Then
                                                AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada por transferencia N°: " & Format(cKardexGiro.Numero_Documento, "000000"), "", My.Resources.ok)
                                            End If
                                        End If

                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se anulo el Parte de Salida N°: " & cNumeroDocumento, "error", My.Resources.problema)
                                    End If
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "El documento ya fue anulado.", "", My.Resources.problema)
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Deletion requires state '05', while Anular refuses that state, so a part must be annulled
    ''' before it can be deleted.
    ''' </summary>
    Sub eliminar()

        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

            If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "D") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then

                If GridView1.GetFocusedRowCellValue("codigo_estado") = "05" Then

                    Dim frmEli As New Mensaje_Confirmacion
                    frmEli.Titulo = "Eliminación de documentos"
                    frmEli.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & GridView1.GetFocusedRowCellValue("documento") & "?"
                    frmEli.ShowDialog()
                    If frmEli.Respuesta = True Then
                        If Kardex_BL.EliminaDocumento(GridView1.GetFocusedRowCellValue("idkardex")) Then
                            AlertControl1.Show(Me, "Éxito", "Se elimino el documento Nro " & GridView1.GetFocusedRowCellValue("documento"), "", My.Resources.ok)
                            Actualizar()
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "Debe anular el documento previamente.", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If

    End Sub

    Sub Auditoria()
        ' Opens the audit viewer modally with the row's audit id and kardex id; it requires a
        ' positive idkardex.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim cForm As New Ver_Auditoria
            cForm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            cForm.idkardex = GridView1.GetFocusedRowCellValue("idkardex")
            cForm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btnEdicionRapida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick
        Try
            ' Any exception, for example when no row is focused, is reported as "no record
            ' selected", with the exception text as detail.
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim cForm As New EdicionRapidaDocumentosAlmacen
                cForm.Idkardex = GridView1.GetFocusedRowCellValue("idkardex")
                cForm.Codigo_documento = GridView1.GetFocusedRowCellValue("codigo_documento")
                cForm.ShowDialog()
                ' The form reports a change by setting Tag to 1; only then is the list queried
                ' again.
                If cForm.Tag = 1 Then
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub verdetalle()
        Try
            ' Runs only with the same flag that visor uses to show the detail panel; without it,
            ' clicking a row loads nothing.
            If System.Configuration.ConfigurationManager.AppSettings("flag_verdetalleps") = "S" Then
                GridControl3.DataSource = Nothing
                GridView3.RefreshData()
                ' The destination-code column stays hidden unless at least one detail line has a
                ' non-null, non-empty codigo_producto_conversion; the loop stops at the first such
                ' line.
                colCodigoDestino.Visible = False

                Dim tb As DataTable
                tb = Kardex_BL.Listar_Todos_Detalles(GridView1.GetFocusedRowCellValue("idkardex"), cbAlmacen.EditValue)

                For Each dr As DataRow In tb.Rows
                    If Not IsDBNull(dr("codigo_producto_conversion")) Then
                        If dr("codigo_producto_conversion") <> Nothing Then
                            colCodigoDestino.Visible = True
                            Exit For
                        End If
                    End If
                Next

                GridControl3.DataSource = tb
                GridView3.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click
        verdetalle()
    End Sub


    ''' <summary>
    ''' Applies only to module 28. In any other module the buttons keep their designer visibility,
    ''' because this Select has no other case.
    ''' </summary>
    Sub validaUsuario()
        Try
            'para el modulo 28 Consulta Partes de Salida  
            Select Case Idmodulo
                Case 28

                    ' IIf gives 0 when access is granted and 1 when it is denied; Editar checks
                    ' for the same 0 on btnEditar.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PARTE_SALIDA, Definiciones.eTipoAcceso.Nuevo_Registro) = True, 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PARTE_SALIDA, Definiciones.eTipoAcceso.Editar_Registros) = True, 0, 1)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PARTE_SALIDA, Definiciones.eTipoAcceso.Anular) = True, 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PARTE_SALIDA, Definiciones.eTipoAcceso.Exportar_Datos) = True, 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PARTE_SALIDA, Definiciones.eTipoAcceso.VerAuditoria) = True, 0, 1)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PARTE_SALIDA, Definiciones.eTipoAcceso.Eliminar) = True, 0, 1)

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' Same locked-period check as for annulment, done before eliminar runs its own checks.
        If Util.validaPeriodo(GridView1.GetFocusedRowCellValue("fecha")) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            Exit Sub
        End If

        eliminar()
    End Sub

    Private Sub btnConvertirGR_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConvertirGR.ItemClick
        ' Only requires a focused idkardex; the list is refreshed when ConvertirGR sets its Tag to
        ' "1".
        If GridView1.GetFocusedRowCellValue("idkardex") <> Nothing Then
            Dim frm As New ConvertirGR
            frm.Idkardex = GridView1.GetFocusedRowCellValue("idkardex")
            frm.ShowDialog()

            If frm.Tag = "1" Then
                Actualizar()
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
            Exit Sub
        End If
    End Sub
#End Region

End Class
