' Validates the client edit form and saves it as one person record through Persona_BL. Grabar
' checks the editors in a fixed order and stops at the first failure, showing an alert and
' focusing the control at fault. It then copies the form into the fields of BE, together with a
' single contact, an optional vendor and an optional sales channel. When _Id_Registro is above
' zero the record is updated; otherwise it is inserted and the new id is kept in Id_Registro. On
' success the form sets its Tag to "1" and closes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Partial Public Class Man_Cliente_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Registrar el item
    ''' </summary>
    Public Sub Grabar()

        ' Each check below ends the save with Exit Sub and leaves the form open, so a rejected
        ' save stores nothing; any exception falls to the Catch at the end.
        Try
            ' Only a new record (id 0) runs Buscar_Nro_Doc. A nonzero result stops the save and
            ' resets the Buscar_NroDoc flag, while a zero result leaves the flag True.
            If _Id_Registro = 0 Then
                Buscar_NroDoc = True
                iValor = Buscar_Nro_Doc()
                If iValor <> 0 Then
                    Buscar_NroDoc = False
                    Exit Sub
                End If
            End If

            ' The document type is required for both kinds of person and is checked before any
            ' name or address field.
            If cbTipoDoc.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "No ha elegido el Tipo de Documento", "error", My.Resources.problema)
                cbTipoDoc.Focus()
                Exit Sub
            End If

            ' If neither option button is checked, Flag_PNatural keeps whatever value it held
            ' before this call.
            If btnPerNatural.Checked = True Then
                Flag_PNatural = "S"
            ElseIf btnPerJuridica.Checked = True Then
                Flag_PNatural = "N"
            End If

            ' A natural person needs a name, both surnames and a district; a company needs a
            ' business name and an address. Checks run in this order and only the first failure is
            ' reported.
            If btnPerNatural.Checked = True Then
                If txtNombre.EditValue = "" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nombre Valido.", "", My.Resources.problema)
                    txtNombre.Focus()
                    Exit Sub
                End If
                If txtApePaterno.EditValue = "" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Apellido Paterno Valido.", "", My.Resources.problema)
                    txtApePaterno.Focus()
                    Exit Sub
                End If
                If txtApeMaterno.EditValue = "" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Apellido Materno Valido.", "", My.Resources.problema)
                    txtApeMaterno.Focus()
                    Exit Sub
                ElseIf busDistrito.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Distrito", "", My.Resources.problema)
                    busDistrito.Focus()
                    Exit Sub
                End If
            Else
                If txtRazonSocial.EditValue = "" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar una Razón Social valida.", "", My.Resources.problema)
                    txtRazonSocial.Focus()
                    Exit Sub
                ElseIf txtDireccion.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Dirección", "error", My.Resources.problema)
                    txtDireccion.Focus()
                    Exit Sub
                End If
            End If

            'inicializar Email1 para que no me joda con TD quitando Email a todos
            BE.EMail1 = ""
            ' "S" makes a valid email mandatory. "N" clears the text and leaves the editor empty.
            If chkNoMailing.EditValue = "S" Then
                If ValidaEmailDni(1, txtEmail.EditValue) = False Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Email Valido.", "error", My.Resources.problema)
                    txtEmail.Focus()
                    Exit Sub
                Else
                    BE.EMail1 = txtEmail.Text
                End If
            ElseIf chkNoMailing.EditValue = "N" Then
                txtEmail.Text = ""
                txtEmail.EditValue = ""
            End If

            ' With "S" a birth date is mandatory; with "N" the date editor is emptied so that no
            ' date is saved.
            If chkNoCumple.EditValue = "S" Then
                If deFechaNacimiento.EditValue = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un Fecha de cumpleaños.", "error", My.Resources.problema)
                    deFechaNacimiento.Focus()
                    Exit Sub
                End If
            ElseIf chkNoCumple.EditValue = "N" Then
                deFechaNacimiento.EditValue = Nothing
            End If

            Dim fecha_hoy As Date = Date.Today
            ' Only calendar years are compared: a year difference of 14 is rejected, and 15 passes
            ' even if the birthday has not yet come this year.
            If fecha_hoy.Year - deFechaNacimiento.DateTime.Year < 15 Then
                AlertControl1.Show(Me, "Error", "El cliente debe ser mayor a 14 años", "error", My.Resources.problema)
                deFechaNacimiento.Focus()
                Exit Sub
            End If

            ' Sex is required of a natural person; a company, like its birthday, has none.
            If Flag_PNatural = "S" And rgSexo.EditValue = "" Then
                AlertControl1.Show(Me, "Error", "Ingrese Sexo", "error", My.Resources.problema)
                rgSexo.Focus()
                Exit Sub
            End If

            If Flag_PNatural = "S" Then
                ' For a natural person the business name is rebuilt from the trimmed parts,
                ' surnames first: paternal A, maternal B and name C give "A B C". This is the
                ' value stored as Persona below.
                txtRazonSocial.EditValue = Trim(txtApePaterno.EditValue) & " " & Trim(txtApeMaterno.EditValue) & " " & Trim(txtNombre.EditValue)
            End If

            If chProveedoresVarios.EditValue = "S" Then

                ' Only one client may carry the multiple flag. An existing id other than the one
                ' being edited blocks the save, while re-saving that same client passes.
                Dim tCliente_Varios As Integer = Persona_BL.Obtener_IdPersona(1, "S", "", "")
                If tCliente_Varios > 0 And tCliente_Varios <> _Id_Registro Then
                    AlertControl1.Show(Me, "Error", "Solo puede Existir un Cliente Varios", "error", My.Resources.problema)
                    chProveedoresVarios.Focus()
                    Exit Sub
                End If
            End If

            ' From here every check has passed except the birthday day and month, which are
            ' validated after the record is filled.
            BE.IdPersona = _Id_Registro
            BE.Persona = txtRazonSocial.EditValue
            BE.Abreviado = ""
            BE.Apellido_Paterno = Trim(txtApePaterno.EditValue)
            BE.Apellido_Materno = Trim(txtApeMaterno.EditValue)
            BE.Nombres = Trim(txtNombre.EditValue)
            BE.Flag_PNatural = Flag_PNatural
            BE.flag_mailing = chkNoMailing.EditValue
            BE.flag_fecha_nac = chkNoCumple.EditValue
            BE.fecha_nac = deFechaNacimiento.EditValue
            BE.Sexo = rgSexo.EditValue
            ' This replaces the EMail1 set above. When mailing is "N", the editor was just cleared,
            ' so an empty email is what gets stored.
            BE.EMail1 = txtEmail.EditValue
            ' A DBNull mobile value is stored as an empty string rather than passed through.
            BE.Movil = IIf(IsDBNull(txtCelular.EditValue), "", txtCelular.EditValue)
            ' The phone and city are the person's too (persona.telefono, ciudad), not only its contact's.
            BE.Telefono = txtTelefono.EditValue
            BE.ciudad = txtCiudad.EditValue
            'Campos del contacto
            Dim Contacto As New Persona_BE.ContactoBE
            Dim ListaContactos As New List(Of Persona_BE.ContactoBE)
            Contacto.Telefono = txtTelefono.EditValue
            Contacto.Celular = txtCelular.EditValue
            Contacto.Email1 = txtEmail.EditValue
            Contacto.Telefono2 = txtFax.EditValue
            Contacto.Ciudad = txtCiudad.EditValue
            Contacto.Contacto = txtContacto.EditValue
            Contacto.Codigo_Estado = chActivo.EditValue
            Contacto.Secuencia = 1
            ListaContactos.Add(Contacto)
            BE.Contactos = ListaContactos


            ' A vendor list is attached only when a vendor code is chosen and is not "0";
            ' otherwise ClienteVendedores keeps any value it already had.
            If (cboVendedores.Codigo <> Nothing And cboVendedores.Codigo <> "0") Then
                Dim VendedoresCliente As New Persona_BE.clienteVendedoresBE
                Dim ListaVCliente As New List(Of Persona_BE.clienteVendedoresBE)
                VendedoresCliente.IdVendedor = cboVendedores.Codigo
                ListaVCliente.Add(VendedoresCliente)
                BE.ClienteVendedores = ListaVCliente
            End If

            Dim Canalcliente As New Persona_BE.ClienteCanalVenta
            Dim ListaCanal As New List(Of Persona_BE.ClienteCanalVenta)
            ' Val turns an empty or non-numeric code into 0, which means no sales channel.
            ' Otherwise the channel, price list and price type go into a one-item list.
            If Val(cboClienteCanalCliente.Codigo) = 0 Then
                BE.CanalVenta = Nothing
            Else
                Canalcliente.Idcanal = Val(cboClienteCanalCliente.Codigo)
                Canalcliente.Idlista = Val(cboListaPrecios.Codigo)
                Canalcliente.Idprecio = Val(cboTipoPrecio.Codigo)
                ListaCanal.Add(Canalcliente)
                BE.CanalVenta = ListaCanal
            End If


            If cbTipoDoc.EditValue = Nothing Then
                BE.Tipo_Identidad = ""
            Else
                BE.Tipo_Identidad = cbTipoDoc.EditValue
            End If

            If txtNroDoc.EditValue = Nothing Then
                BE.Numero_Identidad = ""
            Else
                BE.Numero_Identidad = txtNroDoc.EditValue
            End If
            BE.Direccion = txtDireccion.EditValue
            BE.Telefono2 = ""
            BE.Flag_Extranjero = rgExtranjero.EditValue
            ' A foreign client stores the chosen country code, or Nothing when none is picked; a
            ' local client always stores country 0.
            If rgExtranjero.EditValue = "S" Then
                If busPais.Codigo = Nothing Then
                    BE.Codigo_Pais = Nothing
                Else
                    BE.Codigo_Pais = busPais.Codigo
                End If
            Else
                BE.Codigo_Pais = 0
            End If

            ' These fields have no editor on this form and are sent with fixed default values.
            BE.EMail2 = ""
            BE.idzona = "0"
            BE.idarea = "0"
            BE.idmodulo = "0"
            BE.observacion = ""
            BE.Flag_frecuencia = "N"
            BE.Direccion_entrega = ""
            BE.Flag_Multiple = chProveedoresVarios.EditValue
            BE.Flag_Enviado = "N"
            BE.Codigo_Estado = chActivo.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Nombre_Comercial = txtNombreComercial.EditValue

            BE.flag_mailing = chkNoMailing.EditValue
            BE.flag_fecha_nac = chkNoCumple.EditValue
            ' Day and month are joined as two digits each, day first: day 5 and month 3 give
            ' "0503".
            If cbMes.EditValue <> Nothing Or txtDia.EditValue <> 0 Then
                BE.Cumpleanio = Val(txtDia.EditValue).ToString("00") & Val(cbMes.EditValue).ToString("00")
            Else
                BE.Cumpleanio = ""
            End If
            '* Validando Cumpleaños 
            If txtDia.EditValue > 31 Then
                BE.Cumpleanio = ""
                AlertControl1.Show(Me, "Denegado", "El dia del cumpleaños es incorrecto.", "", My.Resources.problema)
                Exit Sub
            Else
                If (txtDia.EditValue > 29 And Val(cbMes.EditValue) = 2) Then
                    BE.Cumpleanio = ""
                    AlertControl1.Show(Me, "Denegado", "El dia del cumpleaños es incorrecto.", "", My.Resources.problema)
                    Exit Sub
                End If
                If (txtDia.EditValue > 30 And Val(cbMes.EditValue) = 4) Then
                    BE.Cumpleanio = ""
                    AlertControl1.Show(Me, "Denegado", "El dia del cumpleaños es incorrecto.", "", My.Resources.problema)
                    Exit Sub
                End If
                If (txtDia.EditValue > 30 And Val(cbMes.EditValue) = 6) Then
                    BE.Cumpleanio = ""
                    AlertControl1.Show(Me, "Denegado", "El dia del cumpleaños es incorrecto.", "", My.Resources.problema)
                    Exit Sub
                End If
                If (txtDia.EditValue > 30 And Val(cbMes.EditValue) = 9) Then
                    BE.Cumpleanio = ""
                    AlertControl1.Show(Me, "Denegado", "El dia del cumpleaños es incorrecto.", "", My.Resources.problema)
                    Exit Sub
                End If
                If (txtDia.EditValue > 30 And Val(cbMes.EditValue) = 11) Then
                    BE.Cumpleanio = ""
                    AlertControl1.Show(Me, "Denegado", "El dia del cumpleaños es incorrecto.", "", My.Resources.problema)
                    Exit Sub
                End If
            End If
            'Caso de Fecha_nacimiento tipo Date
            If deFechaNacimiento.EditValue <> Nothing Then
                BE.Cumpleanio = String.Format("{0:00}", deFechaNacimiento.DateTime.Day) & String.Format("{0:00}", deFechaNacimiento.DateTime.Month)
            End If

            ' The location code comes from the most specific lookup filled in, district before
            ' city before country. It is read from column codigo_ubigeo_real in the first row of
            ' that lookup's Tabla.
            If busDistrito.Codigo <> Nothing Then
                BE.Ubigeo = busDistrito.Tabla.Rows(0).Item("codigo_ubigeo_real")
            Else
                If busCiudad.Codigo <> Nothing Then
                    BE.Ubigeo = busCiudad.Tabla.Rows(0).Item("codigo_ubigeo_real")
                Else
                    BE.Ubigeo = busPais.Tabla.Rows(0).Item("codigo_ubigeo_real")
                End If
            End If

            'Actualiza datos
            If _Id_Registro > 0 Then
                If Persona_BL.Actualiza(BE, 1) = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el CLiente: " + BE.Persona, "Ok", My.Resources.ok)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim id_persona As Integer = Persona_BL.Nuevo(BE, 1)
                If id_persona > 0 Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Cliente: " + BE.Persona, "Ok", My.Resources.ok)
                    Id_Registro = id_persona
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Any exception is reported with a generic support message and the exception text as
            ' the alert's extra text, and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
