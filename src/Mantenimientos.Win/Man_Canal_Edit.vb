' An edit form for one channel record. On load it shows the record given by Id_Registro, where
' zero means a new record. On save it validates the input and rejects a name already in the
' caller's TBCanal table. It then inserts or updates through Reposiciones_Canal_BL and closes.
' Id_Registro and TBCanal must be set before the form loads. Errors are shown in an alert instead
' of being raised.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Canal_Edit

    ''' <summary>
    ''' BE keeps the record loaded by Obtener until Grabar, so any fields this form does not edit
    ''' are saved with their loaded values.
    ''' </summary>
    Dim BE As New Reposiciones_Canal_BE
    Dim IdAuditoria As Integer


    Public Property Id_Registro As Integer


    ''' <summary>
    ''' TBCanal lists the existing channels and is used only for the duplicate-name check; when it
    ''' is Nothing, that check is skipped.
    ''' </summary>
    Public Property TBCanal As DataTable

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_canal_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()

            ' An id of zero means a new record, so the captions carry no number and nothing is
            ' loaded.
            If _Id_Registro = 0 Then
                lbCanal.Caption = "Canal"
                Me.Text = "Canal"
            Else
                lbCanal.Caption = "Canal (# " & _Id_Registro & ")"
                Me.Text = "Canal (# " & _Id_Registro & ")"
                BE = [Reposiciones_Canal_BL].Obtener(_Id_Registro)
                txtCanal.EditValue = BE.Canal
                txtCodigo.EditValue = BE.IdCanal
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try

            If Not DxValidationProvider1.Validate() Then Exit Sub


            ' For a new record this sets IdCanal to zero before Nuevo is called.
            BE.IdCanal = _Id_Registro
            BE.Canal = txtCanal.EditValue

            If Id_Registro = 0 Then


                If Not IsNothing(TBCanal) Then

                    ' Single quotes are doubled so a name such as O'Neil stays a valid filter
                    ' literal; any match at all stops the save at the first row found.
                    Dim keySearch() As DataRow = TBCanal.Select("canal='" & Replace(CStr(txtCanal.EditValue), "'", "''") & "'")
                    For Each row As DataRow In keySearch

                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un canal duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub

                    Next
                End If

            Else

                If Not IsNothing(TBCanal) Then

                    ' The record's own row is excluded by its idcanal, so an edited record may
                    ' keep its name: editing id 5 named "TV" matches only rows named "TV" other
                    ' than 5.
                    Dim keySearch() As DataRow = TBCanal.Select("canal='" & Replace(CStr(txtCanal.EditValue), "'", "''") & "' and idcanal <> " & txtCodigo.EditValue)
                    For Each row As DataRow In keySearch

                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un canal duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub

                    Next
                End If
            End If



            ' On success the form shows a confirmation and closes; on a false return it stays
            ' open, so the user can retry.
            If Id_Registro = 0 Then

                If [Reposiciones_Canal_BL].Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo canal: " & txtCanal.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If

            Else

                If [Reposiciones_Canal_BL].Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el canal: " & txtCanal.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
