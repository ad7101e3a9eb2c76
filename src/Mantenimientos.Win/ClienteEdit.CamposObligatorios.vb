' Checks the client edit form's required fields before a save and returns True only when every
' check passes. The checks run in a fixed order, and the first one that fails shows an alert
' through AlertControl1, moves focus to the offending control and returns False. Along the way it
' also writes form state: it sets Flag_PNatural from the person-type option, fills txtRazonSocial
' from the name fields for a natural person, and clears the birth date when chkNoCumple is "N".
' One call into Persona_BL, compared against _Id_Registro, keeps the "Varios" flag on a single
' record.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function CamposObligatorios() As Boolean
        ' The result starts as False, so every Exit Function below reports failure; only the
        ' assignment at the very end turns it True.
        CamposObligatorios = False
        ' Holds the person id returned by the "Varios" lookup further down.
        Dim valor As Integer

        ' The document type is checked before anything else, so a missing type is reported even
        ' when the number is also empty.
        If Me.cbTipoDoc.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "No ha elegido el Tipo de Documento", "", My.Resources.problema)
            cbTipoDoc.Focus()
            Exit Function
        ElseIf btnPerNatural.Checked = True Then
            ' Flag_PNatural is read again below to choose between the name checks and the
            ' company-name check. If neither option is checked, it keeps whatever value it held
            ' before this call.
            Flag_PNatural = "S"
            If txtNroDoc.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingrear el número de documento.", "", My.Resources.problema)
                txtNroDoc.Focus()
                Exit Function
            End If
        ElseIf btnPerJuridica.Checked = True Then
            Flag_PNatural = "N"
            If txtNroDoc.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingrear el número de documento.", "", My.Resources.problema)
                txtNroDoc.Focus()
                Exit Function
            End If
            ' Or evaluates both sides, and together they reject any length other than exactly 11.
            ' A 10-character entry fails the second test, and a 12-character one fails the first.
            If txtNroDoc.EditValue.ToString().Length > 11 Or txtNroDoc.EditValue.ToString().Length < 11 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingrear el número válido.", "", My.Resources.problema)
                txtNroDoc.Focus()
                Exit Function
            End If
        End If
        If Flag_PNatural = "S" Then
            If txtApePaterno.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Apellido Paterno", "", My.Resources.problema)
                txtApePaterno.Focus()
                Exit Function
            ElseIf txtApeMaterno.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Apellido Materno", "", My.Resources.problema)
                txtApeMaterno.Focus()
                Exit Function
            ElseIf txtNombre.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Nombre", "", My.Resources.problema)
                txtNombre.Focus()
                Exit Function
            End If
            ' For a natural person the company-name field is overwritten with the surnames and
            ' first name joined by single spaces. Surnames "P" and "M" with name "N" give "P M N",
            ' so a value typed there by the user does not survive.
            Me.txtRazonSocial.EditValue = Me.txtApePaterno.EditValue & " " & Me.txtApeMaterno.EditValue & " " & Me.txtNombre.EditValue
        End If

        If Flag_PNatural = "N" Then
            ' A company has no name parts to build from, so its company name must be typed in.
            If Me.txtRazonSocial.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Ingrese la Razon Social", "", My.Resources.problema)
                txtRazonSocial.Focus()
                Exit Function
            End If
        End If

        ' The general contact fields are checked in a single chain, so only the first empty one is
        ' reported.
        If Me.txtNombreComercial.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Nombre Comercial", "", My.Resources.problema)
            txtNombreComercial.Focus()
            Exit Function
        ElseIf Me.txtDireccion.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Ingrese la Direccion", "", My.Resources.problema)
            txtDireccion.Focus()
            Exit Function
        ElseIf Me.txtDireccionEntrega.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Direccion de Entrega", "", My.Resources.problema)
            txtDireccionEntrega.Focus()
            Exit Function
        ElseIf Me.txtCiudad.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Ciudad", "", My.Resources.problema)
            txtCiudad.Focus()
            Exit Function

        ElseIf Not ValidaEmailDni(1, CStr(txtEmail.EditValue)) Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Email Valido", "", My.Resources.problema)
            txtEmail.Focus()
            Exit Function
        ElseIf cboClienteCanalCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Canal de Negocio", "", My.Resources.problema)
            cboClienteCanalCliente.Focus()
            Exit Function
        End If

        ' Channel code 2 is the only one that also demands a vendor, and a vendor code of 0 counts
        ' as not chosen.
        If cboClienteCanalCliente.Codigo = 2 Then
            If cboVendedores.Codigo = Nothing OrElse cboVendedores.Codigo = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Vendedores", "", My.Resources.problema)
                cboVendedores.Focus()
                Exit Function
            End If
        End If

        If cboClienteCanalCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Canal de Negocio", "", My.Resources.problema)
            cboClienteCanalCliente.Focus()
            Exit Function

        ElseIf cboListaPrecios.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Lista de Precios", "", My.Resources.problema)
            cboListaPrecios.Focus()
            Exit Function
        ElseIf cboTipoPrecio.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Tipo Precio", "", My.Resources.problema)
            cboTipoPrecio.Focus()
            Exit Function

        ElseIf chProveedoresVarios.EditValue = "S" Then
            valor = TelviZo.BusinessLogic.Persona_BL.Obtener_IdPersona(1, "S", "", "")
            ' A positive id that differs from _Id_Registro means another record already carries
            ' the flag. Finding this same record, or none, lets the edit through.
            If valor > 0 And valor <> _Id_Registro Then
                AlertControl1.Show(Me, "Denegado", "Solo puede Existir un Cliente Varios", "", My.Resources.problema)
                chProveedoresVarios.Focus()
                Exit Function
            End If
        End If

        ' The location fields go from country down to district, then the standard ubigeo code and
        ' the zone, in the order a user fills them.
        If Me.cboPais.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un País", "", My.Resources.problema)
            cboPais.Focus()
            Exit Function
        ElseIf Me.cboDepartamento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Departamento", "", My.Resources.problema)
            cboDepartamento.Focus()
            Exit Function
        ElseIf Me.cboProvincia.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Provincia ", "", My.Resources.problema)
            cboProvincia.Focus()
            Exit Function
        ElseIf Me.cboDistrito.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Distrito", "", My.Resources.problema)
            cboDistrito.Focus()
            Exit Function
        ElseIf Me.txtUbigeo.EditValue = Nothing Or Me.txtUbigeo.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar datos de 'Ubigeo Estándar'", "", My.Resources.problema)
            txtUbigeo.Focus()
            Exit Function
        ElseIf Me.cbZona.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "No ha elegido la Zona.", "", My.Resources.problema)
            cbZona.Focus()
            Exit Function
        ElseIf Me.chkNoCumple.EditValue = "S" Then
            If Me.deFechaNacimiento.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Fecha de cumpleaños.", "error", My.Resources.problema)
                deFechaNacimiento.Focus()
                Exit Function
            End If
        ElseIf Me.chkNoCumple.EditValue = "N" Then
            Me.deFechaNacimiento.EditValue = Nothing
        End If

        ' Only the year parts are compared, so age is not exact: someone born in December of year
        ' Y counts as 15 from January of Y+15. This check runs whatever chkNoCumple holds. Sex is asked
        ' only of a natural person: a company, like its birthday, has none.
        If DateTime.Today.Year - deFechaNacimiento.DateTime.Year < 15 Then
            AlertControl1.Show(Me, "Error", "El cliente debe ser mayor a 14 años", "error", My.Resources.problema)
            deFechaNacimiento.Focus()
            Exit Function
        ElseIf Flag_PNatural = "S" And Me.rgSexo.EditValue = "" Then
            AlertControl1.Show(Me, "Error", "Ingrese Sexo", "error", My.Resources.problema)
            rgSexo.Focus()
            Exit Function
        End If

        ' The second address block is required only while the grid has no rows. Once a row exists,
        ' these fields are not checked at all.
        If Me.gvPrincipal.RowCount = 0 Then
            If Me.cboPais2.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un País", "", My.Resources.problema)
                cboPais2.Focus()
                Exit Function
            ElseIf Me.cboDepartamento2.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Departamento", "", My.Resources.problema)
                cboDepartamento2.Focus()
                Exit Function
            ElseIf Me.cboProvincia2.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Provincia", "", My.Resources.problema)
                cboProvincia2.Focus()
                Exit Function
            ElseIf Me.cboDistrito2.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Distrito", "", My.Resources.problema)
                cboDistrito2.Focus()
                Exit Function
            ElseIf Me.txtDireccion2.EditValue = "" Then
                AlertControl1.Show(Me, "Denegado", "Ingrese la Direccion", "", My.Resources.problema)
                txtDireccion2.Focus()
                Exit Function
            ElseIf Me.cbZona2.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "No ha elegido la Zona.", "", My.Resources.problema)
                cbZona2.Focus()
                Exit Function
            ElseIf Me.cboAgencia2.Codigo = Nothing Then
                ' The agency is required only in this second address block; the first block has no
                ' agency check.
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Agencia.", "", My.Resources.problema)
                cboAgencia2.Focus()
                Exit Function
            End If
        End If

        ' Reached only when no check above exited, which is the one path that returns True.
        CamposObligatorios = True
    End Function
End Class
