' Lists plans filtered by brand and date range in a master grid, next to a fixed four-row phase
' selector and a detail grid that shows the focused plan's lines for the selected phase. Loading
' the master list runs on the hiloDatos background worker: actualizar copies the filters into
' fields and disables controls, actualizar_inicio queries on the worker thread and keeps any error
' in msg_error, and actualizar_fin rebinds the grid and re-enables controls. validar_usuario
' builds the roles string from the user's groups and sets toolbar visibility, and editar later
' reads roles to decide which phases may be opened. The remaining actions open child forms or
' change a phase's state and reload the detail.
Imports System.Data.SqlClient
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.Export
Public Class PlanLista
#Region "Variables"
    ''' <summary>
    ''' Plan list filled by actualizar_inicio on the worker thread and bound to gcPrincipal only in
    ''' actualizar_fin, after the worker completes.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Linea As New DataTable
    ''' <summary>
    ''' Detail rows for the focused plan and phase, reloaded by VerDetalle on every click in the
    ''' plan or phase grids.
    ''' </summary>
    Dim TBDetalle As New DataTable
    Dim TBDetalleFase As New DataTable
    Dim DS As New DataSet
    ''' <summary>
    ''' Error text handed from the worker thread to actualizar_fin; an empty or unset value means
    ''' the load succeeded, and it is cleared after it is shown.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Comma-separated group names, appended in the order brand manager, cost, planner, so a user
    ''' in all three groups gets exactly the string editar compares against.
    ''' </summary>
    Dim roles As String
    Dim BL As New Planeamiento_BL
    ''' <summary>
    ''' Filter values copied from the editors by actualizar so that the background query reads these
    ''' fields rather than the form controls.
    ''' </summary>
    Dim marca_filtro As String
    Dim fecha_inicio_filtro As Object
    Dim fecha_fin_filtro As Object
