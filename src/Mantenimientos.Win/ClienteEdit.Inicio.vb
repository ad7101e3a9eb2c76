' Fills the customer edit form, on Load and again whenever Buscar_Nro_Doc adopts an existing
' person. Inicio binds the lookup lists and the branch grid, then either copies a stored person
' into the controls or sets defaults for a new one. It finishes by applying the person type and
' personaliza. Buscar_NroDoc is held False while the controls are filled and set True at the end.
' CargarUbigeo fills the location pickers one level at a time.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Inicio, which Buscar_Nro_Doc calls to reload a person found by its document number, in the
' manner of Man_Cliente_Edit.
Partial Public Class ClienteEdit

    Private Sub ClienteEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub ClienteEdit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' For a new record, focus moves to the document number with Buscar_NroDoc briefly False,
        ' and the flag is left True afterwards.
        If _Id_Registro = 0 Then
            Buscar_NroDoc = False
            txtNroDoc.Focus()
            Buscar_NroDoc = True
        End If
    End Sub

    Public Sub Inicio()
        Try
            ' Stays False for the whole load. If an exception reaches the Catch, it is never set
            ' back to True.
            Buscar_NroDoc = False
            cbTipoDoc.Properties.DataSource = Tipo_Identidad_BL.Lista_CB()
            cbZona.Properties.DataSource = Zonas_Comercial_BL.Listar_Todos("")
            cbZona2.Properties.DataSource = cbZona.Properties.DataSource
            ' A new record passes -1. The grid and Grabar share TB_Dist, and Grabar turns each of
            ' its rows into one LocalesBE.
            TB_Dist = Persona_BL.traerLocales(If(_Id_Registro > 0, _Id_Registro, -1))
            gcPrincipal.DataSource = TB_Dist
            If _Id_Registro > 0 Then
                ' BE is replaced by the stored entity. IdAuditoria is kept in its own field so
                ' that Grabar writes it back.
                BE = Persona_BL.Obtener(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                Flag_PNatural = BE.Flag_PNatural
                btnPerNatural.Checked = (Flag_PNatural = "S")
                btnPerJuridica.Checked = (Flag_PNatural <> "S")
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
                txtCelular.EditValue = BE.Movil
                txtTelefono.EditValue = BE.Telefono
                txtCiudad.EditValue = BE.ciudad
                ' The contact's name and fax are kept only on the contact that Grabar writes (the first).
                If BE.Contactos IsNot Nothing AndAlso BE.Contactos.Count > 0 Then
                    txtContacto.EditValue = BE.Contactos(0).Contacto
                    txtFax.EditValue = BE.Contactos(0).Telefono2
                End If
                chkNoCumple.EditValue = BE.flag_fecha_nac
                rgSexo.EditValue = BE.Sexo
                deFechaNacimiento.EditValue = BE.fecha_nac
                txtUbigeo.EditValue = BE.Ubigeo
                ' Only a six-character ubigeo is loaded into the pickers. The country is "167"
                ' unless Codigo_Pais is positive.
                If Len(BE.Ubigeo) = 6 Then CargarUbigeo(If(Val(BE.Codigo_Pais) > 0, CStr(BE.Codigo_Pais), "167"), BE.Ubigeo)
                txtObservacion.EditValue = BE.observacion
                cbZona.EditValue = BE.idzona
                cbArea.EditValue = BE.idarea
                cbModulo.EditValue = BE.idmodulo
                ' Channel and seller as Obtener read them with the person.
                Dim canal = If(BE.CanalVenta.FirstOrDefault(), New Persona_BE.ClienteCanalVenta)
                cboClienteCanalCliente.Codigo = canal.Idcanal
                cboListaPrecios.Codigo = canal.Idlista
                cboTipoPrecio.Codigo = canal.Idprecio
                cboVendedores.Codigo = If(BE.ClienteVendedores.FirstOrDefault(), New Persona_BE.clienteVendedoresBE).IdVendedor
            Else
                ' A new record starts with document type "02", which Grabar checks as a DNI. Its
                ' channel, price list and price type come from appSettings.
                cbTipoDoc.EditValue = "02"
                cboClienteCanalCliente.Codigo = ConfigurationManager.AppSettings("idcanal")
                cboListaPrecios.Codigo = ConfigurationManager.AppSettings("idlista")
                cboTipoPrecio.Codigo = ConfigurationManager.AppSettings("idprecio")
            End If
            ' Runs only after Flag_PNatural is known, so the right name fields are shown.
            Cargar_Tipo_Persona()
            Buscar_NroDoc = True
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Shows the saved district in the Estándar pickers, as a user picks it: the country, then the department,
    ''' province and district whose real codes are the first 2, 4 and 6 digits of the ubigeo (each pick filters the next).</summary>
    Private Sub CargarUbigeo(ByVal Pais As String, ByVal Ubigeo As String)
        cboPais.Codigo = Pais
        Dim niveles = {cboDepartamento, cboProvincia, cboDistrito}
        For i = 0 To 2
            Dim filtro = niveles(i).Filtro
            ' For ubigeo "150101", the prefixes are "15", "1501" and "150101". The original filter
            ' is restored after each Buscar, so the added condition applies to that search only.
            niveles(i).Filtro = filtro & " and codigo_ubigeo_real='" & Ubigeo.Substring(0, 2 * i + 2) & "'"
            niveles(i).Buscar(False, "", 0)
            niveles(i).Filtro = filtro
        Next
    End Sub

End Class
