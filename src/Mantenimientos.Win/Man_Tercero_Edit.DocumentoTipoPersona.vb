' Checks a typed identity document and toggles the form between natural-person and legal-entity
' fields. Buscar_Nro_Doc validates the number, then looks up whether a person with that document
' type and number already exists, reloading the form on that person when allowed. The shared flag
' Buscar_NroDoc gates every search: it is cleared while a search runs or focus returns to the
' number box, so calls made in that window return at once. Cargar_Tipo_Persona reads Flag_PNatural
' to decide which name fields appear.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Controls
Partial Public Class Man_Tercero_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing unless Buscar_NroDoc is True and both a document type and a non-empty number
    ''' are present.
    ''' </summary>
    Public Sub Buscar_Nro_Doc()
        Dim Id_Persona As Integer
        Try
            If Buscar_NroDoc Then
                If cbTipoDoc.EditValue <> Nothing And txtNroDoc.EditValue <> "" Then
                    ' Format checks are skipped entirely for the two listed credentials. Document
                    ' types other than "01" and "02" are never checked.
                    If Not General.CredencialSistema = General.eCredencial.Credencial_40 And Not General.CredencialSistema = General.eCredencial.Credencial_84 Then
                        If cbTipoDoc.EditValue = "01" Then
                            If Not Persona_BL.Verifica_RUC(CStr(txtNroDoc.EditValue)) Then
                                AlertControl1.Show(Me, "Error", "El Nro. R.U.C no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False
                                txtNroDoc.Focus()
                                Buscar_NroDoc = True
                                Exit Sub
                            End If
                        ElseIf cbTipoDoc.EditValue = "02" Then
                            ' Type "02" passes only on an exact length of 8, so "1234567" or
                            ' "123456789" is rejected.
                            If Not txtNroDoc.EditValue.ToString().Length = 8 Then
                                AlertControl1.Show(Me, "Error", "El Nro. D.N.I no es valido", "error", My.Resources.problema)
                                Buscar_NroDoc = False
                                txtNroDoc.Focus()
                                Buscar_NroDoc = True
                                Exit Sub
                            End If
                        End If
                    End If
                    Buscar_NroDoc = False
                    ' The lookup uses only the document type and number.
                    Id_Persona = Persona_BL.Obtener_IdPersona(0, "", CStr(cbTipoDoc.EditValue), CStr(txtNroDoc.EditValue))
                    ' A match that is the record already being edited is not treated as a
                    ' duplicate.
                    If Id_Persona > 0 And Not Id_Persona = _Id_Registro Then
                        ' When the count returns zero, the form switches to the existing person
                        ' and reloads through Inicio instead of reporting a duplicate.
                        If Persona_BL.Contar_Registro(Id_Persona, 5) = 0 Then
                            _Id_Registro = Id_Persona
                            Inicio()
                            Exit Sub
                        End If
                        AlertControl1.Show(Me, "Error", "El Nro. Identidad ya existe", "error", My.Resources.problema)
                        Buscar_NroDoc = False
                        txtNroDoc.Focus()
                        Buscar_NroDoc = True
                        Exit Sub
                    End If
                    Buscar_NroDoc = True
                End If
            End If
        Catch ex As Exception
            ' Re-arms the flag so a failed lookup does not block later searches.
            Buscar_NroDoc = True
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Cargar_Tipo_Persona()
        ' Only "S" selects a natural person. Any other value, including an empty one, shows the
        ' business-name field instead.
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
End Class