#End Region

    ''' <summary>
    ''' The date range defaults to the first of the current month through today. For example, on the
    ''' 17th of a month it covers days 1 to 17 of that month.
    ''' </summary>
    Public Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

        cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        LLenarFase()
        VerDetalle()
        validar_usuario()
    End Sub

    ''' <summary>
    ''' Each matching group can set toolbar visibility from its own program's access rights, and the
    ''' groups are checked in a fixed order.
    ''' </summary>
    Public Sub validar_usuario()
        Try
            ' Single quotes in the configured user id are doubled so the value stays inside the
            ' quoted literal of the filter text.
            Dim tb_grupos As DataTable = Erp_Grupo_BL.Listar_Todos_Cabecera(" c.codigo_usuario='" & Replace(System.Configuration.ConfigurationManager.AppSettings("usuario_id"), "'", "''") & "' ")
            ' DataTable.Select filters the already loaded groups in memory, and a count above zero
            ' means the user belongs to that group.
            If tb_grupos.Select("grupo= '" & "BRAND MANAGER BA" & "'").Count > 0 Then
                btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.NewProd), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnNuevaFase.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.NewFase), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnRowdata.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.RowData), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnOrdenCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanBrandManager, eTipoAcceso.VerOC), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                ' Concatenating onto the still-unset string yields just the group name, so this
                ' group always comes first in roles.
                roles += "BRAND MANAGER BA"
            End If

            If tb_grupos.Select("grupo= '" & "COSTO BA" & "'").Count > 0 Then
                ' A value of 1 is Never in BarItemVisibility, so these two buttons are
                ' re-evaluated only when an earlier group hid them. A later group can therefore
                ' show them but never hide them again, while the unconditional assignments for row
                ' data and purchase orders let the last matching group decide.
                If btnNuevo.Visibility = 1 Then btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanCosto, eTipoAcceso.NewProd), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                If btnNuevaFase.Visibility = 1 Then btnNuevaFase.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanCosto, eTipoAcceso.NewFase), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnRowdata.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanCosto, eTipoAcceso.RowData), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnOrdenCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanCosto, eTipoAcceso.VerOC), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                ' A comma is added only when a group is already present, which keeps roles in the
                ' form "A,B" that editar compares.
                If roles = "" Then roles = "COSTO BA" Else roles += ",COSTO BA"
            End If

            If tb_grupos.Select("grupo= '" & "PLANNER BA" & "'").Count > 0 Then
                If btnNuevo.Visibility = 1 Then btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanPlanner, eTipoAcceso.NewProd), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                If btnNuevaFase.Visibility = 1 Then btnNuevaFase.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanPlanner, eTipoAcceso.NewFase), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnRowdata.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanPlanner, eTipoAcceso.RowData), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                btnOrdenCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PlanPlanner, eTipoAcceso.VerOC), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                If roles = "" Then roles = "PLANNER BA" Else roles += ",PLANNER BA"
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Id_Registro 0 opens the editor for a new plan. The dialog is modal, so the list refreshes
    ''' only after it closes.
    ''' </summary>
    Public Sub nuevo()
        Dim frm As New Plan_Edit
        frm.Id_Registro = 0
        frm.ShowDialog()
        actualizar()
    End Sub


    Public Sub editar()
        ' Editing goes ahead only while the edit button is shown, because 0 is Always in
        ' BarItemVisibility.
        If Me.btnEditar.Visibility = 0 Then
            If roles = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Ud. No tiene permiso para editar en esta Fase. ", "", My.Resources.problema)
                Exit Sub
            End If

            If gvDetalle.GetFocusedRowCellValue("fase") <> Nothing Then
                Dim nrofase As Integer = CInt(gvDetalle.GetFocusedRowCellValue("fase").ToString)

                ' A user with all three groups skips the phase checks, and otherwise every role
                ' held is checked and any one of them can deny. Brand manager is denied phases 2
                ' and 3, cost is denied 1 and 3, and planner is denied 1 and 2. For example, roles
                ' "BRAND MANAGER BA,COSTO BA" on phase 2 passes the cost check but is stopped by
                ' the brand manager check.
                If roles <> "BRAND MANAGER BA,COSTO BA,PLANNER BA" Then
                    If roles.Contains("BRAND MANAGER") Then
                        If nrofase > 1 And nrofase < 4 Then
                            AlertControl1.Show(Me, "Denegado", "Ud. No tiene permiso para editar en esta Fase. ", "", My.Resources.problema)
                            Exit Sub
                        End If
                    End If

                    If roles.Contains("COSTO BA") Then
                        If nrofase <> 2 And nrofase < 4 Then
                            AlertControl1.Show(Me, "Denegado", "Ud. No tiene permiso para editar en esta Fase.", "", My.Resources.problema)
                            Exit Sub
                        End If
                    End If

                    If roles.Contains("PLANNER BA") Then
                        If nrofase < 3 And nrofase < 4 Then
                            AlertControl1.Show(Me, "Denegado", "Ud. No tiene permiso para editar en esta Fase.", "", My.Resources.problema)
                            Exit Sub
                        End If
                    End If
                End If


                Dim Frm As New Planeamiento_BA
                Frm.MdiParent = Me.MdiParent
                ' The plan id comes from the master grid, while the phase and the caption's
                ' description come from the focused detail row.
                Frm.IdPlan = CInt(gvPrincipal.GetFocusedRowCellValue("idplan").ToString)
                Frm.NroFase = nrofase
                Frm.Roles = roles
                Frm.EsEdicion = "S"
                Frm.tipoEdicion = "F"
                Frm.tipoEdicionBrandManager = "F"
                Frm.Text = "Planing BA " & gvPrincipal.GetFocusedRowCellValue("idplan").ToString & " - " & gvDetalle.GetFocusedRowCellValue("descripcion_ba").ToString
                ' Plan type "1" passes the brand to the phase form. Any other type opens it in
                ' imported-from-Excel mode without a brand.
                If gvPrincipal.GetFocusedRowCellValue("tipo_plan").ToString = "1" Then
                    Frm.codigo_marca = gvPrincipal.GetFocusedRowCellValue("codigo_marca").ToString
                    Frm.marca = gvPrincipal.GetFocusedRowCellValue("marca").ToString
                    Frm.Show()
                Else
                    Frm.esImportacionDesdeExcel = "S"
                    Frm.Show()
                End If

                ' The form is non-modal, so the list refreshes only when it closes with its Tag
                ' set to "1".
                AddHandler Frm.FormClosed, Sub(s, ev)
                                               If Frm.Tag = "1" Then Me.actualizar()
                                           End Sub
            End If
        End If
    End Sub

    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
            End If
        End If
    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' The detail grid is written beside a new temporary file name with the "_datos.xls" suffix
    ''' appended, then opened with the program Windows associates with .xls.
    ''' </summary>
    Public Sub exportar()
        Dim archivo As String
        archivo = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvDetalle.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
    End Sub

    Public Sub auditoria()
        ' Shows the audit trail of the focused detail row and warns when no row with an audit id
        ' is focused.
        If gvDetalle.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvDetalle.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

