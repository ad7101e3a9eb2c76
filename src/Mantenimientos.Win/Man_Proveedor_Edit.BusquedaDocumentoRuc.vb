' Supplier edit form code that checks the identity document, fills name and address fields from a
' lookup by R.U.C, shows or hides fields by person type and foreign flag, and handles the contacts
' and bank-account grids. Buscar_Nro_Doc runs only while Buscar_NroDoc is True. It clears the flag
' around focus changes and reloads and sets it back afterwards, so a call made in the meantime
' finds it False and does nothing. When the document belongs to another person already stored, the
' form either switches to that person or reports a duplicate. The two KeyPress handlers and
' limpiarCadenaNombreFichero allow nearly the same characters: letters, digits, space and , - . _
' & /.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Collections
Imports DevExpress.XtraGrid.Views

Partial Public Class Man_Proveedor_Edit
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Fields"

#End Region


    Public Sub Buscar_Nro_Doc()

        Try
            If Buscar_NroDoc = True Then
                ' Both a document type and a non-empty number are needed. Because And does not
                ' short-circuit, both sides are always evaluated.
                If cbTipoDoc.EditValue <> Nothing And txtNroDoc.EditValue <> "" Then
                    ' For the ALSATRO credentials the format checks are skipped, but the duplicate
                    ' lookup below still runs.
                    If General.CredencialSistema <> General.eCredencial.ALSATRO And General.CredencialSistema <> General.eCredencial.ALSATRO_STAR Then
                        Dim rpta As Boolean

                        ' Only types "01" and "02" get a format check. Any other type goes
                        ' straight to the duplicate lookup.
                        If cbTipoDoc.EditValue = "01" Then 'R.U.C
                            rpta = Persona_BL.Verifica_RUC(txtNroDoc.EditValue)
                            If rpta = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. R.U.C no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False
                                txtNroDoc.Focus()
                                Buscar_NroDoc = True
                                Exit Sub
                            End If
                        ElseIf cbTipoDoc.EditValue = "02" Then 'D.N.I
                            ' Only the length is checked, so "1234567A" passes as a D.N.I while
                            ' "1234567" is rejected.
                            rpta = txtNroDoc.EditValue.ToString.Length = 8
                            If rpta = False Then
                                AlertControl1.Show(Me, "Error", "El Nro. D.N.I no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False
                                txtNroDoc.Focus()
                                Buscar_NroDoc = True
                                Exit Sub
                            End If
                        End If

                    End If


                    Buscar_NroDoc = False
                    Dim Id_Persona As Integer
                    ' A result above zero means a person with this type and number exists.
                    Id_Persona = Persona_BL.Obtener_IdPersona(0, "", cbTipoDoc.EditValue, txtNroDoc.EditValue)
                    ' Matching the current _Id_Registro is ignored, so re-entering the record's
                    ' own document is not reported as a duplicate.
                    If Id_Persona > 0 And Id_Persona <> _Id_Registro Then
                        ' A count of zero for this person with argument 2 lets the form adopt that
                        ' person: _Id_Registro takes the found Id and Inicio reloads. Leaving here
                        ' skips the final restore, so the flag stays as Inicio leaves it.
                        If Persona_BL.Contar_Registro(Id_Persona, 2) = 0 Then
                            _Id_Registro = Id_Persona
                            Inicio()
                            Exit Sub
                        Else
                            AlertControl1.Show(Me, "Error", "El Nro. Identidad ya existe", "error", My.Resources.problema)
                            Buscar_NroDoc = False
                            txtNroDoc.Focus()
                            Buscar_NroDoc = True
                        End If

                    End If
                    ' Reached when no other person was found or a duplicate was reported, so the
                    ' next search can run.
                    Buscar_NroDoc = True
                End If

            End If
        Catch ex As Exception
            ' Restoring the flag first keeps a failed lookup from blocking every later search.
            Buscar_NroDoc = True
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Cargar_Tipo_Persona()

        ' Only "S" gives the natural-person layout. Any other value, including empty, shows the
        ' razón social field instead.
        If Flag_PNatural = "S" Then
            btnPerNatural.Checked = True
            btnPerJuridica.Checked = False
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
            btnPerJuridica.Checked = True
            lbRazonSocial.Visible = True
            txtRazonSocial.Visible = True


            lbApePaterno.Visible = False
            lbApeMaterno.Visible = False
            lbNombre.Visible = False

            txtApePaterno.Visible = False
            txtApeMaterno.Visible = False
            txtNombre.Visible = False
        End If

    End Sub
    Public Sub Extranjero()
        ' Only "S" shows the country selector. Any other value hides it.
        If rgExtranjero.EditValue = "S" Then
            lbPais.Visible = True
            busPais.Visible = True
        Else
            lbPais.Visible = False
            busPais.Visible = False
        End If
    End Sub
    Public Sub Exportar()
        ' Tab 2 exports the contacts grid and tab 3 the bank accounts. Any other selected tab
        ' makes this do nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Dim StrArchivoTemp As String
            ' A random name in the temp folder gets the suffix, e.g. "a1b2c3d4.x5y_Contactos.xls".
            ' No other file is created beside it.
            StrArchivoTemp = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName() + "_Contactos.xls")
            GridView1.ExportToXls(StrArchivoTemp)

            AlertControl1.Show(Me, "Exportar a Excel",
            "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica",
            "OK", My.Resources.ok)

            'lanzar el libro
            System.Diagnostics.Process.Start(StrArchivoTemp)
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
            Dim StrArchivoTemp As String
            StrArchivoTemp = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName() + "_Cuentas.xls")
            gvBancos.ExportToXls(StrArchivoTemp)

            AlertControl1.Show(Me, "Exportar a Excel",
            "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica",
            "OK", My.Resources.ok)

            'lanzar el libro
            System.Diagnostics.Process.Start(StrArchivoTemp)

        End If
    End Sub
    Public Sub Eliminar_Contacto()
        ' A focused row with secuencia above zero is required before anything is asked or removed.
        If GridView1.GetFocusedRowCellValue("secuencia") > 0 Then
            If MessageBox.Show("Eliminar el Registro: " & GridView1.GetFocusedRowCellValue("contacto"), "Eliminar",
                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' The confirmation and alert name the focused row, but DeleteSelectedRows removes
                ' every selected row from the grid. Nothing here touches the database.
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Contacto: " & GridView1.GetFocusedRowCellValue("contacto"), "ok", My.Resources.ok)
                GridView1.DeleteSelectedRows()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub Eliminar_Cuenta()
        ' Same rule as for contacts: a focused row with secuencia above zero, a confirmation
        ' naming numero_cuenta, then removal of the selected rows.
        If gvBancos.GetFocusedRowCellValue("secuencia") > 0 Then
            If MessageBox.Show("Eliminar el Registro: " & gvBancos.GetFocusedRowCellValue("numero_cuenta"), "Eliminar",
                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino la Cuenta Nº: " & gvBancos.GetFocusedRowCellValue("numero_cuenta"), "ok", My.Resources.ok)
                gvBancos.DeleteSelectedRows()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub personaliza()
        ' Only LANLALIX hides the miscellaneous-suppliers check box.
        Select Case General.CredencialSistema
            Case General.eCredencial.LANLALIX
                chProveedoresVarios.Visible = False
        End Select
    End Sub
    Private Sub btnBuscarRuc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarRuc.Click
        BuscarRucSunat()
    End Sub
    Public Sub BuscarRucSunat()
        Dim table As New Hashtable
        Try
            ' A R.U.C has 11 characters. An empty field counts as length zero and is rejected here.
            If Convert.ToString(txtNroDoc.EditValue).Length <> 11 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un documento Válido.", "", My.Resources.problema)
                Return
            End If
            ' The Hashtable indexer returns Nothing for a missing key, so any field the lookup
            ' leaves out ends up cleared below.
            table = Util.buscarRucSunat(txtNroDoc.EditValue)

            ' The two-character prefix is compared with the number 20. For example, "20123456789"
            ' fills razón social as a legal entity, while "10123456789" fills surnames and first
            ' names as a natural person.
            If (txtNroDoc.EditValue.ToString.Substring(0, 2) = 20) Then
                btnPerJuridica.Checked = True
                btnPerNatural.Checked = False
                ' Only the radio buttons change here. Field visibility is set by
                ' Cargar_Tipo_Persona.
                txtRazonSocial.EditValue = table("razon_social")
            Else
                txtApePaterno.EditValue = table("apellido_paterno")
                txtApeMaterno.EditValue = table("apellido_materno")
                txtNombre.EditValue = table("nombres")
                btnPerJuridica.Checked = False
                btnPerNatural.Checked = True
            End If

            txtNombreComercial.EditValue = table("nombre_comercial")
            txtDireccion.EditValue = table("direccion")
            ' Whatever the lookup returns for "extranjero" goes straight into the radio group, and
            ' only "S" shows the country selector.
            rgExtranjero.EditValue = table("extranjero")

        Catch ex As Exception
            ' Every exception, including a bad table entry, ends here with the same connectivity
            ' message, and fields already assigned keep their new values.
            AlertControl1.Show(Me, "Denegado", "Verifique si tiene acceso a Internet ó intente mas tarde.", "",
                                My.Resources.problema)
        End Try
    End Sub
    Private Sub txtRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRazonSocial.KeyPress
        ' Setting Handled to True swallows the key. Control characters pass so that Backspace
        ' still works. Pasted text does not raise KeyPress, so it is not filtered here.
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
    ''' Builds a copy of the text one character at a time. Characters in the list are kept and every
    ''' other character becomes sustituirPor, so "José*1" with "_" gives "Jos__1".
    ''' </summary>
    Function limpiarCadenaNombreFichero(ByVal cadenaTexto As String, ByVal sustituirPor As String) As String
        Dim cadenaLimpia As String
        Dim strCaracter, CaracteresExcluidos As String
        Dim longCadena, I As Integer

        longCadena = Len(cadenaTexto)
        If longCadena > 0 Then
            ' Despite its name, this is the set of characters that are kept. It has plain ASCII
            ' letters plus ñ and Ñ but no accented vowels, unlike Char.IsLetterOrDigit in the
            ' KeyPress handlers.
            CaracteresExcluidos = " 0123456789abcdefghijklmnñopqrstuvwxyzABCDEFGHIJKLMNÑOPQRSTUVWXYZ-_./&,"


            For I = 1 To longCadena
                ' Examinar caracter por caracter
                strCaracter = Mid(cadenaTexto, I, 1)
                ' InStr returns the 1-based position or 0, and any non-zero position counts as
                ' True.
                If InStr(CaracteresExcluidos, strCaracter) Then

                    cadenaLimpia += strCaracter 'añadir caracter
                Else
                    ' If sustituirPor is empty, unwanted characters are simply dropped.
                    cadenaLimpia += sustituirPor 'añadir caracter de sustitucion
                End If
            Next
        End If

        'retornar cadena libre de caracteres no deseados
        Return cadenaLimpia
    End Function

    ''' <summary>
    ''' Same allowed set as the razón social handler.
    ''' </summary>
    Private Sub txtNombreComercial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNombreComercial.KeyPress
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
End Class
