' Loads a person into the customer edit screen, or sets defaults for a new one, and saves the
' screen back through Persona_BL. _Id_Registro decides the mode: above 0 it is loaded and updated,
' at 0 a new record is created. Buscar_NroDoc is lowered while controls are filled, so the
' document-number check in Buscar_Nro_Doc returns 0 at once. That check can switch _Id_Registro to
' an existing person and reload the whole form before saving. Flag_PNatural ("S" natural, "N"
' legal entity) decides which name fields are required and shown, and Cargar_Tipo_Persona applies
' it to the controls.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The help-desk customer edit screen's work, as ClienteEdit does it for the fields this screen has
' (no address blocks or zoning; the birthday as day and month, as Man_Cliente_Edit keeps it).
Partial Public Class HD_ClienteEdit

    Private Sub HD_ClienteEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Lowered first so that filling txtNroDoc and the other controls below triggers no
            ' document-number check.
            Buscar_NroDoc = False
            cbTipoDoc.Properties.DataSource = Tipo_Identidad_BL.Lista_CB()
            ' The month list holds the values of the eMeses enum, so a stored month number maps to
            ' its enum member.
            cbMes.Properties.DataSource = [Enum].GetValues(GetType(Definiciones.eMeses))
            If _Id_Registro > 0 Then
                BE = Persona_BL.Obtener(_Id_Registro)
                ' Kept in a field so the save can send it back through BE.IdAuditoria.
                IdAuditoria = BE.IdAuditoria
                Flag_PNatural = BE.Flag_PNatural
                cbTipoDoc.EditValue = BE.Tipo_Identidad
                txtNroDoc.EditValue = BE.Numero_Identidad
                chProveedoresVarios.EditValue = BE.Flag_Multiple
                txtApePaterno.EditValue = BE.Apellido_Paterno
                txtApeMaterno.EditValue = BE.Apellido_Materno
                txtNombre.EditValue = BE.Nombres
                txtRazonSocial.EditValue = BE.Persona
                txtNombreComercial.EditValue = BE.Nombre_Comercial
                rgExtranjero.EditValue = BE.Flag_Extranjero
                busPais.Codigo = BE.Codigo_Pais
                txtDireccion.EditValue = BE.Direccion
                txtDireccionEntrega.EditValue = BE.Direccion_entrega
                chActivo.EditValue = BE.Codigo_Estado
                chClienteProveedor.EditValue = BE.Flag_Cliente_Proveedor
                txtEmail.EditValue = BE.EMail1
                txtTelefono.EditValue = BE.Telefono
                txtCelular.EditValue = BE.Movil
                txtDia.EditValue = BE.Cumpleanio_dia
                ' The month is stored as text. For example, "03" gives Val 3, the enum member with
                ' value 3. An empty or zero month leaves the combo unset.
                If Val(BE.Cumpleanio_mes) > 0 Then cbMes.EditValue = CType(CInt(Val(BE.Cumpleanio_mes)), Definiciones.eMeses)
                ' The city, fax and contact are kept on the contact that Grabar writes (the first).
                If BE.Contactos IsNot Nothing AndAlso BE.Contactos.Count > 0 Then
                    txtCiudad.EditValue = BE.Contactos(0).Ciudad
                    txtFax.EditValue = BE.Contactos(0).Telefono2
                    txtContacto.EditValue = BE.Contactos(0).Contacto
                End If
                ' Channel, price list and price type are read in a separate call, not from BE.
                Dim canal = Persona_BL.traerCanalCliente(_Id_Registro)
                cboClienteCanalCliente.Codigo = canal.Idcanal
                cboListaPrecios.Codigo = canal.Idlista
                cboTipoPrecio.Codigo = canal.Idprecio
            Else
                ' A new record starts as a natural person with document type "02", and channel,
                ' list and price type come from the app settings.
                Flag_PNatural = "S"
                cbTipoDoc.EditValue = "02"
                cboClienteCanalCliente.Codigo = ConfigurationManager.AppSettings("idcanal")
                cboListaPrecios.Codigo = ConfigurationManager.AppSettings("idlista")
                cboTipoPrecio.Codigo = ConfigurationManager.AppSettings("idprecio")
            End If
            ' Runs after Flag_PNatural is set, so the visible name fields match the loaded or
            ' default type.
            Cargar_Tipo_Persona()
            Buscar_NroDoc = True
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub HD_ClienteEdit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If _Id_Registro = 0 Then
            ' Lowered around Focus so any LostFocus raised while focus moves makes Buscar_Nro_Doc
            ' return 0 without checking.
            Buscar_NroDoc = False
            txtNroDoc.Focus()
            Buscar_NroDoc = True
        End If
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Try
            If cbTipoDoc.EditValue = Nothing OrElse CStr(txtNroDoc.EditValue) = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar el tipo y número de documento.", "", My.Resources.problema)
                txtNroDoc.Focus()
                Exit Sub
            End If
            If Flag_PNatural = "S" Then
                If CStr(txtApePaterno.EditValue) = "" OrElse CStr(txtNombre.EditValue) = "" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar apellidos y nombres.", "", My.Resources.problema)
                    Exit Sub
                End If
                ' For a natural person the legal name is composed from the filled parts only. For
                ' example, "A", "" and "C" give "A C".
                txtRazonSocial.EditValue = String.Join(" ", Array.FindAll({CStr(txtApePaterno.EditValue), CStr(txtApeMaterno.EditValue), CStr(txtNombre.EditValue)}, Function(x) x <> ""))
            ElseIf CStr(txtRazonSocial.EditValue) = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar la razón social.", "", My.Resources.problema)
                Exit Sub
            End If
            ' Any nonzero result refuses the save. A zero result may also have reloaded the form
            ' with an existing person, so the fields below are read after that reload.
            If Buscar_Nro_Doc() <> 0 Then Exit Sub

            BE.IdPersona = _Id_Registro
            BE.Persona = txtRazonSocial.EditValue
            BE.Apellido_Paterno = txtApePaterno.EditValue
            BE.Apellido_Materno = txtApeMaterno.EditValue
            BE.Nombres = txtNombre.EditValue
            BE.Flag_PNatural = Flag_PNatural
            BE.Tipo_Identidad = cbTipoDoc.EditValue
            BE.Numero_Identidad = txtNroDoc.EditValue
            BE.Nombre_Comercial = txtNombreComercial.EditValue
            BE.Direccion = txtDireccion.EditValue
            BE.Direccion_entrega = txtDireccionEntrega.EditValue
            BE.Flag_Extranjero = rgExtranjero.EditValue
            ' The country code is kept only for a foreigner ("S"); otherwise 0 is saved.
            BE.Codigo_Pais = If(rgExtranjero.EditValue = "S", Val(busPais.Codigo), 0)
            BE.Flag_Multiple = chProveedoresVarios.EditValue
            BE.Flag_Cliente_Proveedor = chClienteProveedor.EditValue
            BE.Codigo_Estado = chActivo.EditValue
            BE.EMail1 = txtEmail.EditValue
            BE.Telefono = txtTelefono.EditValue
            BE.Movil = txtCelular.EditValue
            BE.centro_costo = Val(cboCentroCosto.Codigo)
            BE.IdAuditoria = IdAuditoria
            ' The birthday is written only with a month and a day above 0, each padded to two
            ' digits. Day 5 and month 3 give "05", "03" and Cumpleanio "0503". Otherwise BE keeps
            ' its earlier values.
            If cbMes.EditValue IsNot Nothing AndAlso Val(CStr(txtDia.EditValue)) > 0 Then
                BE.Cumpleanio_dia = Val(CStr(txtDia.EditValue)).ToString("00")
                BE.Cumpleanio_mes = CInt(cbMes.EditValue).ToString("00")
                BE.Cumpleanio = BE.Cumpleanio_dia & BE.Cumpleanio_mes
            End If
            ' The contact list is replaced by one contact with sequence 1, built from the phone,
            ' email and contact fields.
            BE.Contactos = New List(Of Persona_BE.ContactoBE) From {New Persona_BE.ContactoBE With {.Secuencia = 1, .Telefono = txtTelefono.EditValue,
                .Celular = txtCelular.EditValue, .Email1 = txtEmail.EditValue, .Telefono2 = txtFax.EditValue, .Ciudad = txtCiudad.EditValue,
                .Contacto = txtContacto.EditValue, .Codigo_Estado = chActivo.EditValue}}
            ' Without a chosen vendor, BE.ClienteVendedores is left as it was.
            If Val(cboVendedores.Codigo) > 0 Then
                BE.ClienteVendedores = New List(Of Persona_BE.clienteVendedoresBE) From {New Persona_BE.clienteVendedoresBE With {.IdVendedor = cboVendedores.Codigo}}
            End If
            ' The channel list is sent only when a channel above 0 is chosen.
            If Val(cboClienteCanalCliente.Codigo) > 0 Then
                BE.CanalVenta = New List(Of Persona_BE.ClienteCanalVenta) From {New Persona_BE.ClienteCanalVenta With {.Idcanal = Val(cboClienteCanalCliente.Codigo),
                    .Idlista = Val(cboListaPrecios.Codigo), .Idprecio = Val(cboTipoPrecio.Codigo)}}
            End If

            If _Id_Registro > 0 Then
                ' Tag becomes "1" only after a successful save, just before the form closes.
                If Persona_BL.Actualiza(BE, 1) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Cliente: " & BE.Persona, "Ok", My.Resources.ok)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.problema)
                End If
            Else
                ' Nuevo returns the new person id, and only a value above 0 counts as saved.
                _Id_Registro = Persona_BL.Nuevo(BE, 1)
                If _Id_Registro > 0 Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Cliente: " & BE.Persona, "Ok", My.Resources.ok)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>0 when the document number is free (or is this customer's); otherwise the number is refused.</summary>
    Private Function Buscar_Nro_Doc() As Integer
        ' Accepts without checking while lookups are off or the type or number is empty.
        If Not Buscar_NroDoc OrElse cbTipoDoc.EditValue = Nothing OrElse CStr(txtNroDoc.EditValue) = "" Then Return 0
        ' Type "01" numbers must pass Verifica_RUC, and a failure returns 1.
        If cbTipoDoc.EditValue = "01" AndAlso Not Persona_BL.Verifica_RUC(txtNroDoc.EditValue) Then
            AlertControl1.Show(Me, "Error", "El Nro. R.U.C no es valido", "error", My.Resources.problema)
            Return 1
        End If
        Dim iId = Persona_BL.Obtener_IdPersona(0, "", cbTipoDoc.EditValue, txtNroDoc.EditValue)
        ' A match on this same record is accepted. A match on another person is reused or refused
        ' below.
        If iId > 0 AndAlso iId <> _Id_Registro Then
            If Persona_BL.Contar_Registro(iId, 1) = 0 Then
                ' A person already known (e.g. as a supplier) becomes this customer.
                _Id_Registro = iId
                HD_ClienteEdit_Load(Me, EventArgs.Empty)
                Return 0
            End If
            ' When the count for the matching id is not 0, the number is refused with result 4.
            AlertControl1.Show(Me, "Error", "El Nro. Identidad ya existe", "error", My.Resources.problema)
            Return 4
        End If
        Return 0
    End Function

    Private Sub Cargar_Tipo_Persona()
        Dim natural = (Flag_PNatural = "S")
        btnPerNatural.Checked = natural
        btnPerJuridica.Checked = Not natural
        ' The selected type's button is highlighted and the other is reset.
        If natural Then cmdPerNatural.BackColor = Color.LightYellow Else cmdPerNatural.ResetBackColor()
        If natural Then cmdPerJuridica.ResetBackColor() Else cmdPerJuridica.BackColor = Color.LightYellow
        lbApePaterno.Visible = natural : txtApePaterno.Visible = natural
        lbApeMaterno.Visible = natural : txtApeMaterno.Visible = natural
        lbNombre.Visible = natural : txtNombre.Visible = natural
        lbRazonSocial.Visible = Not natural : txtRazonSocial.Visible = Not natural
    End Sub

    Private Sub btnPerJuridica_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerJuridica.CheckedChanged
        Dim nuevo = If(btnPerJuridica.Checked, "N", "S")
        ' Cargar_Tipo_Persona sets btnPerJuridica.Checked, which raises this event again. When the
        ' flag already matches, the event returns here and does not reapply.
        If nuevo = Flag_PNatural Then Exit Sub
        Flag_PNatural = nuevo
        Cargar_Tipo_Persona()
    End Sub

    ' The panel's Per. Juridica / Per. Natural buttons switch the bar's check (ClienteEdit's cmdPerJuridica_Click / cmdPerNatural_Click).
    Private Sub cmdPerJuridica_Click(sender As Object, e As EventArgs) Handles cmdPerJuridica.Click
        btnPerJuridica.Checked = True
    End Sub

    Private Sub cmdPerNatural_Click(sender As Object, e As EventArgs) Handles cmdPerNatural.Click
        btnPerJuridica.Checked = False
    End Sub

    Private Sub btnBuscarRuc_Click(sender As Object, e As EventArgs) Handles btnBuscarRuc.Click
        Try
            ' Only 11-character numbers are searched. Other lengths are refused before any
            ' request.
            If CStr(txtNroDoc.EditValue).Length <> 11 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un documento Válido.", "", My.Resources.problema)
                Exit Sub
            End If
            Dim oResult As Hashtable = Util.buscarRucSunat(txtNroDoc.EditValue)
            ' A number starting with "20" is filled as a legal entity. Any other number is filled
            ' as a natural person's surnames and names.
            If CStr(txtNroDoc.EditValue).StartsWith("20") Then
                Flag_PNatural = "N"
                txtRazonSocial.EditValue = oResult("razon_social")
            Else
                Flag_PNatural = "S"
                txtApePaterno.EditValue = oResult("apellido_paterno")
                txtApeMaterno.EditValue = oResult("apellido_materno")
                txtNombre.EditValue = oResult("nombres")
            End If
            ' Applied after the flag changes, so the filled name fields are the visible ones.
            Cargar_Tipo_Persona()
            txtNombreComercial.EditValue = oResult("nombre_comercial")
            txtDireccion.EditValue = oResult("direccion")
            txtTelefono.EditValue = oResult("telefono")
        Catch ex As Exception
            ' Every failure here, including a missing result key, shows the same connectivity
            ' message.
            AlertControl1.Show(Me, "Denegado", "Verifique si tiene acceso a Internet ó intente mas tarde.", "", My.Resources.problema)
        End Try
    End Sub

    Private Sub txtNroDoc_LostFocus(sender As Object, e As EventArgs) Handles txtNroDoc.LostFocus
        ' The result is not used here, since Buscar_Nro_Doc shows its own alerts. The same check
        ' runs again on save.
        Buscar_Nro_Doc()
    End Sub

    ' Names take letters, digits, spaces and , - . _ & / only, as in ClienteEdit.
    Private Sub Nombres_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRazonSocial.KeyPress, txtNombreComercial.KeyPress, txtNombre.KeyPress, txtApeMaterno.KeyPress, txtApePaterno.KeyPress
        ' Setting Handled drops any other key, while control keys such as Backspace still pass.
        e.Handled = Not (Char.IsLetterOrDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse ",-._&/ ".Contains(e.KeyChar))
    End Sub
End Class
