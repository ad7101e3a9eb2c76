' A Windows form for creating or editing one user and choosing the groups the user belongs to.
' Id_Registro picks the mode and must be set before the form loads: zero means a new user, any
' other value is the user's login. CargarDatos fills the fields and the groups grid from TB.
' Grabar reads them back, builds the list of checked groups, and calls Nuevo or Actualiza.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress

Public Class Man_Usuario_Edit

    Private BE As New Usuario_BE
    Dim BE_Grupo As List(Of Erp_Grupo_BE)

    ''' <summary>
    ''' Groups table bound to GridControl1. CargarDatos fills it and Grabar reads its checked rows,
    ''' so both methods work on the same rows.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Kept from the loaded record and written back on save; for a new user it stays zero.
    ''' </summary>
    Private IdAuditoria As Integer

    Dim _Id_Registro As Integer

    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property

#Region "Acciones del Formulario"
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub Man_Marca_Edit_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        CargarDatos()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
#End Region

    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty file. It is deleted and its name used only as a prefix,
        ' so the workbook gets a fresh path.
        Dim _Temporal As String = My.Computer.FileSystem.GetTempFileName
        My.Computer.FileSystem.DeleteFile(_Temporal)
        Dim _ArchivoExcel As String = _Temporal & "_Usuario_Grupos.xls"
        GridView2.ExportToXls((_ArchivoExcel))
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(_ArchivoExcel)
    End Sub

    Public Sub CargarDatos()
        Try
            Valida_Usuario()
            ' New user: the login can be typed, and the groups are requested with an empty login.
            If _Id_Registro = 0 Then
                txtUsuario.Enabled = True
                TB = UsuarioBL.GruposUsuario("")
            Else
                ' In edit mode the login is locked because it is the record key shown in
                ' txtUsuario. Grabar therefore saves the same Codigo_Usuario it loaded.
                txtUsuario.Enabled = False
                BE = Usuario_BL.Obtener(_Id_Registro)
                IdAuditoria = BE.IdAuditoria

                txtUsuario.EditValue = _Id_Registro
                ' The stored password is shown through ClaveMostrar; Grabar passes it back through
                ' ClaveCrear before saving.
                txtClave.EditValue = Definiciones.ClaveMostrar(BE.Clave)
                txtNombre.EditValue = BE.Nombre
                txtCargo.EditValue = BE.Cargo
                txtEMail.EditValue = BE.Email

                chEstado.EditValue = BE.Codigo_Estado

                TB = UsuarioBL.GruposUsuario(_Id_Registro)

            End If

            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' Commits any checkbox still being edited in the grid into TB, so the Select below
            ' sees it.
            GridView2.UpdateCurrentRow()
            TB.AcceptChanges()

            '*** Procede a validar los campos obligatorios***
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            Else
                ' Checked only after the required fields pass; a duplicate login stops the save
                ' and leaves the form open.
                If UsuarioBL.ExisteLogin(_Id_Registro, txtUsuario.EditValue) = True Then
                    AlertControl1.Show(Me, "Login ya existe", "Login ya existe intente con otro", "Error", My.Resources.problema)
                    Exit Sub
                End If
            End If '***fin de validacion

            BE.Codigo_Usuario = txtUsuario.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Clave = Definiciones.ClaveCrear(txtClave.EditValue)
            BE.Nombre = txtNombre.EditValue
            BE.Cargo = txtCargo.EditValue
            BE.Email = txtEMail.EditValue
            BE.Codigo_Estado = chEstado.EditValue

            ' True concatenates as "True", so the filter is marca='True' and keeps only the
            ' checked group rows.
            Dim rows() As DataRow = TB.Select("marca='" & True & "'")

            BE_Grupo = New List(Of Erp_Grupo_BE)

            For Each DR As DataRow In rows
                ' Each checked row becomes one group entry carrying its idgrupo and idauditoria.
                ' With no rows checked, an empty list is sent.
                Dim BE_Grupo_detalle As New Erp_Grupo_BE
                BE_Grupo_detalle.IdGrupo = DR("idgrupo")
                BE_Grupo_detalle.IdAuditoria = DR("idauditoria")
                BE_Grupo.Add(BE_Grupo_detalle)
            Next

            ' The form closes only on success; on failure it stays open with the user's edits
            ' intact.
            If _Id_Registro = 0 Then
                If Usuario_BL.Nuevo(BE, BE_Grupo) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Usuario", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Usuario_BL.Actualiza(BE, BE_Grupo) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Usuario", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
