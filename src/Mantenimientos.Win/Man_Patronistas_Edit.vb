' Windows form that creates a new patronista record or edits an existing one, depending on
' Id_Registro. On load, Inicio treats zero as a new record and otherwise fetches the entity
' through Patronistas_BL.Obtener and fills the editors. Grabar copies the editors back into that
' same entity and rejects a duplicate name for new records. It then calls Nuevo or Actualiza and
' closes the form on success. Id_Registro and TBPatronistas must be set before the form loads.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Patronistas_Edit
    ''' <summary>
    ''' One instance is shared by load and save, so on edit any entity fields that Grabar does not
    ''' overwrite keep their loaded values.
    ''' </summary>
    Dim BE As New Patronistas_BE
    ''' <summary>
    ''' Read on load and written back on save; it stays 0 for a new record.
    ''' </summary>
    Dim IdAuditoria As Integer
    Public Property Id_Registro As Integer
    ''' <summary>
    ''' Existing rows for the duplicate-name check; when Nothing, the check is skipped.
    ''' </summary>
    Public Property TBPatronistas As DataTable

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    Public Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' For an Integer, Nothing compares equal to 0, so both tests match only zero.
            If _Id_Registro = Nothing OrElse _Id_Registro = 0 Then
                lbAuditor.Caption = "Patronista"
                Me.Text = "Patronista"
            Else
                lbAuditor.Caption = "Patronista (# " & _Id_Registro & ")"
                Me.Text = "Patronista (# " & _Id_Registro & ")"
                BE = Patronistas_BL.Obtener(Me.Id_Registro)
                txtDesc.EditValue = BE.patronista
                txtAbrev.EditValue = BE.abreviado
                chEstado.EditValue = BE.codigo_estado
                IdAuditoria = BE.idauditoria
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()

        Try
            Dim rows() As DataRow

            If Not DxValidationProvider1.Validate Then Exit Sub
            BE.codigo_patronista = _Id_Registro
            BE.patronista = txtDesc.EditValue
            BE.abreviado = txtAbrev.EditValue
            BE.codigo_estado = chEstado.EditValue
            BE.idauditoria = IdAuditoria

            If Id_Registro = 0 Then
                If Not IsNothing(TBPatronistas) Then
                    ' Quotes are doubled so that O'Neil becomes 'O''Neil' in the filter
                    ' expression, which matches the patronista column exactly.
                    rows = TBPatronistas.Select("patronista='" & Replace(CStr(txtDesc.EditValue), "'", "''") & "'")
                    ' The loop only tests whether any row matched: the first match alerts and
                    ' leaves without saving.
                    For Each dr As DataRow In rows
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un Patronista duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            ' Only a successful save closes the form. On failure it stays open with the entered
            ' values.
            If Id_Registro = 0 Then
                If Patronistas_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Patronista: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Patronistas_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Patronista: " & txtDesc.EditValue, "Ok", My.Resources.ok)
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
