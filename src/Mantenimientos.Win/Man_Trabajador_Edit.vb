' Creates or edits one worker. On load the name and address fields are set to upper case, the DNI
' field is limited to 8 characters, and an existing record is copied into the controls. Grabar
' checks the trimmed text and rejects a DNI already held by another worker. It then rebuilds the
' display name and inserts or updates. BE lives from load to save, so an update keeps stored
' fields this form does not show.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Creates (Id_Registro 0) or edits a worker: a natural person (DNI) in the worker role (TipoPersona 3).</summary>
Public Class Man_Trabajador_Edit

    Public Property Id_Registro As Integer

    Private Const TipoTrabajador As Integer = 3
    Private BE As New Persona_BE

    Private Sub Man_Trabajador_Edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each t In New DevExpress.XtraEditors.TextEdit() {txtPaterno, txtMaterno, txtNombres, txtDireccion}
            t.Properties.CharacterCasing = CharacterCasing.Upper
        Next
        ' MaxLength only limits typing. Grabar still checks the length, because a loaded value can
        ' be any length.
        txtDni.Properties.MaxLength = 8
        Try
            If Id_Registro > 0 Then
                ' If Obtener throws, BE stays the empty entity created with the form and only the
                ' alert is shown.
                BE = Persona_BL.Obtener(Id_Registro)
                txtDni.EditValue = BE.Numero_Identidad
                txtPaterno.EditValue = BE.Apellido_Paterno
                txtMaterno.EditValue = BE.Apellido_Materno
                txtNombres.EditValue = BE.Nombres
                txtDireccion.EditValue = BE.Direccion
                txtTelefono.EditValue = BE.Telefono
                txtEmail.EditValue = BE.EMail1
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing becomes "" and the text is trimmed, so a field holding only spaces counts as empty
    ''' below.
    ''' </summary>
    Private Shared Function Texto(ByVal t As DevExpress.XtraEditors.TextEdit) As String
        Return CStr(If(t.EditValue, "")).Trim()
    End Function

    Public Sub Grabar()
        If Texto(txtDni).Length <> 8 OrElse Not IsNumeric(Texto(txtDni)) Then
            AlertControl1.Show(Me, "Denegado", "El DNI debe tener 8 digitos.", "", My.Resources.problema)
            txtDni.Focus()
            Exit Sub
        End If
        If Texto(txtPaterno) = "" OrElse Texto(txtNombres) = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Apellido Paterno y los Nombres.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            ' The search is limited to workers with document type "02". A match on the record
            ' being edited is not a duplicate.
            Dim otro = Persona_BL.Obtener_IdPersona(TipoTrabajador, "", "02", Texto(txtDni))
            If otro > 0 AndAlso otro <> Id_Registro Then
                AlertControl1.Show(Me, "Denegado", "Ya existe un trabajador con el DNI " & Texto(txtDni), "", My.Resources.problema)
                Exit Sub
            End If
            BE.Tipo_Identidad = "02"
            BE.Flag_PNatural = "S"
            BE.Numero_Identidad = Texto(txtDni)
            BE.Apellido_Paterno = Texto(txtPaterno)
            BE.Apellido_Materno = Texto(txtMaterno)
            BE.Nombres = Texto(txtNombres)
            ' Paternal "PEREZ", maternal "GOMEZ", names "ANA" gives "PEREZ GOMEZ ANA". With no
            ' maternal name, Trim drops the extra space, giving "PEREZ ANA".
            BE.Persona = (BE.Apellido_Paterno & " " & BE.Apellido_Materno).Trim() & " " & BE.Nombres
            BE.Direccion = Texto(txtDireccion)
            BE.Telefono = Texto(txtTelefono)
            BE.EMail1 = Texto(txtEmail)
            If Id_Registro > 0 Then
                BE.IdPersona = Id_Registro
                Persona_BL.Actualiza(BE, TipoTrabajador)
            Else
                ' Id_Registro takes the value Nuevo returns, so the caller can read it after the
                ' dialog closes.
                Id_Registro = Persona_BL.Nuevo(BE, TipoTrabajador)
            End If
            ' Either branch reaches this close. Only an exception keeps the form open.
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
