' Form for creating or editing one responsable record. On load, Inicio sets the captions. When
' Id_Registro is nonzero, it also loads the record through Responsable_BL.Obtener, fills the
' description and state editors, and keeps the audit id. Grabar validates the editors and copies
' them into the shared BE entity. For new records only, it rejects a name already in
' TBResponsable; it then calls Nuevo or actualiza and closes the form on success. Id_Registro must
' be set before the form loads, and errors are shown through AlertControl1 rather than rethrown.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars
Public Class ProductoNuevo
    ''' <summary>
    ''' In edit mode Inicio replaces this instance with the loaded entity, so any fields the form
    ''' does not set keep their loaded values when saved.
    ''' </summary>
    Private BE As New Fase_Responsable_BE
    ''' <summary>
    ''' Stays 0 for new records; in edit mode it holds the loaded audit id, which Grabar writes
    ''' back.
    ''' </summary>
    Dim IdAuditoria As Integer
    Property Id_Registro() As Integer
    ''' <summary>
    ''' Existing rows used only for the duplicate-name check; when it is Nothing, that check is
    ''' skipped.
    ''' </summary>
    Property TBResponsable() As DataTable
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub


    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Marca_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            Dim Opcion As String
            ValidaUsuario()
            ' _Id_Registro is the backing field of Id_Registro; 0 means a new record.
            If _Id_Registro = 0 Then
                Opcion = "responsable"
                lbResponsable.Caption = Opcion
                Me.Text = Opcion
            Else
                Opcion = "Responsable (# " & _Id_Registro & ")"
                lbResponsable.Caption = Opcion
                Me.Text = "responsable (# " & _Id_Registro & ")"

                BE = Responsable_BL.Obtener(_Id_Registro)
                txtDesc.EditValue = BE.responsable
                chEstado.EditValue = BE.codigo_estado
                IdAuditoria = BE.idauditoria
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Grabar()
        Try
            ' If any validation rule fails, nothing is saved and the form stays open.
            If DxValidationProvider1.Validate = False Then Exit Sub
            BE.idresponsable = _Id_Registro
            BE.responsable = txtDesc.EditValue
            BE.codigo_estado = chEstado.EditValue

            BE.idauditoria = IdAuditoria

            If Me.Id_Registro = 0 Then 'Verificando Duplicidad de Nombre 
                If Not IsNothing(TBResponsable) Then
                    ' Single quotes are doubled so a name such as O'Neil still forms a valid
                    ' filter string literal.
                    Dim filas() As DataRow = TBResponsable.Select("responsable='" & Replace(CStr(txtDesc.EditValue), "'", "''") & "'")
                    ' The first matching row shows the alert and exits, so the loop body runs at
                    ' most once.
                    For Each fila As DataRow In filas
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un responsable duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                If Responsable_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo responsable: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    ' The form closes only after a successful save, so a failed save leaves the
                    ' entered data for another try.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Responsable_BL.actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Fase: " & txtDesc.EditValue, "Ok", My.Resources.ok)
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
