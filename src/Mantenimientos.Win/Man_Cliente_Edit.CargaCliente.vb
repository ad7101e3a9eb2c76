' Loads a customer record into an edit form and routes the form's toolbar and field events to
' shared helper routines. On load, a non-empty Tag supplies the record id, and Inicio then fills
' the lookup lists and defaults. For an existing record, Inicio copies the person, first contact,
' vendor and channel data from the business layer into the controls; a new record instead takes
' its channel and price defaults from the application settings. The Buscar_NroDoc flag stays off
' while controls are filled from code and is switched back on once loading ends. The
' natural-person and legal-person buttons are kept mutually exclusive, and each toggle reloads the
' person-type layout through Cargar_Tipo_Persona.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports Utilitarios.Operaciones

Partial Public Class Man_Cliente_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property ventaRapida As Boolean
    Public Property IdModulo As Integer
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Private Sub Man_Cliente_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A Tag value takes precedence over any Id_Registro set before loading; an id of zero
        ' means a new record.
        If Not IsNothing(Me.Tag) Then
            _Id_Registro = Me.Tag
        End If
        Inicio()
    End Sub

    Private Sub Man_Cliente_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Only for new records: focus goes to the document number with Buscar_NroDoc off, and the
        ' flag is restored straight afterwards.
        If _Id_Registro = 0 Then
            Buscar_NroDoc = False
            txtNroDoc.Focus()
            Buscar_NroDoc = True
        End If
    End Sub

    Private Sub btnPerNatural_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerNatural.CheckedChanged
        ' Checking this button unchecks the other one, and unchecking it checks the other, so one
        ' of the two stays selected. Flag_PNatural is "S" for natural and "N" for legal. If the
        ' other button's handler also fires, it reaches the same flag value: checking natural sets
        ' legal off, then legal's else branch re-checks natural and sets "S".
        If btnPerNatural.Checked = True Then
            btnPerJuridica.Checked = False
            Flag_PNatural = "S"
            Cargar_Tipo_Persona()
        Else
            btnPerJuridica.Checked = True
            Flag_PNatural = "N"
            Cargar_Tipo_Persona()
        End If
    End Sub

    Private Sub btnPerJuridica_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerJuridica.CheckedChanged
        ' Mirror of the natural-person handler; both paths end by reloading the layout for the
        ' chosen person type.
        If btnPerJuridica.Checked = True Then
            btnPerNatural.Checked = False
            Flag_PNatural = "N"
            Cargar_Tipo_Persona()
        Else
            btnPerNatural.Checked = True
            Flag_PNatural = "S"
            Cargar_Tipo_Persona()
        End If
    End Sub

    Private Sub txtNroDoc_LostFocus(sender As Object, e As EventArgs) Handles txtNroDoc.LostFocus
        ' The document lookup runs every time this field loses focus, not only when its text has
        ' changed.
        Buscar_Nro_Doc()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub rgExtranjero_EditValueChanged(sender As Object, e As EventArgs) Handles rgExtranjero.EditValueChanged
        ' Both this event and SelectedIndexChanged call Extranjero, so one change of the option
        ' can run it twice.
        Extranjero()
    End Sub

    Private Sub rgExtranjero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgExtranjero.SelectedIndexChanged
        Extranjero()
    End Sub
    Sub ValidaUsuario()

        Try
            If _Id_Registro > 0 Then

            Else

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Sub Inicio()
        Try
            Dim dt As DataTable
            Dim c As Persona_BE.clienteVendedoresBE

            ' InStr returns 1 only when the configured user id begins with "VENTAS". The flag is
            ' only ever raised here, never cleared, so a true value set by the caller survives.
            If InStr(ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 Then
                ventaRapida = True
            End If

            ' Module 30 disables some boxes through HabilitarCajas(False) and moves the remaining
            ' controls into a compact layout.
            If IdModulo = 30 Then
                HabilitarCajas(False)

                busDistrito.Location = New Point(741, 174)
                txtEmail.Location = New Point(165, 174)
                LabelControl10.Location = New Point(102, 174)
                lblDistrito.Location = New Point(676, 174)

                GrupoCumple.Location = New Point(741, 200)
                LabelControl14.Location = New Point(645, 207)
                chkNoMailing.Location = New Point(165, 207)

                chkNoCumple.Location = New Point(741, 270)
                lblSexo.Location = New Point(470, 235)
                rgSexo.Location = New Point(535, 232)


                LabelControl5.Location = New Point(74, 235)
                LabelControl5.Text = "Móvil o Fijo :"
                txtCelular.Location = New Point(165, 235)
            End If

            ValidaUsuario()
            ' Keeps the document lookup from starting while field values are set from code; it is
            ' re-enabled at the end of Inicio.
            Buscar_NroDoc = False
            cbTipoDoc.Properties.DataSource = Tipo_Identidad_BL.Lista_CB()
            ' Defaults for a new record: document type "02" and natural person. For an existing
            ' record these are overwritten further down with the stored values.
            cbTipoDoc.EditValue = "02" '"RUC"
            btnPerNatural.Checked = True
            btnPerJuridica.Checked = False
            busPais.Codigo = 167
            busCiudad.Filtro = " tipo_ubigeo = '2' "
            busDpto.Filtro = " tipo_ubigeo = '1' "

            cbMes.Properties.DataSource = [Enum].GetValues(GetType(Definiciones.eMeses))

            If _Id_Registro > 0 Then
                btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                BE = Persona_BL.Obtener(_Id_Registro)
                GrupoCumple.Enabled = False
                chkNoCumple.Enabled = False
                txtDia.EditValue = BE.Cumpleanio_dia
                ' An empty stored month leaves cbMes unset; otherwise the stored text is converted
                ' to the eMeses enum.
                If BE.Cumpleanio_mes <> "" Then cbMes.EditValue = CType(BE.Cumpleanio_mes, Definiciones.eMeses)
                IdAuditoria = BE.IdAuditoria
                Flag_PNatural = BE.Flag_PNatural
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
                txtEmail.EditValue = BE.EMail1
                txtTelefono.EditValue = BE.Telefono
                chkNoMailing.EditValue = BE.flag_mailing
                chkNoCumple.EditValue = BE.flag_fecha_nac
                rgSexo.EditValue = BE.Sexo
                deFechaNacimiento.EditValue = BE.fecha_nac

                ' The district code is loaded only when the record has one;
                ' BuscarUbigeoPorDistrito then fills in the related location fields.
                If BE.Ubigeo <> "" Then
                    busDistrito.Codigo = BE.Ubigeo
                    BuscarUbigeoPorDistrito()
                End If

                dt = New DataTable
                dt = Persona_BL.Listar_Todos_Contactos(Id_Registro, "", "S")
                ' Only the first contact row is used. Its values replace the phone and e-mail
                ' already copied from the person record.
                If dt.Rows.Count > 0 Then
                    'Agregar Contactos Generados desde Mantenimiento Persona
                    txtContacto.EditValue = dt.Rows(0).Table(0)("contacto")
                    ' An empty or null contact phone falls back to the phone stored on the person.
                    If IsDBNull(dt.Rows(0).Table(0)("telefono")) OrElse dt.Rows(0).Table(0)("telefono") = "" Then
                        'Si no tiene contacto, tomar el telefono del guardado en persona
                        txtTelefono.EditValue = BE.Telefono
                    Else
                        txtTelefono.EditValue = dt.Rows(0).Table(0)("telefono")
                    End If
                    txtFax.EditValue = dt.Rows(0).Table(0)("telefono2")
                    txtCelular.EditValue = dt.Rows(0).Table(0)("celular")
                    txtEmail.EditValue = dt.Rows(0).Table(0)("email1")
                    txtCiudad.EditValue = dt.Rows(0).Table(0)("ciudad")

                    c = New Persona_BE.clienteVendedoresBE
                    ' The assigned vendor is loaded only when at least one contact row exists.
                    c = Persona_BL.Listar_Todos_ClienteVendedores(Id_Registro)

                    cboVendedores.Codigo = c.IdVendedor
                End If
                ' Existing records take their channel, price list and price type from the stored
                ' channel data, while new records take them from the app settings.
                BECanal = Persona_BL.traerCanalCliente(_Id_Registro)
                cboClienteCanalCliente.Codigo = BECanal.Idcanal
                cboListaPrecios.Codigo = BECanal.Idlista
                cboTipoPrecio.Codigo = BECanal.Idprecio

                ' For users with the quick-sale flag, bloqueaForm(False) is applied to existing
                ' records after they are loaded.
                If ventaRapida = True Then
                    bloqueaForm(False)
                End If
            Else
                cboClienteCanalCliente.Codigo = ConfigurationManager.AppSettings("idcanal")
                cboListaPrecios.Codigo = ConfigurationManager.AppSettings("idlista")
                cboTipoPrecio.Codigo = ConfigurationManager.AppSettings("idprecio")
                GrupoCumple.Enabled = True
            End If
            ' Cargar_Tipo_Persona runs after Flag_PNatural is final, so the layout matches the
            ' loaded record before the lookup is re-enabled.
            Cargar_Tipo_Persona()
            Buscar_NroDoc = True
            Me.personaliza()
        Catch ex As Exception
            ' Any failure during loading is shown in an alert instead of being raised, so the form
            ' stays open with whatever fields were already filled.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Salir()
        ' Shared by both exit controls, the toolbar button and the command button.
        Me.Close()
    End Sub



End Class
