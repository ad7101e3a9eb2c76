' Edits one user record in a DevExpress form. Assigning IDRegistro loads either an existing user
' or a blank one and fills the group, project and company grids. The toolbar buttons then save,
' delete, block or unblock the user. Data flows from UsuarioBL into the UsuarioBE field BE and
' three DataTables. On save, the editors and the checked "marca" rows are copied back into BE and
' sent with the project table to UsuarioBL. BE is shared by load, save and the block toggle, so
' IDRegistro should be set before those buttons are used.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities.Definiciones


Public Class Usuario_Edit
    
    ''' <summary>
    ''' Holds the user being edited. Loading replaces it with the result of UsuarioBL.Leer, and
    ''' saving fills it from the editors before passing it on.
    ''' </summary>
    Dim BE As UsuarioBE = New UsuarioBE
    Dim TBGrupo As DataTable = New DataTable

    Dim TBEmpresas As DataTable = New DataTable

    ''' <summary>
    ''' Holds the user's current company links, read only while loading to pre-check rows in
    ''' TBEmpresas.
    ''' </summary>
    Dim empresaPosUsuarios As DataTable = New DataTable 'solo el detalle


    Dim TBProyectos As DataTable = New DataTable


    Private _IDRegistro As String

    ''' <summary>
    ''' Setting this property refreshes the whole form through CargarDatos, and a Nothing value also
    ''' does so, producing the blank new-user layout.
    ''' </summary>
    Public Property IDRegistro() As String
        Get
            Return _IDRegistro
        End Get
        Set(ByVal value As String)
            _IDRegistro = value
            barTitulo.Caption = value
            CargarDatos()
        End Set
    End Property


    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barGrabar.ItemClick

        Dim Lista As New List(Of Integer)
        Dim Lista2 As New List(Of Integer)


        If DxValidationProvider1.Validate = False Then
            Exit Sub
        End If

        ' Receives the current ID as well as the typed login, and stops the save before BE is
        ' touched if the check reports a clash.
        If UsuarioBL.ExisteLogin(IDRegistro, txtLogin.EditValue) = True Then
            AlertControl1.Show(Me, "Login ya existe", "Login ya existe intente con otro", "Error", My.Resources.problema)
            Exit Sub
        End If
        txtLogin.Focus()

        'datos del usuario
        BE.Nombre = txtNombre.EditValue
        BE.Cargo = txtCargo.EditValue
        BE.Clave = txtClave.EditValue
        BE.Codigo_Usuario = txtLogin.EditValue

        BE.Email = txtEmail.EditValue

        BE.Flag_Elige_Proyecto = checkEligeProyecto.EditValue 'sirve para mantenimiento
        BE.Flag_Elige_Franquiciador = checkEligeFranquiciador.EditValue


        ' Only group rows whose "marca" cell is true contribute their idgrupo to BE.Grupos.
        For Each r As DataRow In TBGrupo.Rows
            If r("marca") Then
                Lista.Add(r("idgrupo"))
            End If
        Next

        ' True is concatenated as text, so the filter reads marca='True' and returns only the
        ' checked companies.
        For Each r As DataRow In TBEmpresas.Select("marca='" & True & "'")

            Lista2.Add(r("idempresa"))

        Next

        BE.Grupos = Lista

        BE.Empresas = Lista2

        ' Commits pending grid edits in the project table so its rows carry no pending changes
        ' before it is handed to UsuarioBL.
        TBProyectos.AcceptChanges()

        ' A non-Nothing IDRegistro means an existing user, which is updated. Otherwise the record
        ' is created as new.
        If Not IsNothing(IDRegistro) Then 'MODIFICAR USUARIO
            If UsuarioBL.Grabar(BE, TBProyectos) = True Then
                AlertControl1.Show(Me, "Actualizacion de Registro", "se actualizo el Usuario : " & BE.Nombre, "Ok", My.Resources.ok)
                ' Tag is set to "1" only after a successful update, not after a new user is
                ' created.
                Me.Tag = "1"
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            End If

        Else 'NUEVO USUARIO
            If UsuarioBL.Nuevo(BE, TBProyectos) = False Then
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)

            Else
                AlertControl1.Show(Me, "Nuevo Usuario", "Se grabo el nuevo usuario : " & BE.Nombre, "Ok", My.Resources.ok)

                Me.Close()
            End If
        End If

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Sub ValidaUsuario()

    End Sub


    Sub CargarDatos()
        ValidaUsuario()


        ' An existing user's login becomes read-only, while a new user gets empty name and login
        ' fields and an Activo status label.
        If Not IsNothing(IDRegistro) Then

            BE = UsuarioBL.Leer(IDRegistro)
            txtLogin.EditValue = BE.Codigo_Usuario
            txtNombre.EditValue = BE.Nombre
            txtCargo.EditValue = BE.Cargo
            txtClave.EditValue = ClaveMostrar(BE.Clave)
            txtrClave.EditValue = txtClave.EditValue
            txtEmail.EditValue = BE.Email

            ' The status code is cast to eEstado, and underscores in the member name are shown as
            ' spaces on the label.
            Dim Estado As eEstado = CType(BE.Codigo_Estado, eEstado)
            labEstado.Text = Estado.ToString.Replace("_", " ")
            checkEligeProyecto.EditValue = BE.Flag_Elige_Proyecto
            checkEligeFranquiciador.EditValue = BE.Flag_Elige_Franquiciador
            txtLogin.Properties.ReadOnly = True
            empresaPosUsuarios = UsuarioBL.empresaPorUsuarios(BE.Codigo_Usuario)

        Else
            ' Called with 0 when there is no user yet. The result is only used to pre-check
            ' companies.
            empresaPosUsuarios = UsuarioBL.empresaPorUsuarios(0)

            txtNombre.EditValue = ""
            txtLogin.EditValue = ""
            labEstado.Text = eEstado.Activo.ToString
            txtLogin.Properties.ReadOnly = False
        End If

        '--recuperar grupos por el usuario
        TBGrupo = UsuarioBL.GruposUsuario(IDRegistro)
        GridControl1.DataSource = TBGrupo
        'proyectos
        TBProyectos = UsuarioBL.ListaProyectos(_IDRegistro)

        'cargamos las empresas
        TBEmpresas = Empresa_BL.Lista_CB("")
        ' Adds the Boolean "marca" column that the company grid's checkboxes bind to and that the
        ' save filter reads.
        Dim columnaMarca = New DataColumn()
        columnaMarca.DataType = Type.GetType("System.Boolean")
        columnaMarca.ColumnName = "marca"
        TBEmpresas.Columns.Add(columnaMarca)
        For Each r As DataRow In TBEmpresas.Rows
            Dim marca As Boolean = False
            ' For a company with idempresa 5, the filter is "idempresa=5", and any match checks
            ' that company.
            For Each rq As DataRow In empresaPosUsuarios.Select("idempresa=" & r("idempresa"))
                marca = True
            Next
            r("marca") = marca

        Next
        ' Accepting here makes the initial checkmarks the baseline, so they are not pending
        ' changes.
        TBEmpresas.AcceptChanges()
        Me.GridControl2.DataSource = TBEmpresas


        GridCProyectos.DataSource = TBProyectos

        GridVProyectos.BestFitColumns()


        txtLogin.Focus()

    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        Me.Close()
    End Sub

    Private Sub BarLargeButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBorrar.ItemClick

        If MessageBox.Show("Eliminar el registro ?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
            If UsuarioBL.Eliminar(IDRegistro) = True Then
                AlertControl1.Show(Me, "Eliminacion OK", "Se elimino el usuario : " & BE.Nombre, "OK", My.Resources.ok)
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se pudo eliminar el usuario", "Error", My.Resources.problema)
            End If
        End If

    End Sub

    Private Sub cmdSalir_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub BarLargeButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBloquear.ItemClick
        ' Only the status code "01" offers blocking. Any other code offers unblocking. Both paths
        ' close the form on success.
        If BE.Codigo_Estado = "01" Then
            If MessageBox.Show("Bloquear el Usuario ?", "Bloquear", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then

                If UsuarioBL.Bloquear(IDRegistro) = True Then

                    AlertControl1.Show(Me, "Bloqueo OK", "Se bloqueo el usuario : " & BE.Nombre, "OK", My.Resources.ok)

                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se pudo bloquear el usuario", "Error", My.Resources.problema)
                End If

            End If
        Else
            If MessageBox.Show("Usuario Bloqueado, desea Desbloquearlo ?", "Desbloquear", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                If UsuarioBL.DesBloquear(IDRegistro) = True Then
                    AlertControl1.Show(Me, "Desbloqueo OK", "Se desbloqueo el usuario : " & BE.Nombre, "OK", My.Resources.ok)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se pudo desbloquear el usuario", "Error", My.Resources.problema)
                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Keeps the project grid editable only while the project-choice box is checked.
    ''' </summary>
    Private Sub checkEligeProyecto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkEligeProyecto.CheckedChanged
        GridCProyectos.Enabled = checkEligeProyecto.Checked

    End Sub

    Private Sub GridView2_CellValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanging
        ' Writes the new value into the row as it changes, so the company checkmark is in
        ' TBEmpresas before the save reads it.
        GridView2.SetFocusedRowCellValue("marca", e.Value)
        TBEmpresas.AcceptChanges()

    End Sub

End Class
