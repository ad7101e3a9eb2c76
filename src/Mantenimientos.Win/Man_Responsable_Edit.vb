' Edit form for one responsable record: Inicio runs on load and either leaves the fields empty for
' a new record (Id_Registro 0) or fills them from Responsable_BL.Obtener. Grabar validates the
' controls and copies their values into the shared BE entity with the stored audit id. For new
' records it first rejects names already in TBResponsable, then calls Nuevo or actualiza and
' closes the form on success. The caller must set Id_Registro and TBResponsable before the form
' loads.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Responsable_Edit

    ''' <summary>
    ''' Inicio replaces this entity with the loaded record and Grabar overwrites only some fields,
    ''' so the other loaded values are sent back unchanged.
    ''' </summary>
    Dim BE As Fase_Responsable_BE = New Fase_Responsable_BE
    ''' <summary>
    ''' Set only when an existing record is loaded; stays 0 for new ones and is copied into BE on
    ''' save.
    ''' </summary>
    Dim IdAuditoria As Integer
    Public Property Id_Registro As Integer
    ''' <summary>
    ''' Used only for the duplicate-name check on new records; if it is Nothing the check is
    ''' skipped.
    ''' </summary>
    Public Property TBResponsable As DataTable
    '--------------------------------------------------------------------------------
    ' Botones
    '--------------------------------------------------------------------------------
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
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
            ' A non-zero id loads the row and shows it in the caption, e.g. 7 gives "Responsable
            ' (# 7)".
            If _Id_Registro = 0 Then
                lbResponsable.Caption = "responsable"
                Me.Text = "responsable"
            Else
                lbResponsable.Caption = "Responsable (# " & _Id_Registro & ")"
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
            ' If a validation rule on the controls fails, the method stops and nothing is saved.
            If DxValidationProvider1.Validate() = False Then Exit Sub

            BE.idresponsable = _Id_Registro
            BE.responsable = txtDesc.EditValue
            BE.codigo_estado = chEstado.EditValue

            BE.idauditoria = Me.IdAuditoria

            If Me.Id_Registro = 0 Then
                If Not IsNothing(Me.TBResponsable) Then
                    ' Single quotes are doubled to form a valid Select literal, e.g. O'Neil
                    ' becomes responsable='O''Neil'.
                    Dim miArray() As DataRow = TBResponsable.Select("responsable='" & Replace(CStr(txtDesc.EditValue), "'", "''") & "'")
                    Dim drError As DataRow
                    ' The first matching row blocks the save, so the loop only tests whether any
                    ' match exists.
                    For Each drError In miArray
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un responsable duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            ' The form closes only when the business call returns True; otherwise it stays open.
            If Me.Id_Registro = 0 Then
                If Responsable_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo responsable: " & txtDesc.EditValue, "Ok", My.Resources.ok)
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

    Private Sub Man_Marca_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
End Class