#Region "Metodos Sacados en Hilos"
    ''' <summary>
    ''' The order of steps here matters: the progress item is shown and controls are locked before
    ''' the filters are copied into fields for the worker, and RunWorkerAsync then returns at once.
    ''' The results appear later through RunWorkerCompleted.
    ''' </summary>
    Public Sub actualizar()
        beProgreso.Visibility = 0
        bloqueaBotones(False)
        marca_filtro = cboMarca.Text
        fecha_inicio_filtro = deFechaInicio.EditValue
        fecha_fin_filtro = deFechaFin.EditValue
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' The loops use late binding on enabled and tag. Bar buttons whose Tag holds any text keep
    ''' their state, so only untagged large buttons are locked and unlocked.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each c In GroupControl1.Controls
            If (TypeOf c Is LookUpEdit) Or (TypeOf c Is SimpleButton) Or (TypeOf c Is DateEdit) Or (TypeOf c Is SpinEdit) Or (TypeOf c Is TextEdit) Then
                c.enabled = sw
            End If
            If (TypeOf c Is UC_Buscador_Nuevo) Then
                c.enabled = sw
            End If
        Next
        For Each c In BarManager1.Items
            If TypeOf c Is DevExpress.XtraBars.BarLargeButtonItem Then
                If c.tag = "" Then c.enabled = sw
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and reads only the copied filter fields. A failure is not raised
    ''' but stored in msg_error for the completion handler.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            ' CDate throws if a date editor was left empty, and that exception is caught and
            ' reported the same way as a query failure.
            TB = BL.TraerPlan(marca_filtro, CDate(fecha_inicio_filtro), CDate(fecha_fin_filtro))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker ends, so it may touch controls. The controls are
    ''' always unlocked first, and the grid keeps its previous data when an error was recorded.
    ''' </summary>
    Public Sub actualizar_fin()
        beProgreso.Visibility = 1
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else

            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
#End Region

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' DoWork and RunWorkerCompleted split the load between the worker thread and the UI thread, as
    ''' described in actualizar.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.Click
        VerDetalle()
    End Sub

    Private Sub VerDetalle()

        ' The plan comes from the master grid and the phase from the phase selector, so a click in
        ' either grid reloads the detail for the current pair.
        Dim idplan As Integer = gvPrincipal.GetFocusedRowCellValue("idplan")
        Dim idfase As Integer = gvFase.GetFocusedRowCellValue("idfase")
        TBDetalleFase = BL.TraerPlanBAResumen(idplan, idfase)
        gcDetalle.DataSource = TBDetalleFase
        gvDetalle.BestFitColumns()

        ' Only phase 4, the final phase, shows the ordered, served and order-number columns.
        ' Phases 1 to 3 hide them.
        If idfase = 4 Then
            gvDetalle.Columns("cantatendida").Visible = True
            gvDetalle.Columns("cantsolicitada").Visible = True
            gvDetalle.Columns("numero_orden").Visible = True
        Else
            gvDetalle.Columns("numero_orden").Visible = False
            gvDetalle.Columns("cantsolicitada").Visible = False
            gvDetalle.Columns("cantatendida").Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Filters the current detail table's default view by the phase of the focused plan row,
    ''' without querying again.
    ''' </summary>
    Sub verFAse()
        Dim idfase As Integer = gvPrincipal.GetFocusedRowCellValue("idfase")
        Dim dv As DataView = TBDetalleFase.DefaultView
        dv.RowFilter = "fase=" & idfase.ToString
        gcDetalle.DataSource = dv
        gvDetalle.BestFitColumns()
    End Sub

    Private Sub gvDetalle_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvDetalle.RowCellClick
    End Sub

    Private Sub btnNuevaFase_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevaFase.ItemClick

        Dim Frm As New Planeamiento_BA
        Frm.MdiParent = Me.MdiParent
        ' Nothing happens when no plan row is focused.
        If gvPrincipal.GetFocusedRowCellValue("tipo_plan") IsNot Nothing Then

            If gvPrincipal.GetFocusedRowCellValue("tipo_plan").ToString = "1" Then
                ' The new phase is the focused plan's, with no lines yet; Grabar opens it (CrearBA).
                Frm.IdPlan = CInt(gvPrincipal.GetFocusedRowCellValue("idplan").ToString)
                Frm.EsEdicion = "N"
                ' Clone copies only the columns of the plan's detail table, so the form starts
                ' with the right structure and no rows.
                Frm.TBDetalle = BL.TraerPlanBA(Frm.IdPlan, 0, 0).Clone()
                Frm.Show()
            Else
                Dim frm1 As New ImportarExcelBA
                frm1.ShowDialog()
                ' A Tag of 1 means the import dialog was accepted. Each imported row then gets the
                ' same idplan_ba before the table is handed to the new phase form.
                If frm1.Tag = 1 Then
                    Dim idplan_Ba As Integer = 0
                    Dim TB = frm1.Tabla
                    For Each Fila As DataRow In TB.Rows
                        idplan_Ba = 2
                        Fila.Item("idplan_ba") = idplan_Ba
                    Next
                    Frm.IdPlan = CInt(gvPrincipal.GetFocusedRowCellValue("idplan").ToString)
                    Frm.EsEdicion = "N"
                    Frm.esImportacionDesdeExcel = "S"
                    Frm.tipoEdicion = "F"
                    Frm.Roles = roles
                    Frm.Text = "Creando Planing BA "
                    Frm.TBDetalle = TB
                    Frm.Show()

                End If

            End If
        End If


    End Sub

    Private Sub gcDetalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcDetalle.Click
        BloquearBotonesOpciones()
    End Sub

    Private Sub gcDetalle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcDetalle.Load
        BloquearBotonesOpciones()
    End Sub
    ''' <summary>
    ''' Called on detail grid click, load and data-source change, but its body is empty, so those
    ''' events currently change nothing.
    ''' </summary>
    Private Sub BloquearBotonesOpciones()
    End Sub

    Private Sub gcDetalle_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcDetalle.DataSourceChanged
        BloquearBotonesOpciones()
    End Sub


    Private Sub gcDetalle_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcDetalle.DoubleClick
        editar()
    End Sub

