' Saves the client edit form and manages the screen state that saving depends on. Grabar first
' runs Buscar_Nro_Doc and CamposObligatorios, except on a fixed set of machine names. It then
' copies the controls into the shared entity BE, with one contact, an optional vendor, an optional
' sales channel and one local per row of TB_Dist. It calls Persona_BL to update when _Id_Registro
' is positive and to insert otherwise. The Buscar_NroDoc flag decides whether the document lookup
' runs. Cargar_Tipo_Persona and Extranjero switch which fields show.
Imports Utilitarios
Imports Utilitarios.ProcesosWeb
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports UtilesModuloContable

Imports Google.Apis.Drive.v3
Imports System.Net.Mail
Imports DevExpress.XtraEditors.Controls

Partial Public Class ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Transaccion"

    ''' <summary>
    ''' Runs the gates, fills BE and hands it to Persona_BL. On success it sets Tag to "1" and
    ''' closes the form. On a refused save it shows a "Denegado" alert and leaves the form open. Any
    ''' exception ends in the support alert in the Catch.
    ''' </summary>
    Public Sub Grabar()
        Dim BE_Contacto As Persona_BE.ContactoBE
        Dim lBE_Contacto As List(Of Persona_BE.ContactoBE)

        Dim lBE_Local As List(Of Persona_BE.LocalesBE)
        Dim BE_Local As Persona_BE.LocalesBE

        Dim lBE_ClienteVend As List(Of Persona_BE.clienteVendedoresBE)
        Dim BE_ClienteVend As Persona_BE.clienteVendedoresBE

        Dim lBE_Canal As List(Of Persona_BE.ClienteCanalVenta)
        Dim BE_Canal As Persona_BE.ClienteCanalVenta

        Try
            ' On the listed machine names the document check is skipped entirely. Elsewhere any
            ' nonzero result, including 3 after switching to an existing person and -1 on error,
            ' jumps to Salir and nothing is saved.
            If Definiciones.Maquina() = "SB-DEVA" Or Definiciones.Maquina() = "LENOVO-10" Or Definiciones.Maquina() = "SB-DEVB" Or Definiciones.Maquina() = "WS2016-AD" Or Definiciones.Maquina() = "SERV-BD" Or Definiciones.Maquina() = "SERVIDORMB" Or Definiciones.Maquina() = "SB-PRUEBAS2" Or Definiciones.Maquina() = "SB-DEVC" Or Definiciones.Maquina() = "WSERVER01" Or Definiciones.Maquina() = "SB-DEVC2" Then
            Else

                If Buscar_Nro_Doc() <> 0 Then
                    GoTo Salir
                End If
            End If



            ' A failed mandatory-field check stops the save only on machines outside the same
            ' list. On the listed machines the save goes ahead with whatever is filled in.
            If CamposObligatorios() = False Then
                If Definiciones.Maquina() = "SB-DEVA" Or Definiciones.Maquina() = "LENOVO-10" Or Definiciones.Maquina() = "WS2016-AD" Or Definiciones.Maquina() = "SB-DEVB" Or Definiciones.Maquina() = "SERV-BD" Or Definiciones.Maquina() = "SERVIDORMB" Or Definiciones.Maquina() = "SB-PRUEBAS2" Or Definiciones.Maquina() = "SB-DEVC" Or Definiciones.Maquina() = "WSERVER01" Or Definiciones.Maquina() = "SB-DEVC2" Then
                Else
                    GoTo Salir
                End If
            End If

            BE.IdPersona = _Id_Registro
            BE.Persona = txtRazonSocial.EditValue
            BE.Abreviado = ""
            BE.Apellido_Paterno = txtApePaterno.EditValue
            BE.Apellido_Materno = txtApeMaterno.EditValue
            BE.Nombres = txtNombre.EditValue
            BE.Flag_PNatural = Flag_PNatural

            BE.Direccion_entrega = txtDireccionEntrega.EditValue

            ' IIf evaluates both branches, and an empty or Nothing code stores 0. In VB a Nothing
            ' string compares equal to "", so both tests match the same cases.
            BE.centro_costo = IIf(cboCentroCosto.Codigo = Nothing Or cboCentroCosto.Codigo = "", 0, cboCentroCosto.Codigo)

            BE.Flag_Cliente_Proveedor = chClienteProveedor.EditValue
            BE.flag_fecha_nac = chkNoCumple.EditValue
            BE.fecha_nac = deFechaNacimiento.EditValue
            BE.Sexo = rgSexo.EditValue
            BE.EMail1 = txtEmail.EditValue
            ' A DBNull mobile number becomes "". The contact's Celular below is still read
            ' unconverted.
            BE.Movil = IIf(IsDBNull(txtCelular.EditValue) = True, "", txtCelular.EditValue)
            ' The phone and city are the person's too (persona.telefono, ciudad), not only its contact's.
            BE.Telefono = txtTelefono.EditValue
            BE.ciudad = txtCiudad.EditValue
            ' Cumpleanio is two-digit day followed by two-digit month. For example, 5 March gives
            ' "05" + "03" = "0503". The value is only set when a date is present.
            If deFechaNacimiento.EditValue <> Nothing Then
                BE.Cumpleanio = String.Format("{0:00}", deFechaNacimiento.DateTime.Day) + String.Format("{0:00}", deFechaNacimiento.DateTime.Month)
            End If


            ' The agency id comes from the first row of cboAgencia.Tabla, not from its Codigo, so
            ' that table must hold at least one row whenever a code is chosen.
            If cboAgencia.Codigo <> 0 Then
                BE.IDAGENCIA = cboAgencia.Tabla.Rows(0).Item("idagencia")
            End If

            BE.idzona = cbZona.EditValue
            BE.idarea = cbArea.EditValue
            BE.idmodulo = cbModulo.EditValue
            BE.Ubigeo = txtUbigeo.EditValue
            BE.observacion = txtObservacion.EditValue

            ' Empty zone, area or module selections are stored as the text "0" rather than "".
            If BE.idzona = "" Then
                BE.idzona = "0"
            End If
            If BE.idarea = "" Then
                BE.idarea = "0"
            End If
            If BE.idmodulo = "" Then
                BE.idmodulo = "0"
            End If

            '**************************************************
            'Contacto
            BE_Contacto = New Persona_BE.ContactoBE
            ' Exactly one contact is sent, always with Secuencia 1. It repeats the phone, mobile,
            ' email and city already set on the person.
            lBE_Contacto = New List(Of Persona_BE.ContactoBE)

            BE_Contacto.Telefono = txtTelefono.EditValue
            BE_Contacto.Celular = txtCelular.EditValue
            BE_Contacto.Email1 = txtEmail.EditValue
            BE_Contacto.Telefono2 = txtFax.EditValue
            BE_Contacto.Ciudad = IIf(IsDBNull(txtCiudad.EditValue) = True, "", txtCiudad.EditValue)
            BE_Contacto.Contacto = txtContacto.EditValue
            BE_Contacto.Codigo_Estado = chActivo.EditValue
            BE_Contacto.Secuencia = 1

            lBE_Contacto.Add(BE_Contacto)
            BE.Contactos = lBE_Contacto
            '**************************************************
            'Vendedor

            If cboVendedores.Codigo <> Nothing And cboVendedores.Codigo <> "0" Then
                ' The vendor list is built only for a code other than Nothing or "0". Otherwise
                ' this method does not assign BE.ClienteVendedores.
                BE_ClienteVend = New Persona_BE.clienteVendedoresBE
                lBE_ClienteVend = New List(Of Persona_BE.clienteVendedoresBE)

                BE_ClienteVend.IdVendedor = cboVendedores.Codigo

                lBE_ClienteVend.Add(BE_ClienteVend)
                BE.ClienteVendedores = lBE_ClienteVend
            End If



            '**************************************************
            BE_Canal = New Persona_BE.ClienteCanalVenta
            lBE_Canal = New List(Of Persona_BE.ClienteCanalVenta)

            ' Val turns an empty or non-numeric code into 0, which clears CanalVenta. For example,
            ' a channel code "3" gives Idcanal 3, and an empty price list or price type becomes 0.
            If Val(cboClienteCanalCliente.Codigo) = 0 Then
                BE.CanalVenta = Nothing
            Else
                BE_Canal.Idcanal = Val(cboClienteCanalCliente.Codigo)
                BE_Canal.Idlista = Val(cboListaPrecios.Codigo)
                BE_Canal.Idprecio = Val(cboTipoPrecio.Codigo)

                lBE_Canal.Add(BE_Canal)

                BE.CanalVenta = lBE_Canal
            End If


            ' Comparing to Nothing also matches an empty string, so both cases store "".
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
            ' The country is taken only for foreigners ("S"). A foreigner with no country chosen,
            ' and every national, gets 0.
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
            BE.EMail2 = ""
            BE.Flag_Multiple = chProveedoresVarios.EditValue
            BE.Flag_Enviado = "N"

            BE.Codigo_Estado = chActivo.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Nombre_Comercial = txtNombreComercial.EditValue
            BE.centro_costo = IIf(cboCentroCosto.Codigo = Nothing Or cboCentroCosto.Codigo = "", 0, cboCentroCosto.Codigo)

            '****************************************************
            'Locales
            lBE_Local = New List(Of Persona_BE.LocalesBE)

            ' Each row of TB_Dist becomes one LocalesBE. Null NUMERO_IDENTIDAD becomes 0 and null
            ' OBSERVACION becomes "". BE.Locales is assigned inside the loop, so with no rows this
            ' method never sets it.
            For Each dr As System.Data.DataRow In TB_Dist.Rows
                BE_Local = New Persona_BE.LocalesBE

                BE_Local.SECUENCIA = dr("SECUENCIA")
                BE_Local.NUMERO_IDENTIDAD = IIf(IsDBNull(dr("NUMERO_IDENTIDAD")) = True, 0, dr("NUMERO_IDENTIDAD"))
                BE_Local.AGENCIA = dr("AGENCIA")
                BE_Local.DIRECCION = dr("DIRECCION")
                BE_Local.DEPARTAMENTO = dr("DEPARTAMENTO")
                BE_Local.PROVINCIA = dr("PROVINCIA")
                BE_Local.DISTRITO = dr("DISTRITO")
                BE_Local.ZONA = dr("ZONA")
                BE_Local.IDAGENCIA = dr("IDAGENCIA")
                BE_Local.IDZONA = dr("IDZONA")
                BE_Local.UBIGEO = dr("UBIGEO")
                BE_Local.IDPERSONA = dr("IDPERSONA")
                BE_Local.OBSERVACION = IIf(IsDBNull(dr("OBSERVACION")) = True, "", dr("OBSERVACION"))
                lBE_Local.Add(BE_Local)

                BE.Locales = lBE_Local
            Next
            '****************************************************

            If _Id_Registro > 0 Then

                ' Only a successful update publishes the "fill:direccionescli" command to the
                ' "comando_up" queue. A new insert sends nothing.
                If Persona_BL.Actualiza(BE, 1) = True Then
                    Dim ClassEnviarMQ As New RabbitMQ.EnviarColaMQ

                    ClassEnviarMQ.sendQueueReenvio("comando_up", "fill:direccionescli", "", General.ConexionMQ(), General.ConexionMQSQLCompact(), Definiciones.Maquina())
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el CLiente: " & BE.Persona, "Ok", My.Resources.ok)
                    ' Tag "1" is how a caller can tell after the form closes that a record was
                    ' saved.
                    Tag = "1"
                    Me.Close()
                Else

                    AlertControl1.Show(Me, "Denegado", "No se actualizo el registro", "", My.Resources.problema)
                End If

            Else

                Dim iResultado As Integer
                ' Nuevo returns the new person id. Any value of zero or less is treated as a
                ' refused insert.
                iResultado = Persona_BL.Nuevo(BE, 1)
                If iResultado > 0 Then

                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Cliente: " & BE.Persona, "Ok", My.Resources.ok)
                    ' Keeping the new id means a later Grabar on this instance would take the
                    ' update branch.
                    _Id_Registro = iResultado
                    Tag = "1"
                    Me.Close()
                Else

                    AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "", My.Resources.problema)
                End If

            End If
' The label is inside the Try, so a GoTo from the gates skips straight past the save and out of
' the Sub.
Salir:
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Returns 0 when the check passes or is not run. Returns 1, 2 or 3 for an invalid RUC, DNI or
    ''' RUT, 3 also when an existing person is loaded, and 4 for a duplicate. An exception shows the
    ''' support alert and returns -1, so Grabar does not save.
    ''' </summary>
    Public Function Buscar_Nro_Doc() As Integer
        Dim iId As Integer
        Try
            ' When Buscar_NroDoc is False, or no type or number is entered, nothing is checked and
            ' the default 0 lets the save go on.
            If Buscar_NroDoc = True Then
                If cbTipoDoc.EditValue <> Nothing And txtNroDoc.EditValue <> "" Then


                    ' Format checks for RUC ("01"), DNI ("02") and RUT ("03") are skipped under
                    ' the two listed credentials. The duplicate lookup below still runs under
                    ' them.
                    If General.CredencialSistema <> General.eCredencial.CREDENCIAL_CALNETO_BUEN_PRECIO And General.CredencialSistema <> General.eCredencial.CREDENCIAL_MELNEREX Then
                        If cbTipoDoc.EditValue = "01" Then
                            If Persona_BL.Verifica_RUC(txtNroDoc.EditValue) = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. R.U.C no es valido", "error", My.Resources.problema)
                                ' The flag is briefly cleared and then set back to True, so after
                                ' a format error the next save checks again.
                                Buscar_NroDoc = False
                                txtNroDoc.Focus()
                                Buscar_NroDoc = True
                                Buscar_Nro_Doc = 1
                                Exit Function
                            End If
                        ElseIf cbTipoDoc.EditValue = "02" Then
                            If ValidaEmailDni(2, txtNroDoc.EditValue) = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. D.N.I no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False
                                txtNroDoc.Focus()
                                Buscar_NroDoc = True
                                Buscar_Nro_Doc = 2
                                Exit Function
                            End If
                        Else
                            If cbTipoDoc.EditValue = "03" Then
                                If ValidaEmailDni(4, txtNroDoc.EditValue) = False Then
                                    AlertControl1.Show(Me, "Error", "El Nro. R.U.T no es valido", "error", My.Resources.problema)
                                    Buscar_NroDoc = False
                                    txtNroDoc.Focus()
                                    Buscar_NroDoc = True
                                    Buscar_Nro_Doc = 3
                                    Exit Function
                                End If
                            End If
                        End If
                    End If
                    ' The flag stays False through the lookup. On the path that loads an existing
                    ' person, this method returns with it still False.
                    Buscar_NroDoc = False

                    ' The lookup is by document type and number only.
                    iId = Persona_BL.Obtener_IdPersona(0, "", cbTipoDoc.EditValue, txtNroDoc.EditValue)
                    ' A match on the record already being edited is not a duplicate.
                    If iId > 0 And iId <> _Id_Registro Then
                        ' When the count for the found person is zero, the form switches to that
                        ' person instead of rejecting. It loads the person through Inicio, shows
                        ' chClienteProveedor and returns 3, so Grabar stops and the user sees the
                        ' loaded data before saving again.
                        If Persona_BL.Contar_Registro(iId, 1) = 0 Then
                            chClienteProveedor.Visible = True
                            _Id_Registro = iId
                            Inicio()

                            Buscar_Nro_Doc = 3
                            Exit Function
                        End If
                        ' Otherwise the number belongs to another registered person, and 4 blocks
                        ' the save.
                        AlertControl1.Show(Me, "Error", "El Nro. Identidad ya existe", "error", My.Resources.problema)
                        txtNroDoc.Focus()
                        Buscar_NroDoc = False
                        Buscar_NroDoc = True
                        Buscar_Nro_Doc = 4
                        Exit Function
                    Else
                        Buscar_NroDoc = True
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Buscar_NroDoc = True
            Buscar_Nro_Doc = -1
        End Try

    End Function

