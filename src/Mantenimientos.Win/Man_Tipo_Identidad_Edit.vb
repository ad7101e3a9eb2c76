' Edits one identity-document type record in a form. An empty key means a new record; otherwise
' the existing record is loaded. On load the form sets the save button's visibility from the
' user's new or edit permission, then fills the description, abbreviation and status editors.
' Saving validates the editors, copies their values and the audit id into the shared entity, and
' calls create or update; only success closes the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Tipo_Identidad_Edit
    ''' <summary>
    ''' Shared by loading and saving; in edit mode it is replaced by the loaded record, so any
    ''' entity fields the form never sets keep their loaded values when saved.
    ''' </summary>
    Private BE As New BusinessEntities.Tipo_Identidad_BE
    ''' <summary>
    ''' Taken from the loaded record and sent back on save; it stays 0 for a new record.
    ''' </summary>
    Private IdAuditoria As Integer
    Private _Id_Registro As String
    ''' <summary>
    ''' Must be set before the form loads, since the load handler reads it to pick new or edit mode;
    ''' an empty string or Nothing both mean new.
    ''' </summary>
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

#Region "Metodos Generales"
    Public Sub ValidaUsuario()
        Try
            If _Id_Registro <> "" Then
                ' IIf yields 0 when the permission is granted and 1 otherwise, which as bar item
                ' visibility shows or hides the save button.
                btnGrabar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Tipo_Identidad, Definiciones.eTipoAcceso.Edicion), 0, 1)
            Else
                btnGrabar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Tipo_Identidad, Definiciones.eTipoAcceso.Nuevo), 0, 1)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub CargarDatos()
        Try
            ValidaUsuario()
            If _Id_Registro = "" Then
                lbMarca.Caption = "Tipo Doc."
                Me.Text = "Tipo Doc."
            Else
                lbMarca.Caption = "Tipo Doc. (# " & _Id_Registro & ")"
                Me.Text = "Tipo Doc. (# " & _Id_Registro & ")"
                BE = Tipo_Identidad_BL.Obtener(_Id_Registro)
                txtDesc.EditValue = BE.Identidad
                txtAbrev.EditValue = BE.Abreviado
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' Returns without saving when any editor validation rule fails.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If
            'Fill BE
            BE.Tipo_Identidad = _Id_Registro
            BE.Identidad = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria

            ' The same key test as at load chooses insert or update, so a record loaded for
            ' editing is updated rather than inserted again.
            If Id_Registro = "" Then
                ' nuevo
                Dim flg As Boolean
                flg = Tipo_Identidad_BL.Nuevo(BE)
                If flg Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Tipo Doc.: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    ' The form closes only on success, so after a failed save the user can correct
                    ' the input and retry.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                ' actualiza
                Dim flg As Boolean
                flg = Tipo_Identidad_BL.Actualiza(BE)
                If flg Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Tipo Doc.: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region
End Class
