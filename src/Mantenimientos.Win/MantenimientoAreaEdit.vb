' Edit form for a single area record. On Load, Inicio either leaves the form blank for a new area
' or, when Id_Registro is nonzero, loads the record through Area_BL.Obtener and fills the fields.
' Grabar runs the validation provider, rejects names already present in TBArea, then calls
' Area_BL.Nuevo or Area_BL.Actualiza depending on Id_Registro. The form closes only after a
' successful save. The caller sets Id_Registro and TBArea before the form is shown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class MantenimientoAreaEdit
    ''' <summary>
    ''' Entity shared by Inicio and Grabar. In edit mode it is replaced by the object Obtener
    ''' returns, so Grabar sends back that loaded object with its fields overwritten.
    ''' </summary>
    Private BE As New Mantenimiento_BE.AreaBE
    Private IdAuditoria As Integer

    ''' <summary>
    ''' Zero means a new area, and any other value is the id to edit. It must be set before Load,
    ''' because Inicio reads it there.
    ''' </summary>
    Public Property Id_Registro As Integer

    ''' <summary>
    ''' Existing areas, used only for the duplicate-name check. When it is Nothing, Grabar saves
    ''' without checking.
    ''' </summary>
    Public Property TBArea As DataTable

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

            If _id_Registro = 0 Then
                lbArea.Caption = "Area"
                Me.Text = "Area"
            Else
                lbArea.Caption = "Area (# " & _id_Registro & ")"
                Me.Text = "Area (# " & _id_Registro & ")"

                BE = Area_BL.Obtener(_id_Registro)

                txtArea.EditValue = BE.Area
                txtCodigo.EditValue = BE.IdArea

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Grabar()

        Try
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If

            BE.IdArea = _id_Registro
            BE.Area = txtArea.EditValue

            If Id_Registro = 0 Then
                If Not IsNothing(TBArea) Then
                    ' Single quotes are doubled, so the name Area 'B' becomes the filter
                    ' AREA='Area ''B'''. Any matching row aborts the save on the loop's first
                    ' pass.
                    Dim Registros() As DataRow = TBArea.Select("AREA='" & Replace(CStr(txtArea.EditValue), "'", "''") & "'")
                    For Each Registro As DataRow In Registros
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una area duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBArea) Then
                    ' Rows carrying the record's own IDAREA are excluded, so saving an area under
                    ' its unchanged name is not counted as a duplicate.
                    Dim Registros() As DataRow = TBArea.Select("AREA='" & Replace(CStr(txtArea.EditValue), "'", "''") & "' and IDAREA <> " & txtCodigo.EditValue)
                    For Each Registro As DataRow In Registros
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una area duplicada, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                Dim ok As Boolean = Area_BL.Nuevo(BE)
                If ok Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Area: " & txtArea.EditValue, "Ok", My.Resources.ok)
                    ' On failure the form stays open with the user's input, so the save can be
                    ' retried.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim ok As Boolean = Area_BL.Actualiza(BE)
                If ok Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Area: " & txtArea.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub MantenimientoAreaEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
End Class