#Region "Botones Opciones"
    Private Sub btAprobacionFase_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btAprobacionFase.ItemClick
        ' Each state button sends a fixed state code with the focused plan id and the focused
        ' detail row's phase, then reloads the detail so the new state shows. This one sends "07",
        ' and the buttons below send "06", "09" and "03".
        BL.CambiarEstadoFase("07", gvPrincipal.GetFocusedRowCellValue("idplan").ToString, gvDetalle.GetFocusedRowCellValue("fase").ToString, Nothing)
        VerDetalle()
    End Sub
    Private Sub btAprobacionNegociacion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btAprobacionNegociacion.ItemClick
        BL.CambiarEstadoFase("06", gvPrincipal.GetFocusedRowCellValue("idplan").ToString, gvDetalle.GetFocusedRowCellValue("fase").ToString, Nothing)
        VerDetalle()
    End Sub
    Private Sub btAprobacionColeccion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btAprobacionColeccion.ItemClick
        BL.CambiarEstadoFase("09", gvPrincipal.GetFocusedRowCellValue("idplan").ToString, gvDetalle.GetFocusedRowCellValue("fase").ToString, Nothing)
        VerDetalle()
    End Sub
    Private Sub btRetornarestado_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btRetornarestado.ItemClick
        BL.CambiarEstadoFase("03", gvPrincipal.GetFocusedRowCellValue("idplan").ToString, gvDetalle.GetFocusedRowCellValue("fase").ToString, Nothing)
        VerDetalle()
    End Sub
