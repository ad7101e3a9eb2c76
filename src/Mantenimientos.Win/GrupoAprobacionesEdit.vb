' Edits an approval group: its name, two S/N flags, the users who belong to it and, when the
' budget flag is on, the last-level ledger accounts it covers. On Load, inicio fills the user
' combo and the account grid, and for an existing group loads its data and ticks its accounts. The
' grids edit two in-memory DataTables: TB for users and TBPlanContable for accounts, where a
' Boolean "ok" column marks the ticked ones. Grabar checks the form, copies the users and ticked
' accounts into the entity and creates or updates the group, depending on Id_Registro, then closes
' on success.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Public Class GrupoAprobacionesEdit

#Region "Variables Privadas"
    ''' <summary>
    ''' Stays a fresh instance for a new group; when editing, inicio replaces it with the loaded
    ''' group, so Grabar writes into that object.
    ''' </summary>
    Private BE As New Aprobaciones_BE
    ''' <summary>
    ''' User rows bound to GridControl2, one codigo_usuario per row.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Accounts already linked to the group; loaded only when editing and used just to tick rows in
    ''' TBPlanContable.
    ''' </summary>
    Private TBCuentas As New DataTable
    ''' <summary>
    ''' Last-level accounts of the current plan for the current year, plus the "ok" tick column,
    ''' bound to gcCuentas.
    ''' </summary>
    Private TBPlanContable As New DataTable
    ''' <summary>
    ''' Set once in inicio and stamped on every selected account in Grabar, whatever plan the row
    ''' came from.
    ''' </summary>
    Private idplancontable As Integer
#End Region