#Region "MetodosDeclarados"


    ''' <summary>
    ''' Flag_PNatural "S" shows the surname and name fields and highlights the natural-person
    ''' button. Any other value shows the company name field and highlights the legal-person button.
    ''' Grabar reads all of these fields either way.
    ''' </summary>
    Public Sub Cargar_Tipo_Persona()
        If Flag_PNatural = "S" Then
            btnPerNatural.Checked = True
            cmdPerNatural.BackColor = Color.LightYellow
            btnPerJuridica.Checked = False

            cmdPerJuridica.ResetBackColor()
            lbApePaterno.Visible = True
            lbApeMaterno.Visible = True
            lbNombre.Visible = True

            txtApePaterno.Visible = True
            txtApeMaterno.Visible = True
            txtNombre.Visible = True

            lbRazonSocial.Visible = False
            txtRazonSocial.Visible = False
        Else
            btnPerNatural.Checked = False
            cmdPerNatural.ResetBackColor()

            btnPerJuridica.Checked = True
            cmdPerJuridica.BackColor = Color.LightYellow

            lbRazonSocial.Visible = True
            txtRazonSocial.Visible = True

            lbApePaterno.Visible = False
            lbApeMaterno.Visible = False
            lbNombre.Visible = False
            txtApePaterno.Visible = False
            txtApeMaterno.Visible = False
            txtNombre.Visible = False
            ' A company has no birthday: "No desea registrar cumpleaños" is ticked ("N"), as Man_Cliente_Edit does.
            chkNoCumple.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' The country search is visible only when rgExtranjero is "S", the same value Grabar checks
    ''' before reading busPais.
    ''' </summary>
    Public Sub Extranjero()
        If rgExtranjero.EditValue = "S" Then
            lbPais.Visible = True
            busPais.Visible = True
        Else
            lbPais.Visible = False
            busPais.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving the address field overwrites the delivery address with it, replacing anything typed
    ''' there earlier.
    ''' </summary>
    Private Sub txtDireccion_LostFocus(sender As Object, e As EventArgs) Handles txtDireccion.LostFocus
        txtDireccionEntrega.EditValue = txtDireccion.EditValue
    End Sub


#End Region


    ''' <summary>
    ''' Looks up the document through BuscarSunat when the button is pressed.
    ''' </summary>
    Private Sub btnBuscarRuc_Click(sender As Object, e As EventArgs) Handles btnBuscarRuc.Click
        BuscarSunat()

    End Sub

End Class