#End Region

    ''' <summary>
    ''' Builds the phase selector locally: ids 1 to 3 are labelled "FASE 1" to "FASE 3" and id 4 is
    ''' labelled "FASE FINAL". VerDetalle and the phase-4 column rule depend on these ids.
    ''' </summary>
    Sub LLenarFase()
        Dim TB As New DataTable
        Dim Cl As New DataColumn
        TB.Columns.Add("idfase", GetType(Integer))
        TB.Columns.Add("fase", GetType(String))
        ' AcceptChanges marks the added rows as unchanged, so the bound table has no pending
        ' edits.
        TB.AcceptChanges()
        For index As Integer = 1 To 4
            Dim row As DataRow
            row = TB.NewRow()
            row("idfase") = index
            If index <> 4 Then
                row("fase") = "FASE " & index.ToString
            Else
                row("fase") = "FASE FINAL"
            End If
            TB.Rows.Add(row)
        Next
        TB.AcceptChanges()
        gcFase.DataSource = TB
        gvFase.BestFitColumns()
    End Sub

    Private Sub gcFase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcFase.Click
        VerDetalle()
    End Sub

    Private Sub btnRowdata_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRowdata.ItemClick
        Dim Frm As New PlanListaRowData
        Frm.MdiParent = Me.MdiParent
        Frm.IdPlan = CInt(gvPrincipal.GetFocusedRowCellValue("idplan").ToString)
        ' NroFase 0 is passed instead of a selected phase, so the raw data form opens with the
        ' plan only.
        Frm.NroFase = 0
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Double-clicking a plan opens its editor modally and reloads the list after it closes, even
    ''' when nothing was saved.
    ''' </summary>
    Private Sub gcPrincipal_DoubleClick(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        Dim frm As New Plan_Edit
        frm.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("idplan").ToString)

        frm.ShowDialog()
        actualizar()
    End Sub

    Private Sub btnOrdenCompra_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenCompra.ItemClick
        ' An idorden above zero means the focused detail row has a purchase order.
        If gvDetalle.GetFocusedRowCellValue("idorden") > 0 Then
            For Each Frm As Form In Me.MdiParent.MdiChildren
                ' Open order forms are tagged "OC_" plus the order number, so an order that is
                ' already open is brought to the front instead of being opened again.
                If Frm.Tag = "OC_" & gvDetalle.GetFocusedRowCellValue("numero_orden") Then Frm.Focus() : Exit Sub
            Next
            Dim f2 As New Tran_Orden_Compra_Edit
            f2.Id_Registro = gvDetalle.GetFocusedRowCellValue("idorden")
            f2.Tag = "OC_" & gvDetalle.GetFocusedRowCellValue("numero_orden")
            f2.MdiParent = Me.MdiParent
            ' The form is tagged the same way before it is shown, so the next click finds it in
            ' the loop above.
            f2.Master = False
            f2.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

        End If
    End Sub
End Class
