' Partial form logic for editing a client: it checks the document number typed into txtNroDoc,
' switches between person and company layouts, filters keystrokes in the name and document boxes,
' and drives a cascading location picker. The document check runs on Enter. It validates the
' number by document type, then looks up an existing person and, when that person is not the
' record being edited, loads them through Inicio. The location pickers narrow country, department
' (tipo_ubigeo 1), city (2) and district (3) through Filtro strings that match the first 2 or 4
' characters of codigo_ubigeo_real, and BuscarUbigeoPorDistrito walks that chain upward. The
' Buscar_NroDoc flag is shared state that gates the search, and cbTipoDoc's handler sets
' txtNroDoc's MaxLength to the lengths the validators expect.
#Region " Librerias "
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
#End Region

Partial Public Class Man_Cliente_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns 1, 2 or 3 when the RUC, DNI or RUT check fails (3 also for an identity number that
    ''' cannot be taken over) and 4 for an empty number. It returns 0, the Integer default, on
    ''' success, after loading another record, when Buscar_NroDoc is False on entry, or after a
    ''' caught exception.
    ''' </summary>
    Public Function Buscar_Nro_Doc() As Integer

        Try
            If Buscar_NroDoc = True Then
                If cbTipoDoc.EditValue <> Nothing And txtNroDoc.EditValue <> "" Then
                    btnGrabar.Enabled = True

                    ' For the JaldeVik and Telrerio credentials the format checks are skipped and
                    ' the number goes straight to the lookup.
                    If General.CredencialSistema <> General.eCredencial.JaldeVik And General.CredencialSistema <> General.eCredencial.Telrerio Then
                        If cbTipoDoc.EditValue = "01" Then
                            If Persona_BL.Verifica_RUC(txtNroDoc.EditValue) = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. R.U.C no es valido", "error", My.Resources.problema)
                                ' Buscar_NroDoc is False while Focus runs and True again
                                ' afterwards, so code reacting to the focus change sees no search
                                ' in progress, and the next Enter searches again.
                                Buscar_NroDoc = False : txtNroDoc.Focus() : Buscar_NroDoc = True
                                Return 1
                            End If
                        ElseIf cbTipoDoc.EditValue = "02" Then
                            ' Type 2 accepts exactly eight characters that parse as an Int32:
                            ' "12345678" passes, "1234567A" fails.
                            If ValidaEmailDni(2, txtNroDoc.EditValue) = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. D.N.I no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False : txtNroDoc.Focus() : Buscar_NroDoc = True
                                Return 2
                            End If
                        ElseIf cbTipoDoc.EditValue = "03" Then
                            ' Type 4 only needs one word character anywhere, so "AB-12" passes and
                            ' "--" fails.
                            If ValidaEmailDni(4, txtNroDoc.EditValue) = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. R.U.T no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False : txtNroDoc.Focus() : Buscar_NroDoc = True
                                Return 3
                            End If
                        End If
                    End If
                    ' The flag stays False during the lookup and is not restored on the path that
                    ' loads another record.
                    Buscar_NroDoc = False

                    Dim IdPersona As Integer = Persona_BL.Obtener_IdPersona(0, "", cbTipoDoc.EditValue, txtNroDoc.EditValue)

                    ' A match equal to the record already open is not a duplicate, so pressing
                    ' Enter on a client's own number passes.
                    If IdPersona > 0 And Not _Id_Registro = IdPersona Then

                        ' A count of zero or more switches the form to the found person:
                        ' _Id_Registro is replaced before Inicio so that record is loaded. A
                        ' negative count is reported as an existing number.
                        If Persona_BL.Contar_Registro(IdPersona, 1) >= 0 Then
                            _Id_Registro = IdPersona
                            Inicio()
                            Exit Function
                        Else
                            AlertControl1.Show(Me, "Error", "El Nro. Identidad ya existe", "error", My.Resources.problema)
                            Buscar_NroDoc = False : txtNroDoc.Focus() : Buscar_NroDoc = True
                            Return 3
                        End If
                    End If
                    Buscar_NroDoc = True
                Else
                    ' Reached when the type or the number is missing. Only an empty number gets a
                    ' message, so a number with no type returns 0 silently.
                    If txtNroDoc.EditValue = String.Empty Then
                        AlertControl1.Show(Me, "Error", "Debe ingresar N° Doc.", "error", My.Resources.problema)
                        Return 4
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are shown, not rethrown, so the caller gets 0, the same as success.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Function

    ''' <summary>
    ''' True enables and False disables the identity inputs: document type, number and all name
    ''' fields.
    ''' </summary>
    Public Sub bloqueaForm(ByVal estado As Boolean)
        txtNroDoc.Enabled = estado
        txtNombre.Enabled = estado
        txtApePaterno.Enabled = estado
        txtApeMaterno.Enabled = estado
        txtRazonSocial.Enabled = estado
        cbTipoDoc.Enabled = estado
    End Sub

    Public Sub Cargar_Tipo_Persona()
        ' "S" shows the given-name and surname fields; any other value shows only the
        ' business-name field.
        If Flag_PNatural = "S" Then
            btnPerNatural.Checked = True
            btnPerJuridica.Checked = False

            Me.lbApePaterno.Visible = True
            Me.lbApeMaterno.Visible = True
            Me.lbNombre.Visible = True
            Me.txtApePaterno.Visible = True
            Me.txtApeMaterno.Visible = True
            Me.txtNombre.Visible = True
            Me.lbRazonSocial.Visible = False
            Me.txtRazonSocial.Visible = False
        Else
            btnPerNatural.Checked = False
            btnPerJuridica.Checked = True
            Me.lbRazonSocial.Visible = True
            Me.txtRazonSocial.Visible = True
            Me.lbApePaterno.Visible = False
            Me.lbApeMaterno.Visible = False
            Me.lbNombre.Visible = False
            Me.txtApePaterno.Visible = False
            Me.txtApeMaterno.Visible = False
            Me.txtNombre.Visible = False
            ' For a company the mailing check is cleared and "No desea registrar cumpleaños" is ticked
            ' ("N": a company has no birthday), so its handler disables and empties deFechaNacimiento.
            chkNoMailing.Checked = False
            chkNoCumple.Checked = True
        End If
    End Sub

    Public Sub Extranjero()
        ' "S" opens the country picker; otherwise the country is fixed to code 167 and districts
        ' are limited to its tipo_ubigeo 3 rows.
        If rgExtranjero.EditValue = "S" Then
            busPais.Filtro = "codigo_ubigeo=0"
        Else
            busPais.Codigo = "167"
            busDistrito.Filtro = "codigo_pais=167  and tipo_ubigeo='3'"

        End If
    End Sub

    Private Sub busPais_Actualizado(ByVal Valor As String) Handles busPais.Actualizado
        If busPais.Codigo <> Nothing Then
            ' Departments are narrowed to the chosen country; the code is quoted into the filter
            ' string as is.
            busDpto.Filtro = "codigo_pais='" & busPais.Codigo & "'  and tipo_ubigeo='1'"
        End If
    End Sub

    Private Sub busCiudad_Actualizado(ByVal Valor As String) Handles busCiudad.Actualizado

        ' Cleared first so a district from the previous city cannot stay selected.
        busDistrito.Limpiar()

        If busCiudad.Tabla IsNot Nothing Then
            If busCiudad.Tabla.Rows.Count > 0 Then
                Dim str As String = busCiudad.Tabla.Rows(0).Item("codigo_ubigeo_real")
                ' Districts share their city's first four characters: a city code "150100" gives
                ' "1501". Substring throws if the code has fewer than four characters.
                Dim str2 As String = str.Substring(0, 4)
                busDistrito.Filtro = "codigo_pais='167' and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" + str2 + "'"
            End If
        End If

    End Sub

    Private Sub txtNroDoc_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtNroDoc.PreviewKeyDown
        If e.KeyCode = Keys.Enter Then
            ' The return code is ignored here; any alert has already been shown inside the search.
            Buscar_Nro_Doc()
        End If

    End Sub

    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Constructora, _
                 General.eCredencial.GarvovelSolutions, _
                 General.eCredencial.GalnetixSoluciones, _
                 General.eCredencial.RalvaRex_NOAP
                ' A later change of cbTipoDoc resets MaxLength to 11, 8 or 15, replacing this 20.
                txtNroDoc.Properties.MaxLength = 20

            ' Universal, like any unlisted credential, leaves MaxLength unchanged.
            Case General.eCredencial.Universal
        End Select
    End Sub

    Public Function IsValidEmail(ByVal email As String) As Boolean
        ' Nothing also returns False here, because VB compares Nothing as equal to an empty
        ' string.
        If email = String.Empty Then
            Return False
        End If
        Dim expresion = New Regex("^[\w._%-]+@[\w.-]+\.[a-zA-Z]{2,4}$")
        Dim coincidencia As Match = expresion.Match(email)
        Return coincidencia.Captures.Count <> 0
    End Function

    Private Sub chkNoMailing_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNoMailing.CheckedChanged
        ' Only "S" enables txtEmail; any other value disables it without clearing it.
        If chkNoMailing.EditValue = "S" Then
            txtEmail.Enabled = True
        Else
            txtEmail.Enabled = False
        End If
    End Sub

    Private Sub busDpto_Actualizado(ByVal Valor As String) Handles busDpto.Actualizado

        ' Cleared first so a city from the previous department cannot stay selected.
        busCiudad.Limpiar()

        If busDpto.Tabla IsNot Nothing Then
            If busDpto.Tabla.Rows.Count > 0 Then
                Dim str As String = busDpto.Tabla.Rows(0).Item("codigo_ubigeo_real")
                ' Cities share their department's first two characters: "150000" gives "15".
                busCiudad.Filtro = "codigo_pais='167' and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='" + str.Substring(0, 2) + "'"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills department and city from the district already loaded, using the first row of
    ''' busDistrito.Tabla; nothing happens when that table is missing or empty.
    ''' </summary>
    Public Sub BuscarUbigeoPorDistrito()

        If busDistrito.Tabla IsNot Nothing Then
            If busDistrito.Tabla.Rows.Count > 0 Then
                Dim str As String = busDistrito.Tabla.Rows(0).Item("codigo_ubigeo_real")
                ' The district code is saved before the searches and written back last, so it
                ' survives any clearing by the Actualizado handlers above.
                Dim Paso As String = busDistrito.Codigo

                busDpto.Filtro = "codigo_pais='167' and tipo_ubigeo=1 and left(codigo_ubigeo_real,2)='" + str.Substring(0, 2) + "'"
                busDpto.Buscar(False, "", 0)

                busCiudad.Filtro = "codigo_pais='167' and tipo_ubigeo=2 and left(codigo_ubigeo_real,4)='" + str.Substring(0, 4) + "'"
                busCiudad.Buscar(False, "", 0)

                busDistrito.Codigo = Paso

            End If
        End If

    End Sub

    Private Sub txtRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRazonSocial.KeyPress
        CaracteresEspeciales(sender, e)

    End Sub

    Public Sub CaracteresEspeciales(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Allows letters, digits, control keys such as Backspace, and , - . _ & / and space;
        ' anything else, such as "@" or "'", is swallowed by setting Handled.
        If Char.IsLetterOrDigit(e.KeyChar) Then 'Si es alfanumerico
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = "," Then 'Si es la coma
            e.Handled = False
        ElseIf e.KeyChar = "-" Then
            e.Handled = False
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        ElseIf e.KeyChar = "_" Then
            e.Handled = False
        ElseIf e.KeyChar = "&" Then
            e.Handled = False
        ElseIf e.KeyChar = "/" Then
            e.Handled = False
        ElseIf e.KeyChar = " " Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtNombre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNombre.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    Private Sub txtApeMaterno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtApeMaterno.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    Private Sub txtApePaterno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtApePaterno.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    ''' <summary>
    ''' Shows or hides the location, phone, pricing, channel, reference-data and active-flag
    ''' controls together.
    ''' </summary>
    Public Sub HabilitarCajas(ByVal Valor As Boolean)
        rgExtranjero.Visible = Valor
        lbPais.Visible = Valor
        busPais.Visible = Valor
        busDpto.Visible = Valor
        LabelControl19.Visible = Valor
        LabelControl15.Visible = Valor
        busCiudad.Visible = Valor
        LabelControl2.Visible = Valor
        txtTelefono.Visible = Valor
        chProveedoresVarios.Visible = Valor
        LabelControl17.Visible = Valor
        cboClienteCanalCliente.Visible = Valor
        LabelControl18.Visible = Valor
        cboListaPrecios.Visible = Valor
        LabelControl16.Visible = Valor
        cboTipoPrecio.Visible = Valor
        gcDatosReferenciales.Visible = Valor
        txtCiudad.Visible = Valor
        chActivo.Visible = Valor
        LabelControl8.Visible = Valor

    End Sub

    ''' <summary>
    ''' Tipo picks the rule: 1 email, 2 eight-digit DNI, 3 eleven-digit RUC, 4 any word character.
    ''' Empty, Nothing or an unknown Tipo gives False.
    ''' </summary>
    Private Function ValidaEmailDni(ByVal Tipo As Integer, ByVal Cadena As String) As Boolean
        If String.IsNullOrEmpty(Cadena) Then
            Return False
        End If
        Dim patronEmail = "^(?("")("".+?(?<!\\)""@)|(([0-9a-z]((\.(?!\.))|[-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)(?<=[0-9a-z])@))" _
            + "(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9][\-a-z0-9]{0,22}[a-z0-9]))$"

        Dim num As Integer
        Dim patronNumero = "([0-9])$"
        Dim pasoDni As Boolean = False

        Dim letras As String = "[\w]"
        Dim esValido As Boolean
        Select Case Tipo
            Case 1 'Es un email
                esValido = Regex.IsMatch(Cadena, patronEmail, RegexOptions.IgnoreCase)

            Case 2 'Es Dni Simple

                If Cadena.Length = 8 Then
                    Try
                        ' Int32.Parse throws on non-numeric text, and the Catch turns that into
                        ' False.
                        num = Int32.Parse(Cadena) / 1
                        esValido = True
                    Catch ex As Exception
                        esValido = False

                    End Try
                Else
                    esValido = False

                End If

            Case 3 'Es un Ruc

                If Cadena.Length = 11 Then
                    Try
                        ' Eleven digits can exceed Int32's range, so Int64 is used.
                        Int64.Parse(Cadena)
                        esValido = True
                    Catch ex As Exception
                        esValido = False
                    End Try

                Else
                    esValido = False
                End If
            Case 4 'Es un Identificador Tributario de Otros Paises
                ' The pattern is unanchored: one letter, digit or underscore anywhere is enough.
                esValido = Regex.IsMatch(Cadena, letras, RegexOptions.IgnoreCase)
            Case Else
                esValido = False
        End Select
        Return esValido
    End Function

    Private Shared Function IsLetters(ByVal sCaracteres As String) As Boolean
        ' Returns False at the first character failing the test. An empty string gives True; here
        ' it receives a single typed character.
        For Each oChr As Char In sCaracteres

            If Not Char.IsLetter(oChr) AndAlso oChr.ToString <> "32" Then  '"32" con espacio
                Return False
            End If

        Next
        Return True
    End Function

    Private Sub cbTipoDoc_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoDoc.EditValueChanged
        ' The number is emptied so text typed for the previous type is not checked against the new
        ' type's length.
        txtNroDoc.EditValue = ""
        Select Case cbTipoDoc.EditValue
            Case "01"
                ' 11 and 8 match the RUC and DNI lengths; every other type gets 15.
                Me.txtNroDoc.Properties.MaxLength = 11
            Case "02"
                Me.txtNroDoc.Properties.MaxLength = 8
            Case Else
                Me.txtNroDoc.Properties.MaxLength = 15
        End Select
    End Sub

    Private Sub txtNroDoc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNroDoc.KeyPress
        ' Backspace and Enter always pass unfiltered.
        If Not e.KeyChar = ChrW(Keys.Back) Then
            If Not e.KeyChar = ChrW(Keys.Enter) Then
                Dim numeros As Boolean = False
                Dim letras As Boolean = False

                numeros = Char.IsNumber(e.KeyChar)

                ' Type "03" also accepts letters, matching its word-character check; every other
                ' type takes digits only.
                If cbTipoDoc.EditValue = "03" Then
                    letras = IsLetters(e.KeyChar)

                    If numeros Or letras Then
                    Else
                        e.Handled = True
                    End If
                Else
                    If numeros Then
                    Else
                        e.Handled = True
                    End If
                End If

            End If
        End If
    End Sub

    Private Sub chkNoCumple_CheckedChanged(sender As Object, e As EventArgs) Handles chkNoCumple.CheckedChanged
        ' Only "S" enables the birth date.
        If chkNoCumple.EditValue = "S" Then
            deFechaNacimiento.Enabled = True
        Else
            deFechaNacimiento.Enabled = False
            ' The date is emptied as well as disabled, so no earlier date stays in the field.
            deFechaNacimiento.EditValue = Nothing
        End If
    End Sub
End Class
