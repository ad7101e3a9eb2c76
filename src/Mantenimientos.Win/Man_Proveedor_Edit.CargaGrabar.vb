' Loads a supplier record into this edit form and saves it back through the business layer. Inicio
' fills the lookup lists and then does one of two things: it loads an existing person with its
' contacts and bank accounts, or it prepares empty tables for a new one. Either way, both
' DataTables end up bound to their grids. Grabar commits pending grid edits, validates the header
' fields and bank rows, and copies the form into the shared BE entity along with its supplier,
' contact and account lists. It then calls Actualiza or Nuevo. BE, IdAuditoria, TB_Cont and
' TB_CtaBco are filled by Inicio and read by Grabar, so Inicio must run first.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Configuration

Partial Public Class Man_Proveedor_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' Buscar_NroDoc stays False while the controls are being filled and is set to True
            ' only at the end of this method.
            Buscar_NroDoc = False
            cbTipoDoc.Properties.DataSource = Tipo_Identidad_BL.Lista_CB()
            ' Default document type for new records; the edit path overwrites it with the stored
            ' type below.
            cbTipoDoc.EditValue = "01" 'D.N.I.
            busPais.Filtro = "tipo_ubigeo=0"
            cb_Banco.DataSource = Caja_Banco_BL.Lista_CB("codigo_banco<>'000'")
            cb_Moneda.DataSource = Varios_BL.Lista_CB_Monedas("")
            cbTipoCuenta.DataSource = General_BL.Lista_CB_Tipo_Cuenta()
            personaliza()
            If Foco_contactos Then XtraTabControl1.SelectedTabPage = XtraTabPage2

            ' A positive _Id_Registro means an existing record is being edited; zero or less takes
            ' the new-record path.
            If _Id_Registro > 0 Then ' modificacion
                BE = Persona_BL.Obtener(_Id_Registro)
                ' IdAuditoria is kept in a field so that Grabar can write it back into BE
                ' unchanged.
                IdAuditoria = BE.IdAuditoria
                Flag_PNatural = BE.Flag_PNatural
                ' "S" marks a natural person and any other value a legal entity; both buttons are
                ' set explicitly so exactly one is checked.
                If Flag_PNatural = "S" Then
                    btnPerNatural.Checked = True
                    btnPerJuridica.Checked = False
                Else
                    btnPerNatural.Checked = False
                    btnPerJuridica.Checked = True
                End If
                cbTipoDoc.EditValue = BE.Tipo_Identidad

                txtNroDoc.EditValue = BE.Numero_Identidad
                chProveedoresVarios.EditValue = BE.Flag_Multiple

                txtApePaterno.EditValue = BE.Apellido_Paterno
                txtApeMaterno.EditValue = BE.Apellido_Materno
                txtNombre.EditValue = BE.Nombres
                txtRazonSocial.EditValue = BE.Persona

                rgExtranjero.EditValue = BE.Flag_Extranjero
                busPais.Codigo = BE.Codigo_Pais

                txtDireccion.EditValue = BE.Direccion
                chActivo.EditValue = BE.Codigo_Estado

                txtNombreComercial.EditValue = BE.Nombre_Comercial
                cboFormaPago.Codigo = BE.Codigo_forpag
                txtMiniCodigo.EditValue = BE.Minicodigo
                rgCalificacion.EditValue = BE.Idcalificacion
                rgFrecuencia.EditValue = BE.Flag_frecuencia

                ' The edit path passes "N" as the last argument, while the new path passes "S"
                ' with id 0 to get empty tables with the right columns.
                TB_Cont = Persona_BL.Listar_Todos_Contactos(_Id_Registro, "", "N")
                TB_CtaBco = Persona_BL.Listar_Todos_Cuentas_Bancos(_Id_Registro, "")

                ' The RUC search button is offered only when creating a record, not when editing
                ' one.
                btnBuscarRuc.Visible = False
            Else
                btnBuscarRuc.Visible = True
                TB_Cont = Persona_BL.Listar_Todos_Contactos(0, "", "S")
                TB_CtaBco = Persona_BL.Listar_Todos_Cuentas_Bancos(0, "")
                ' When the form is opened for natural persons only, the legal-entity option is
                ' hidden so the type cannot be switched.
                If _Persona_Natural Then
                    btnPerNatural.Checked = True
                    btnPerJuridica.Checked = False
                    btnPerJuridica.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If
            End If

            ' Binding happens after both branches, so the grids always receive the tables chosen
            ' above.
            GridControl1.DataSource = TB_Cont
            GridView1.BestFitColumns()
            gcBancos.DataSource = TB_CtaBco
            gvBancos.BestFitColumns()
            ' Runs after the person-type buttons are set, so it sees the final natural/legal
            ' choice.
            Cargar_Tipo_Persona()
            Buscar_NroDoc = True
            ' The document number allows 13 characters for one system credential and 11 for all
            ' others.
            If General.CredencialSistema = General.eCredencial.RalsaBex Then
                txtNroDoc.Properties.MaxLength = 13
            Else
                txtNroDoc.Properties.MaxLength = 11
            End If
            ' For one specific value of the "empresa" app setting, the document labels are
            ' relabelled as identity fields.
            If ConfigurationManager.AppSettings("empresa") = "DRABERO" Then
                lblTipoDoc.Text = "Tipo Ident."
                lblNroDoc.Text = "No. Ident."
            End If
        Catch ex As Exception
            ' Any load failure is shown as an alert carrying the exception message; the form stays
            ' open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Grabar()
        Try
            ' Commits any cell still being edited in both grids into TB_Cont and TB_CtaBco, so
            ' validation and copying see the latest values.
            GridView1.UpdateCurrentRow()
            gvBancos.UpdateCurrentRow()
            If cbTipoDoc.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "No ha elegido el Tipo de Documento", "error", My.Resources.problema)
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                cbTipoDoc.Focus()
                Exit Sub
            End If

            ' If neither button is checked, Flag_PNatural keeps the value it had from Inicio.
            If btnPerNatural.Checked Then
                Flag_PNatural = "S"
            ElseIf btnPerJuridica.Checked Then
                Flag_PNatural = "N"
            End If

            ' For a natural person the business name is rebuilt from the cleaned surnames and name
            ' joined by spaces. For example, cleaned values "PEREZ", "GOMEZ" and "ANA" give "PEREZ
            ' GOMEZ ANA".
            If Flag_PNatural = "S" Then
                Dim razon As String = limpiarCadenaNombreFichero(txtApePaterno.EditValue, "") & " " & limpiarCadenaNombreFichero(txtApeMaterno.EditValue, "") & " " & limpiarCadenaNombreFichero(txtNombre.EditValue, "")
                txtRazonSocial.EditValue = razon
            Else
                ' Business name and address are required only for legal entities.
                If txtRazonSocial.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Razon Social", "error", My.Resources.problema)
                    XtraTabControl1.SelectedTabPage = XtraTabPage1
                    txtRazonSocial.Focus()
                    Exit Sub
                End If
                If txtDireccion.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Direccion", "error", My.Resources.problema)
                    XtraTabControl1.SelectedTabPage = XtraTabPage1
                    txtDireccion.Focus()
                    Exit Sub
                End If
            End If

            ' A foreign supplier must have a non-zero country code.
            If rgExtranjero.EditValue = "S" Then
                If busPais.Codigo = 0 Then
                    AlertControl1.Show(Me, "Error", "Debe Ingresar Pais", "error", My.Resources.problema)
                    XtraTabControl1.SelectedTabPage = XtraTabPage1
                    busPais.Focus()
                    Exit Sub
                End If
            End If

            ' Only one "various suppliers" record may exist. Editing record 15 while the lookup
            ' returns 15 passes, but a lookup returning 8 blocks the save.
            If chProveedoresVarios.EditValue = "S" Then
                Dim id As Integer = Persona_BL.Obtener_IdPersona(2, "S", "", "")
                If id > 0 And id <> _Id_Registro Then
                    AlertControl1.Show(Me, "Error", "Solo puede Existir un Proveedor Varios", "error", My.Resources.problema)
                    XtraTabControl1.SelectedTabPage = XtraTabPage1
                    chProveedoresVarios.Focus()
                    Exit Sub
                End If
            End If
            ' Deleted rows are skipped because their field values cannot be read. Every other row
            ' needs a bank, account number and account type.
            For Each drDet As DataRow In TB_CtaBco.Rows
                If drDet.RowState <> DataRowState.Deleted Then
                    ' IsDBNull is tested before Trim, since converting DBNull to a string for Trim
                    ' would throw instead of showing the message.
                    If IsDBNull(drDet("codigo_banco")) Then
                        AlertControl1.Show(Me, "Error", "Elija el Banco", "error", My.Resources.problema)
                        XtraTabControl1.SelectedTabPage = XtraTabPage3
                        Exit Sub
                    End If
                    If Trim(drDet("codigo_banco")) = "" Then
                        AlertControl1.Show(Me, "Error", "Elija el Banco", "error", My.Resources.problema)
                        XtraTabControl1.SelectedTabPage = XtraTabPage3
                        Exit Sub
                    End If
                    If IsDBNull(drDet("numero_cuenta")) Then
                        AlertControl1.Show(Me, "Error", "Ingrese el Nº Cuenta", "error", My.Resources.problema)
                        XtraTabControl1.SelectedTabPage = XtraTabPage3
                        Exit Sub
                    End If
                    If Trim(drDet("numero_cuenta")) = "" Then
                        AlertControl1.Show(Me, "Error", "Ingrese el Nº Cuenta", "error", My.Resources.problema)
                        XtraTabControl1.SelectedTabPage = XtraTabPage3
                        Exit Sub
                    End If
                    If IsDBNull(drDet("tipo_cuenta")) Then
                        AlertControl1.Show(Me, "Error", "Elija el Tipo de Cuenta", "error", My.Resources.problema)
                        XtraTabControl1.SelectedTabPage = XtraTabPage3
                        Exit Sub
                    End If
                    If Trim(drDet("tipo_cuenta")) = "" Then
                        AlertControl1.Show(Me, "Error", "Elija el Tipo de Cuenta", "error", My.Resources.problema)
                        XtraTabControl1.SelectedTabPage = XtraTabPage3
                        Exit Sub
                    End If
                End If
            Next

            ' The validated form values are copied into BE; unused contact fields such as
            ' Abreviado, Telefono2 and Movil are stored as empty strings.
            BE.IdPersona = _Id_Registro
            BE.Persona = txtRazonSocial.EditValue
            BE.Abreviado = ""
            BE.Apellido_Paterno = limpiarCadenaNombreFichero(txtApePaterno.EditValue, "")
            BE.Apellido_Materno = limpiarCadenaNombreFichero(txtApeMaterno.EditValue, "")
            BE.Nombres = limpiarCadenaNombreFichero(txtNombre.EditValue, "")
            BE.Flag_PNatural = Flag_PNatural
            BE.Codigo_forpag = cboFormaPago.Codigo
            BE.Minicodigo = txtMiniCodigo.EditValue
            If cbTipoDoc.EditValue = Nothing Then BE.Tipo_Identidad = "" Else BE.Tipo_Identidad = cbTipoDoc.EditValue
            If txtNroDoc.EditValue = Nothing Then BE.Numero_Identidad = "" Else BE.Numero_Identidad = txtNroDoc.EditValue
            ' Line breaks are stripped from the stored address, while Direccion_Entrega below
            ' takes the raw editor value.
            BE.Direccion = Replace(txtDireccion.EditValue, vbNewLine, "")
            BE.Telefono2 = ""
            BE.Movil = ""
            BE.Flag_Extranjero = rgExtranjero.EditValue
            ' A country code is kept only for foreign suppliers; otherwise it is saved as 0.
            If rgExtranjero.EditValue = "S" Then
                If busPais.Codigo = Nothing Then
                    BE.Codigo_Pais = 0
                Else
                    BE.Codigo_Pais = busPais.Codigo
                End If
            Else
                BE.Codigo_Pais = 0
            End If
            BE.Referencia = ""
            BE.Pagina_WEB = ""
            BE.EMail1 = ""
            BE.EMail2 = ""
            BE.Flag_Multiple = chProveedoresVarios.EditValue
            ' Every save resets Flag_Enviado to "N".
            BE.Flag_Enviado = "N"
            BE.Codigo_Estado = chActivo.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Nombre_Comercial = txtNombreComercial.EditValue
            BE.Idcalificacion = rgCalificacion.EditValue
            BE.Flag_frecuencia = rgFrecuencia.EditValue

            ' Campos de Proveedor
            Dim listaProv As New List(Of Persona_BE.ProveedorBE)
            ' Exactly one supplier sub-record is sent, with the agent, good-taxpayer and workshop
            ' flags all set to "N".
            Dim proveedor As New Persona_BE.ProveedorBE
            proveedor.Direccion_Entrega = txtDireccion.EditValue
            proveedor.Flag_Agente_Retencion = "N"
            proveedor.Flag_Buen_Contribuyente = "N"
            proveedor.Flag_Taller = "N"
            listaProv.Add(proveedor)
            BE.Proveedores = listaProv

            ' Grabamos los Datos de contactos en la BE
            TB_Cont.AcceptChanges()
            ' AcceptChanges above drops rows deleted in the grid, so this loop sees only live
            ' contacts. Secuencia renumbers them 1, 2, 3… in current row order.
            Dim Secuencia As Integer = 0
            Dim listaContacto As New List(Of Persona_BE.ContactoBE)
            For Each DR As DataRow In TB_Cont.Rows
                Dim contacto As New Persona_BE.ContactoBE

                Secuencia += 1
                contacto.Secuencia = Secuencia
                contacto.Contacto = DR("contacto")
                contacto.Email1 = DR("email1")
                contacto.Email2 = DR("email2")
                contacto.Codigo_Estado = DR("codigo_estado")
                contacto.Telefono = DR("telefono")
                contacto.Celular = DR("celular")
                contacto.Telefono2 = DR("telefono2")
                contacto.Direccion = DR("direccion")
                contacto.Cargo = DR("cargo")
                contacto.Nextel = DR("nextel")
                contacto.Flag_Compras = DR("flag_compras")
                listaContacto.Add(contacto)
            Next
            BE.Contactos = listaContacto

            ' Same treatment for bank accounts: deleted rows are removed first, then the remaining
            ' accounts are numbered from 1.
            TB_CtaBco.AcceptChanges()
            Dim Secuencia_Banco As Integer = 0
            Dim listaCtaBanco As New List(Of Persona_BE.CuentaBancoBE)
            For Each DR As DataRow In TB_CtaBco.Rows
                Dim cuenta As New Persona_BE.CuentaBancoBE

                Secuencia_Banco += 1
                cuenta.Secuencia = Secuencia_Banco
                cuenta.Codigo_Banco = DR("codigo_banco")
                cuenta.Codigo_Moneda = DR("codigo_moneda")
                cuenta.Numero_Cuenta = DR("numero_cuenta")
                cuenta.Codigo_Estado = DR("codigo_estado")
                cuenta.Flag_Detraccion = DR("flag_detraccion")
                cuenta.Tipo_Cuenta = DR("tipo_cuenta")
                cuenta.flag_compras = DR("flag_compras")
                cuenta.flag_cts = DR("flag_cts")
                cuenta.flag_proveedores = DR("flag_proveedores")
                cuenta.cci = DR("cci")
                listaCtaBanco.Add(cuenta)
            Next
            BE.CuentasBancos = listaCtaBanco


            ' For new records, an identity number already registered under the same document type
            ' stops the save. The alert shows the existing supplier's name.
            If Id_Registro = 0 Then
                Dim id As Integer = Persona_BL.Obtener_IdPersona(0, "", cbTipoDoc.EditValue, txtNroDoc.EditValue)
                If id > 0 Then
                    Dim beP As New Persona_BE
                    beP = Persona_BL.Obtener(id)
                    AlertControl1.Show(Me, "Denegado", "El " & cbTipoDoc.Text & " se encuentra registrado con el Proveedor:" & beP.Persona.Trim, "Ok", My.Resources.problema)
                    Exit Sub
                End If
            End If

            ' Existing records go to Actualiza and new ones to Nuevo, both given 2 as the second
            ' argument.
            If _Id_Registro > 0 Then
                If Persona_BL.Actualiza(BE, 2) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Proveedor: " & BE.Persona, "Ok", My.Resources.ok)
                    ' Tag is set to 1 before closing so the caller can tell that the save
                    ' succeeded.
                    Me.Tag = 1
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            Else
                ' Nuevo returns the new id; zero or less is treated as a failed insert.
                Dim Codigo As Integer = Persona_BL.Nuevo(BE, 2)
                If Codigo > 0 Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Proveedor: " & BE.Persona, "Ok", My.Resources.ok)
                    ' The new id is kept in _Id_Registro so it is still readable after the form
                    ' closes.
                    _Id_Registro = Codigo
                    Me.Tag = 1
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Failures during validation or saving are reported in an alert, and the form is left
            ' open with the user's data intact.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