#Region "Propiedades"

    Private _IdAuditoria As Integer
    Private _Id_Registro As Integer

    ''' <summary>
    ''' Zero means a new group; any other value is the id of the group to edit. It must be set
    ''' before the form loads, because inicio reads it from the Load handler.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property
#End Region

#Region "Eventos"

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub GridView2_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated
        ' Looks for a duplicate by briefly deleting the edited row and scanning the rest.
        ' AcceptChanges first makes RejectChanges below undo only this delete. Example: the rows
        ' hold "ABC", and a second row is edited to "ABC". The scan finds the first row, the alert
        ' shows, and AcceptChanges commits the delete, so the duplicate is removed. With no match,
        ' RejectChanges brings the row back.
        Dim myrow As DataRow = e.Row.row
        Dim cod As String = myrow("codigo_usuario")
        TB.AcceptChanges()
        myrow.Delete()

        For Each r As DataRow In TB.Rows
            If r.RowState = DataRowState.Deleted Then
                Continue For
            End If

            If cod = r("codigo_usuario") Then
                AlertControl1.Show(Me, "Duplicado", "El usuario ya se encuentra en la lista", "Error", My.Resources.problema)
                TB.AcceptChanges()
                Return
            End If
        Next

        TB.RejectChanges()
        Me.GridView2.BestFitColumns()
    End Sub

#End Region

#Region "Metodos y Funciones"

    Public Sub Valida_Usuario()
        Try
            If _Id_Registro = 0 Then
                ' BarItemVisibility 0 is Always and 1 is Never, so the save button is shown only
                ' when the user has the Nuevo right for a new group or the Edicion right for an
                ' existing one.
                Me.btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VariablesEntorno, eTipoAcceso.Nuevo), 0, 1)
            Else
                Me.btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VariablesEntorno, eTipoAcceso.Edicion), 0, 1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Eliminar()
        ' A row added empty by btnAgregar has "" here, so it takes the "nothing selected" branch
        ' and cannot be deleted through this path.
        If Me.GridView2.GetFocusedRowCellValue("codigo_usuario") <> "" Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)
                ' AcceptChanges makes the delete final, so a later RejectChanges in
                ' GridView2_RowUpdated cannot bring the row back.
                Me.GridView2.DeleteSelectedRows()
                TB.AcceptChanges()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    Public Sub inicio()
        Try
            Me.cboUsuarios.DataSource = UsuarioBL.ListaCB()

            'Cargar cuentas
            idplancontable = TelviZo.BusinessLogic.Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
            TBPlanContable = TelviZo.BusinessLogic.Plan_Contable_BL.Listar_Todos(idplancontable, Now.Year, "flag_ultimonivel='S'")
            ' The tick column is added and cleared, then AcceptChanges leaves no pending changes.
            ' After that, only the grid edits change the rows.
            TBPlanContable.Columns.Add("ok", GetType(Boolean))
            TBPlanContable.AcceptChanges()
            For Each r As DataRow In TBPlanContable.Rows
                r("ok") = False
            Next
            TBPlanContable.AcceptChanges()
            gcCuentas.DataSource = TBPlanContable
            Me.gvCuentas.BestFitColumns()

            If Me.Id_Registro = 0 Then
                ' For a new group the detail is requested with id 0, and both flags start as "N".
                TB = TelviZo.BusinessLogic.Aprobaciones_BL.traerDetalleGrupoAprobacion(0)
                Me.IdAuditoria = 0

                Me.chkPpto.EditValue = "N"
                Me.chkSolicitudes.EditValue = "N"
            Else
                BE = TelviZo.BusinessLogic.Aprobaciones_BL.traerGrupoAprobacionPorID(Me.Id_Registro)
                Me.txtgrupo.EditValue = BE.Nombre_grupo

                Me.chkPpto.EditValue = BE.Flag_ppto
                Me.chkSolicitudes.EditValue = BE.Flag_solicitud

                TB = TelviZo.BusinessLogic.Aprobaciones_BL.traerDetalleGrupoAprobacion(Me.Id_Registro)

                TBCuentas = TelviZo.BusinessLogic.Aprobaciones_BL.traerCuentasContablesPorGrupo(Me.Id_Registro)

                'marcas cuentas existentes para el grupo seleccionado
                For Each r As DataRow In TBCuentas.Rows
                    ' Ticks every account row matching both cuenta and idplancontable. A linked
                    ' account from a plan other than the one loaded above finds no row and stays
                    ' unticked.
                    Dim seleccionados() As DataRow = TBPlanContable.Select("cuenta='" & r("cuenta") & "' and idplancontable=" & r("idplancontable") & "")
                    For i As Integer = 0 To seleccionados.Length - 1
                        Dim dr As DataRow = seleccionados(i)
                        dr("ok") = True
                    Next
                Next
                TBPlanContable.AcceptChanges()

            End If
            Me.GridControl2.DataSource = TB
            Me.GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' Pushes any open cell edit into its row before validating, so a value still in the
            ' editor is counted. For GridView2 this also runs the duplicate check in
            ' GridView2_RowUpdated.
            Me.GridView2.UpdateCurrentRow()
            Me.gvCuentas.UpdateCurrentRow()
            TB.AcceptChanges()
            TBCuentas.AcceptChanges()
            TBPlanContable.AcceptChanges()
            Me.txtgrupo.Focus()
            ' A row added with an empty user also stops the save.
            If TB.Rows.Count = 0 OrElse TB.Select("ISNULL(codigo_usuario,'') = ''").Length > 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Elija un usuario por lo menos para el grupo.", "", My.Resources.problema)
                Return
            End If

            If Me.txtgrupo.EditValue = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el nombre del grupo.", "", My.Resources.problema)
                Return
            End If

            BE.Nombre_grupo = Me.txtgrupo.EditValue
            BE.Flag_ppto = Me.chkPpto.EditValue
            BE.Flag_solicitud = Me.chkSolicitudes.EditValue
            ' The company comes from the "idempresa" app setting, not from the form.
            BE.Idempresa = CInt(System.Configuration.ConfigurationManager.AppSettings("idempresa"))

            'detalle
            Dim lista As New List(Of Aprobaciones_BE.AprobacionesGrupos_BE)
            Dim c As Aprobaciones_BE.AprobacionesGrupos_BE
            For Each r As DataRow In TB.Rows
                c = New Aprobaciones_BE.AprobacionesGrupos_BE
                c.Codigo_usuario = r("codigo_usuario")
                lista.Add(c)
            Next

            'detalle cuentas
            Dim listacuentas As New List(Of Aprobaciones_BE.AprobacionCuentaContable_BE)
            Dim cc As Aprobaciones_BE.AprobacionCuentaContable_BE
            ' The Boolean concatenates as "True", so the filter reads ok='True' and selects only
            ' the ticked accounts.
            Dim prueba() As DataRow = TBPlanContable.Select("ok='" & True & "'")
            For j As Integer = 0 To prueba.Length - 1
                Dim dr As DataRow = prueba(j)
                cc = New Aprobaciones_BE.AprobacionCuentaContable_BE
                cc.Cuenta = dr("cuenta")
                cc.Idplancontable = idplancontable
                listacuentas.Add(cc)
            Next

            BE.Cuentas_contables = listacuentas
            BE.Grupos = lista

            ' Id_Registro picks between create and update. The update also needs the group id
            ' copied onto the entity. In both branches the form stays open when the call returns
            ' False.
            If Me.Id_Registro = 0 Then

                Dim resultado As Boolean = TelviZo.BusinessLogic.Aprobaciones_BL.nuevoGrupoAprobador(BE)

                If resultado = True Then

                    AlertControl1.Show(Me, "Éxito", "Se grabo el nuevo Grupo", "", My.Resources.ok)
                    Salir()

                Else

                    AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "", My.Resources.problema)
                End If

            Else

                BE.Idgrupo_aprobacion = Me.Id_Registro

                Dim resultado As Boolean = TelviZo.BusinessLogic.Aprobaciones_BL.actualizaGrupoAprobador(BE)

                If resultado = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Grupo", "", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    Private Sub AprobacionesEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.inicio()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        Dim NewRow As DataRow = TB.NewRow
        ' The new row starts with an empty code to be picked in the grid. Grabar refuses to save
        ' while any row is still empty.
        NewRow("codigo_usuario") = ""
        TB.Rows.Add(NewRow)
        ' Committing the row makes it Unchanged, so it behaves like a loaded row in the
        ' delete-and-restore check of GridView2_RowUpdated.
        TB.AcceptChanges()
        Me.GridControl2.Update()
        Me.GridView2.BestFitColumns()
    End Sub

    Private Sub chkPpto_CheckedChanged(sender As Object, e As EventArgs) Handles chkPpto.CheckedChanged
        ' The account grid can be edited only while the budget flag is "S". Ticks made earlier
        ' remain in TBPlanContable and are still saved when the flag is off.
        If Me.chkPpto.EditValue = "S" Then
            Me.gcCuentas.Enabled = True
        Else
            Me.gcCuentas.Enabled = False
        End If
    End Sub
End Class
