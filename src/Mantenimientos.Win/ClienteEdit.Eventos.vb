' Drives the customer edit form's interactive behaviour. It fills the main fields from a SUNAT
' tax-number lookup, narrows the location combos country → department → province → district, and
' narrows the zone → area → module lookups. It keeps the natural/legal-person buttons and check
' boxes in step, and maintains TB_Dist, an in-memory table of extra addresses shown in
' gcPrincipal. Key filters limit what can be typed in the name and document boxes. The document
' box's MaxLength is set by personaliza and by cbTipoDoc, and whichever runs last wins.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Controls
Imports System.Text.RegularExpressions
Imports System.Configuration
Imports Newtonsoft.Json.Linq


Partial Public Class ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the name, address and person-type fields from Util.buscarRucSunat, the same way the
    ''' person-type buttons do.
    ''' </summary>
    Public Sub BuscarSunat()
        Try
            ' Only 11-character numbers are looked up, the length cbTipoDoc gives to type "01". A
            ' Nothing EditValue throws here and lands in the Catch.
            If txtNroDoc.EditValue.ToString.Length <> 11 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un documento Válido.", "", My.Resources.problema)
                Exit Sub
            End If
            Dim oResult As New Hashtable
            ' The result is read by key. A key missing from the Hashtable yields Nothing, which
            ' simply clears that field.
            oResult = Util.buscarRucSunat(txtNroDoc.EditValue)

            ' The first two digits are compared with 20. For example 20xxxxxxxxx fills the
            ' business name and selects legal person, while 10xxxxxxxxx fills surnames and given
            ' name and selects natural person.
            If txtNroDoc.EditValue.ToString.Substring(0, 2) = 20 Then ' Razon Social
                btnPerJuridica.Checked = True
                cmdPerJuridica.BackColor = Color.LightYellow
                cmdPerNatural.ResetBackColor()
                btnPerNatural.Checked = False
                txtRazonSocial.EditValue = oResult("razon_social")
            Else    'Persona Natural
                txtApePaterno.EditValue = oResult("apellido_paterno")
                txtApeMaterno.EditValue = oResult("apellido_materno")
                txtNombre.EditValue = oResult("nombres")
                btnPerJuridica.Checked = False
                btnPerNatural.Checked = True
                cmdPerNatural.BackColor = Color.LightYellow
                cmdPerJuridica.ResetBackColor()
            End If
            ' These fields are set for both person types.
            txtNombreComercial.EditValue = oResult("nombre_comercial")
            txtDireccion.EditValue = oResult("direccion")
            txtTelefono.EditValue = oResult("telefono")
            rgExtranjero.EditValue = oResult("extranjero")
        Catch ex As Exception
            ' Any exception, a failed lookup or a bad number alike, shows this same connectivity
            ' message and leaves the fields already set as they are.
            AlertControl1.Show(Me, "Denegado", "Verifique si tiene acceso a Internet ó intente mas tarde.", "", My.Resources.problema)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Widens the document box to 20 characters for the listed credentials. A later change of
    ''' cbTipoDoc resets MaxLength to 8, 11 or 15 and undoes this.
    ''' </summary>
    Public Sub personaliza()
        Select Case General.CredencialSistema

            Case General.eCredencial.SyvaTia, General.eCredencial.Flor, General.eCredencial.Cueros, General.eCredencial.DraraVia

                txtNroDoc.Properties.MaxLength = 20

        End Select
    End Sub



    ''' <summary>
    ''' Starts the location cascade. A chosen country limits departments to tipo_ubigeo 1 rows of
    ''' that country. With no country, focus returns to the country combo.
    ''' </summary>
    Private Sub cboPais_Actualizado(Valor As String) Handles cboPais.Actualizado
        If cboPais.Codigo <> Nothing Then
            ' The department combo is emptied before its filter changes, so a department from the
            ' previous country does not stay selected.
            cboDepartamento.Limpiar()
            Dim PaisUbigeo As String = cboPais.Tabla.Rows(0)("codigo_ubigeo_real")

            cboDepartamento.Filtro = "codigo_pais='" + cboPais.Codigo + "' and tipo_ubigeo=1 "
        Else
            cboPais.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Provinces are matched to the department by code prefix. The province list is always emptied,
    ''' even when no department row is available.
    ''' </summary>
    Private Sub cboDepartamento_Actualizado(Valor As String) Handles cboDepartamento.Actualizado
        cboProvincia.Limpiar()
        If cboDepartamento.Tabla IsNot Nothing Then
            If cboDepartamento.Tabla.Rows.Count > 0 Then
                Dim DepartamentoUbigeo As String = cboDepartamento.Tabla.Rows(0)("codigo_ubigeo_real")
                ' Only the first two characters of the department's codigo_ubigeo_real are used. A
                ' department code starting with 15 lists only tipo_ubigeo 2 rows whose code starts
                ' with 15.
                cboProvincia.Filtro = "codigo_pais='" + cboPais.Codigo + "' and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='" +
                DepartamentoUbigeo.Substring(0, 2) + "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same scheme one level down, using a four-character prefix.
    ''' </summary>
    Private Sub cboProvincia_Actualizado(Valor As String) Handles cboProvincia.Actualizado
        cboDistrito.Limpiar()
        If cboProvincia.Tabla IsNot Nothing Then

            If cboProvincia.Tabla.Rows.Count > 0 Then
                Dim ProvinciaUbigeo As String = cboProvincia.Tabla.Rows(0)("codigo_ubigeo_real")
                Dim DepartamentoUbigeo As String = ProvinciaUbigeo.Substring(0, 4)
                ' A province code starting with 1501 lists only tipo_ubigeo 3 rows starting with
                ' 1501.
                cboDistrito.Filtro = "codigo_pais='" + cboPais.Codigo + "' and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" +
                ProvinciaUbigeo.Substring(0, 4) + "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The last level. The district's codigo_ubigeo_real becomes the displayed ubigeo, and the box
    ''' stays blank when no district row exists.
    ''' </summary>
    Private Sub cboDistrito_Actualizado(Valor As String) Handles cboDistrito.Actualizado
        txtUbigeo.Text = ""
        If cboDistrito.Tabla IsNot Nothing Then
            If cboDistrito.Tabla.Rows.Count > 0 Then
                Dim pDistrito As String = cboDistrito.Tabla.Rows(0)("codigo_ubigeo_real")
                txtUbigeo.EditValue = pDistrito
            Else

            End If

        Else

        End If
    End Sub

    ''' <summary>
    ''' Switches the form to legal person. Flag_PNatural is set before Cargar_Tipo_Persona runs, and
    ''' the highlight and both check boxes are set together so only one type ever appears selected.
    ''' </summary>
    Private Sub cmdPerJuridica_Click(sender As Object, e As EventArgs) Handles cmdPerJuridica.Click
        Flag_PNatural = "N"
        Cargar_Tipo_Persona()

        cmdPerJuridica.BackColor = Color.LightYellow
        cmdPerNatural.ResetBackColor()
        btnPerJuridica.Checked = True
        btnPerNatural.Checked = False
    End Sub

    ''' <summary>
    ''' Mirror of the legal-person handler with flag "S".
    ''' </summary>
    Private Sub cmdPerNatural_Click(sender As Object, e As EventArgs) Handles cmdPerNatural.Click
        Flag_PNatural = "S"
        Cargar_Tipo_Persona()
        ' A person chosen here is asked for the birthday again (a company's Cargar_Tipo_Persona ticked it off).
        chkNoCumple.Checked = False
        cmdPerNatural.BackColor = Color.LightYellow
        cmdPerJuridica.ResetBackColor()
        btnPerJuridica.Checked = False
        btnPerNatural.Checked = True
    End Sub



    ''' <summary>
    ''' Reloads the areas for the chosen zone. A Nothing or empty value is normalised to "0" first,
    ''' so the CInt below never sees an empty string.
    ''' </summary>
    Private Sub cbZona_EditValueChanged(sender As Object, e As EventArgs) Handles cbZona.EditValueChanged
        Dim idzona As String = "0"
        If cbZona.EditValue Is Nothing Then
            idzona = "0"
        Else
            idzona = cbZona.EditValue.ToString
        End If
        If idzona = "" Then
            idzona = "0"
        End If

        Dim flag As Integer = 1
        ' A blank text or zone 0 leaves the current area list untouched instead of loading every
        ' area.
        If cbZona Is Nothing Or cbZona.EditValue Is Nothing Or cbZona.Text = "" Or CInt(idzona) = 0 Then
            flag = 0
        End If

        If flag > 0 Then
            cbArea.Properties.DataSource = Area_Comercial_BL.Listar_Todos(" b.idzona=" & cbZona.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Loads modules only when both a zone and an area are chosen, each normalised to "0" when
    ''' empty, as in the zone handler.
    ''' </summary>
    Private Sub cbArea_EditValueChanged(sender As Object, e As EventArgs) Handles cbArea.EditValueChanged

        Dim idzona As String = "0"
        If cbZona.EditValue Is Nothing Then
            idzona = "0"
        Else
            idzona = cbZona.EditValue.ToString
        End If
        If idzona = "" Then
            idzona = "0"
        End If

        Dim idarea As String = "0"
        If cbArea.EditValue Is Nothing Then
            idarea = "0"
        Else
            idarea = cbArea.EditValue.ToString
        End If
        If idarea = "" Then
            idarea = "0"
        End If

        Dim flagzona As Integer = 1
        If cbZona Is Nothing Or cbZona.EditValue Is Nothing Or cbZona.Text = "" Or CInt(idzona) = 0 Then
            flagzona = 0
        End If

        Dim flagarea As Integer = 1
        If cbArea Is Nothing Or cbArea.EditValue Is Nothing Or cbArea.Text = "" Or CInt(idarea) = 0 Then
            flagarea = 0
        End If

        ' Both ids are inserted into the filter, so a module list always belongs to one zone and
        ' area pair.
        If flagzona > 0 And flagarea > 0 Then
            cbModulo.Properties.DataSource = Modulo_Comercial_BL.Listar_Todos(" a.idzona=" & cbZona.EditValue & " and a.idarea = " & cbArea.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Runs Buscar_Nro_Doc whenever the document box loses focus, except in the case below.
    ''' </summary>
    Private Sub txtNroDoc_LostFocus1(sender As Object, e As EventArgs) Handles txtNroDoc.LostFocus


        ' The lookup is skipped only when the configured usuario_id is "Q" and the machine name is
        ' one of the listed ones. Any other user or machine goes on to Buscar_Nro_Doc.
        If ConfigurationManager.AppSettings.Item("usuario_id") = "Q" And
                (Definiciones.Maquina() = "PC-SOPORTE1" Or
                Definiciones.Maquina() = "WS2016-AD" Or
                Definiciones.Maquina() = "LENOVO-10" Or
                Definiciones.Maquina() = "PC-SOPORTE2" Or
                Definiciones.Maquina() = "SB-PRUEBAS2" Or
                Definiciones.Maquina() = "WSERVER01" Or
                Definiciones.Maquina() = "PC-SOPORTE3") Then

            Exit Sub

        End If

        Buscar_Nro_Doc()
    End Sub

    ''' <summary>
    ''' Ticks the wholesaler box only when the channel description is exactly "MAYORISTAS". Any
    ''' other channel unticks it.
    ''' </summary>
    Private Sub cboClienteCanalCliente_Actualizado(Valor As String) Handles cboClienteCanalCliente.Actualizado
        If cboClienteCanalCliente.Descripcion = "MAYORISTAS" Then
            chkMayorista.Checked = True
        Else
            chkMayorista.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Adds a row to TB_Dist. The checks run top-down, and the first missing value shows its alert,
    ''' takes focus and stops, so the row is built only when every combo and the address are filled.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If cboPais2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un País", "", My.Resources.problema)
            cboPais2.Focus()
            Exit Sub
        End If

        If cboDepartamento2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Departamento", "", My.Resources.problema)
            cboDepartamento2.Focus()
            Exit Sub
        End If

        If cboProvincia2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Provincia ", "", My.Resources.problema)
            cboProvincia2.Focus()
            Exit Sub
        End If

        If cboDistrito2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Distrito", "", My.Resources.problema)
            cboDistrito2.Focus()
            Exit Sub
        End If

        If cbZona2.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "No ha elegido la Zona.", "", My.Resources.problema)
            cbZona2.Focus()
            Exit Sub
        End If

        If cboAgencia2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Agencia", "", My.Resources.problema)
            cboAgencia2.Focus()
            Exit Sub
        End If

        If txtDireccion2.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe Ingresar Dirección", "", My.Resources.problema)
            txtDireccion2.Focus()
            Exit Sub
        End If


        ' The new row gets its columns from the second set of location, zone and agency controls.
        ' The identity and person id are copied from BE.
        Dim _Dist As DataRow
        _Dist = TB_Dist.NewRow
        ' SECUENCIA is the highest SECUENCIA in the table plus one, so numbers stay unique after
        ' a delete.
        Dim k As Integer = TB_Dist.Select().Select(Function(r) CInt(r("SECUENCIA"))).DefaultIfEmpty(0).Max()
        _Dist.Item("SECUENCIA") = k + 1
        _Dist.Item("NUMERO_IDENTIDAD") = BE.Numero_Identidad
        _Dist.Item("AGENCIA") = cboAgencia2.Descripcion
        _Dist.Item("DIRECCION") = txtDireccion2.EditValue
        _Dist.Item("DEPARTAMENTO") = cboDepartamento2.Descripcion
        _Dist.Item("PROVINCIA") = cboProvincia2.Descripcion
        _Dist.Item("DISTRITO") = cboDistrito2.Descripcion
        _Dist.Item("ZONA") = cbZona2.Text
        _Dist.Item("IDAGENCIA") = cboAgencia2.Codigo
        _Dist.Item("IDZONA") = cbZona2.EditValue
        ' The ubigeo comes from the district combo's first table row, the same value
        ' cboDistrito2_Actualizado shows in txtUbigeo2.
        _Dist.Item("UBIGEO") = cboDistrito2.Tabla.Rows(0)("codigo_ubigeo_real")
        _Dist.Item("IDPERSONA") = BE.IdPersona
        _Dist.Item("OBSERVACION") = txtObservacion2.EditValue
        TB_Dist.Rows.Add(_Dist)
        ' The grid is rebound and refreshed so the new row appears at once with fitted columns.
        gcPrincipal.DataSource = TB_Dist
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()


    End Sub

    ''' <summary>
    ''' Removes the focused grid row from TB_Dist, matched by its SECUENCIA.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        ' A SECUENCIA of 0 means no row is selected. Rows added here start at 1, because the
        ' maximum of an empty table defaults to 0.
        If gvPrincipal.GetFocusedRowCellValue("SECUENCIA") <> 0 Then
            Dim oRow As DataRow
            oRow = TB_Dist.Select("SECUENCIA = " & gvPrincipal.GetFocusedRowCellValue("SECUENCIA")).FirstOrDefault
            oRow.Delete()
            ' Delete only marks the row. AcceptChanges removes it for good, so it vanishes from
            ' the grid and no longer counts in the next SECUENCIA maximum.
            TB_Dist.AcceptChanges()
            gcPrincipal.DataSource = TB_Dist
            gvPrincipal.RefreshData()
            gvPrincipal.BestFitColumns()

        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' The second location cascade repeats the first, feeding the address rows of btnAgregar
    ''' instead of the main fields.
    ''' </summary>
    Private Sub cboPais2_Actualizado(Valor As String) Handles cboPais2.Actualizado
        If cboPais2.Codigo <> Nothing Then
            cboDepartamento2.Limpiar()
            Dim PaisUbigeo As String = cboPais2.Tabla.Rows(0)("codigo_ubigeo_real")

            cboDepartamento2.Filtro = "codigo_pais='" + cboPais2.Codigo + "' and tipo_ubigeo=1 "
        Else
            cboPais2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Two-character department prefix, as in the main cascade.
    ''' </summary>
    Private Sub cboDepartamento2_Actualizado(Valor As String) Handles cboDepartamento2.Actualizado
        cboProvincia2.Limpiar()
        If cboDepartamento2.Tabla IsNot Nothing Then
            If cboDepartamento2.Tabla.Rows.Count > 0 Then
                Dim DepartamentoUbigeo As String = cboDepartamento2.Tabla.Rows(0)("codigo_ubigeo_real")
                cboProvincia2.Filtro = "codigo_pais='" + cboPais2.Codigo + "' and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='" +
                DepartamentoUbigeo.Substring(0, 2) + "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Four-character province prefix, as in the main cascade.
    ''' </summary>
    Private Sub cboProvincia2_Actualizado(Valor As String) Handles cboProvincia2.Actualizado
        cboDistrito2.Limpiar()
        If cboProvincia2.Tabla IsNot Nothing Then

            If cboProvincia2.Tabla.Rows.Count > 0 Then
                Dim ProvinciaUbigeo As String = cboProvincia2.Tabla.Rows(0)("codigo_ubigeo_real")
                Dim DepartamentoUbigeo As String = ProvinciaUbigeo.Substring(0, 4)
                cboDistrito2.Filtro = "codigo_pais='" + cboPais2.Codigo + "' and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" +
                ProvinciaUbigeo.Substring(0, 4) + "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the chosen district's ubigeo in txtUbigeo2, or blank when none.
    ''' </summary>
    Private Sub cboDistrito2_Actualizado(Valor As String) Handles cboDistrito2.Actualizado
        txtUbigeo2.Text = ""
        If cboDistrito2.Tabla IsNot Nothing Then
            If cboDistrito2.Tabla.Rows.Count > 0 Then
                Dim pDistrito As String = cboDistrito2.Tabla.Rows(0)("codigo_ubigeo_real")
                txtUbigeo2.EditValue = pDistrito
            Else

            End If

        Else

        End If
    End Sub

    ''' <summary>
    ''' All five name boxes share one key filter.
    ''' </summary>
    Private Sub txtRazonSocial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRazonSocial.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    Private Sub txtNombreComercial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNombreComercial.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    Private Sub txtNombre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNombre.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    Private Sub txtApeMaterno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtApeMaterno.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    Private Sub txtApePaterno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtApePaterno.KeyPress
        CaracteresEspeciales(sender, e)
    End Sub

    ''' <summary>
    ''' Filters keystrokes for name fields. Letters, digits, control keys such as Backspace, and , -
    ''' . _ &amp; / and space pass, while any other key is swallowed by setting Handled; typing "@"
    ''' or "#" does nothing.
    ''' </summary>
    Sub CaracteresEspeciales(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        If Char.IsLetterOrDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = "," Then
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

    ''' <summary>
    ''' Checks a string by Tipo: 1 email, 2 eight-digit number, 3 eleven-digit number, 4 any word
    ''' character. Null, empty or an unknown Tipo returns False.
    ''' </summary>
    Private Function ValidaEmailDni(ByVal Tipo As Integer, ByVal Cadena As String) As Boolean
        If (String.IsNullOrEmpty(Cadena)) Then
            Return (False)
        End If

        Dim EmailPattern As String = "^(?("")("".+?(?<!\\)""@)|" +
                                           "(([0-9a-z]((\.(?!\.))|[-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)(?<=[0-9a-z])@))" +
                                           "(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9][\-a-z0-9]{0,22}[a-z0-9]))" +
                                           "$"

        Dim sDNIPattern As String = "([0-9])$"

        Dim PalabraPattern As String = "[\w]"


        Dim bolRet As Boolean
        'CORREO
        Select Case Tipo
            Case 1
                bolRet = (Regex.IsMatch(Cadena, EmailPattern, RegexOptions.IgnoreCase))
            Case 2
                ' Length is checked first, then Int32.Parse must succeed. "12345678" passes, while
                ' "1234567A" throws and returns False.
                If Cadena.Length = 8 Then
                    Try
                        Dim numero As Integer = (Int32.Parse(Cadena) / 1)
                        bolRet = True
                    Catch exArgumen As Exception
                        bolRet = False
                    End Try
                Else
                    bolRet = False
                End If
            Case 3
                ' Eleven digits can exceed Int32, so Int64 is used. For example 20123456789 parses
                ' as Long.
                If Cadena.Length = 11 Then
                    Try
                        Dim numero As Long = (Int64.Parse(Cadena) / 1)
                        bolRet = True

                    Catch ex As Exception
                        bolRet = False
                    End Try
                Else
                    bolRet = False
                End If

            Case 4
                ' The pattern has no anchors, so one letter, digit or underscore anywhere in the
                ' string is enough.
                bolRet = (Regex.IsMatch(Cadena, PalabraPattern, RegexOptions.IgnoreCase))

            Case Else
                bolRet = False
        End Select

        Return bolRet
    End Function

    ''' <summary>
    ''' Backspace and Enter always pass. Document type "03" also accepts letters, and every other
    ''' type accepts only digits.
    ''' </summary>
    Private Sub txtNroDoc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNroDoc.KeyPress
        If Not e.KeyChar = ChrW(Keys.Back) Then
            If Not e.KeyChar = ChrW(Keys.Enter) Then
                Dim esNro As Boolean = Char.IsNumber(e.KeyChar)

                If cbTipoDoc.EditValue = "03" Then
                    Dim esLetra As Boolean = IsLetters(e.KeyChar)
                    If esNro Or esLetra Then
                    Else
                        e.Handled = True
                    End If
                Else
                    If esNro Then

                    Else
                        e.Handled = True
                    End If
                End If
            Else
            End If
        Else

        End If
    End Sub
    ''' <summary>
    ''' A new document type clears the number and sets its length: "01" allows 11, "02" allows 8,
    ''' and any other type 15, matching the lengths ValidaEmailDni checks for types 3 and 2.
    ''' </summary>
    Private Sub cbTipoDoc_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoDoc.EditValueChanged
        txtNroDoc.EditValue = ""
        Select Case cbTipoDoc.EditValue
            Case "01"
                txtNroDoc.Properties.MaxLength = 11
            Case "02"
                txtNroDoc.Properties.MaxLength = 8
            Case Else
                txtNroDoc.Properties.MaxLength = 15
        End Select
    End Sub

    ''' <summary>
    ''' Returns True when every character passes the check, so an empty string gives True. Here it
    ''' receives the single typed key.
    ''' </summary>
    Private Shared Function IsLetters(ByVal sCaracteres As String) As Boolean

        For Each c As Char In sCaracteres
            If (Char.IsLetter(c) OrElse c.ToString() = "32") Then

            Else
                Return False
            End If
        Next
        Return True
    End Function


End Class
