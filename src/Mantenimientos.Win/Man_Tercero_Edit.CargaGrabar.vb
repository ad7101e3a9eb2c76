' An edit form for one person record of the third-party kind, used both to create one (when
' Id_Registro is 0) and to change an existing one (when it is above 0). Load runs Inicio, which
' sets save permission, fills the document-type list and, when editing, copies the stored record
' from Persona_BL into the controls. The natural/legal toggle buttons keep Flag_PNatural in step
' and refresh the layout through Cargar_Tipo_Persona. Grabar validates the input, writes the
' controls back into the same BE object, and calls Persona_BL.Nuevo or Actualiza depending on
' Id_Registro.
Imports DevExpress.XtraEditors
Partial Public Class Man_Tercero_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Public Property Id_Registro As Int32
    Private Sub Man_Cliente_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub Man_Cliente_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Only new records get this. ItemIndex 0 selects the first row of the list, which replaces
        ' the "02" default set in Inicio. Buscar_NroDoc is cleared around the focus call and set
        ' back to True afterwards.
        If _Id_Registro = 0 Then
            cbTipoDoc.ItemIndex = 0
            Buscar_NroDoc = False
            txtNroDoc.Focus()
            Buscar_NroDoc = True
        End If

    End Sub

    Private Sub btnPerNatural_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerNatural.CheckedChanged
        ' Unchecking either button checks the other, so one of the pair is always checked.
        ' Flag_PNatural follows the checked button: "S" for natural, "N" for legal.
        If btnPerNatural.Checked Then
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

        ' Mirror of btnPerNatural_CheckedChanged, with the flag values swapped.
        If btnPerJuridica.Checked Then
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
        ' Runs every time the document-number box loses focus, not only when its text changed.
        Buscar_Nro_Doc()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub ValidaUsuario()
        Try
            ' Editing needs Actualizacion access and creating needs Nuevo access. Without it the
            ' save button is hidden, not just disabled. If the check throws, the button keeps its
            ' current visibility.
            If _Id_Registro > 0 Then

                btnGrabar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma._Registro_de_Terceros, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Actualizacion) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma._Registro_de_Terceros, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Nuevo) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()

            ' Buscar_NroDoc stays False while the controls are filled and is restored at the end.
            ' An exception before the end leaves it False, because the Catch does not reset it.
            Buscar_NroDoc = False
            cbTipoDoc.Properties.DataSource = TelviZo.BusinessLogic.Tipo_Identidad_BL.Lista_CB()
            ' This default applies to new records only. For edits it is overwritten below with the
            ' stored Tipo_Identidad.
            cbTipoDoc.EditValue = "02" 'DNI 
            If _Id_Registro > 0 Then
                BE = TelviZo.BusinessLogic.Persona_BL.Obtener(_Id_Registro)
                ' IdAuditoria and Flag_Multiple are kept in fields so Grabar can write them back
                ' unchanged. New records get Flag_Multiple "N".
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
                txtApePaterno.EditValue = BE.Apellido_Paterno
                txtApeMaterno.EditValue = BE.Apellido_Materno
                txtNombre.EditValue = BE.Nombres
                txtRazonSocial.EditValue = BE.Persona
                txtDireccion.EditValue = BE.Direccion
                chActivo.EditValue = BE.Codigo_Estado

                Flag_Multiple = BE.Flag_Multiple
            Else
                Flag_Multiple = "N"
            End If
            ' Runs after Flag_PNatural is set, so the layout matches the loaded record.
            Cargar_Tipo_Persona()
            Buscar_NroDoc = True
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Public Sub Grabar()
        Try
            Dim rpta As Integer
            If cbTipoDoc.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "No ha elegido el Tipo de Documento", "error", My.Resources.problema)

                cbTipoDoc.Focus()
                Exit Sub
            End If
            ' The checked button wins over the stored flag. If neither is checked, the previous
            ' Flag_PNatural is kept.
            If btnPerNatural.Checked = True Then
                Flag_PNatural = "S"
            ElseIf btnPerJuridica.Checked = True Then
                Flag_PNatural = "N"
            End If
            If Flag_PNatural = "S" Then
                ' For a natural person the name field is built from the name parts, for example
                ' "Quispe", "Rojas" and "Ana" give "Quispe Rojas Ana". Any name typed into it is
                ' overwritten.
                txtRazonSocial.EditValue = txtApePaterno.EditValue & " " & txtApeMaterno.EditValue & " " & txtNombre.EditValue
            Else
                ' Only legal persons must have a name and an address. Grabar stops at the first
                ' empty one and puts focus on it.
                If txtRazonSocial.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Razon Social", "error", My.Resources.problema)

                    txtRazonSocial.Focus()
                    Exit Sub
                End If
                If txtDireccion.EditValue = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Direccion", "error", My.Resources.problema)

                    txtDireccion.Focus()
                    Exit Sub
                End If
            End If


            ' BE is the object loaded in Inicio when editing, so fields this form does not touch
            ' keep their stored values.
            BE.IdPersona = _Id_Registro
            BE.Persona = txtRazonSocial.EditValue
            BE.Abreviado = ""
            BE.Apellido_Paterno = txtApePaterno.EditValue
            BE.Apellido_Materno = txtApeMaterno.EditValue
            BE.Nombres = txtNombre.EditValue
            BE.Flag_PNatural = Flag_PNatural
            If cbTipoDoc.EditValue = Nothing Then
                BE.Tipo_Identidad = ""
            Else
                BE.Tipo_Identidad = cbTipoDoc.EditValue
            End If
            ' An empty document number is saved as "" rather than Nothing.
            If txtNroDoc.EditValue = Nothing Then
                BE.Numero_Identidad = ""
            Else
                BE.Numero_Identidad = txtNroDoc.EditValue
            End If
            BE.Direccion = txtDireccion.EditValue
            ' Fields not on this form start blank for new records. Updates keep the values stored
            ' earlier for phone, contact, web, e-mail and country.
            If _Id_Registro = 0 Then
                BE.Telefono = ""
                BE.Telefono2 = ""
                BE.Movil = ""
                BE.Contacto = ""
                BE.Flag_Extranjero = "N"
                BE.Codigo_Pais = 0
                BE.Referencia = ""
                BE.Pagina_WEB = ""
                BE.EMail1 = ""
                BE.EMail2 = ""
            End If
            BE.Flag_Multiple = Flag_Multiple
            ' Every save, new or updated, sets Flag_Enviado back to "N".
            BE.Flag_Enviado = "N"
            BE.Codigo_Estado = chActivo.EditValue
            BE.IdAuditoria = IdAuditoria

            If _Id_Registro > 0 Then 'modoactualizacion
                ' Actualiza reports success as a Boolean, while Nuevo returns an integer that must
                ' be above 0. The form closes only on success, so after a failure the user can
                ' correct the data and retry.
                If TelviZo.BusinessLogic.Persona_BL.Actualiza(BE, TelviZo.BusinessEntities.Definiciones.TipoPersona.Tercero) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Tercero: " & BE.Persona, "Ok", My.Resources.ok)
                    Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)

                End If
            Else
                rpta = TelviZo.BusinessLogic.Persona_BL.Nuevo(BE, TelviZo.BusinessEntities.Definiciones.TipoPersona.Tercero)
                If rpta > 0 Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Tercero: " & BE.Persona, "Ok", My.Resources.ok)
                    Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            ' Any exception during validation or saving shows the message and leaves the form
            ' open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

End Class
