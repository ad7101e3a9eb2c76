' A WinForms dialog that creates or updates a single operator record. The caller sets Id_Registro
' (zero for a new record) and, optionally, TBOperadores before the form loads. Inicio then fills
' the fields for an existing record through Operadores_BL.Obtener. Grabar validates the required
' fields, rejects a name already present in TBOperadores, and calls Nuevo or Actualiza depending
' on Id_Registro. Failures are reported through AlertControl1 rather than rethrown.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars


Public Class Man_Operadores_Edit

    ''' <summary>
    ''' Inicio replaces this entity with the loaded record, and Grabar then overwrites its fields
    ''' before saving it.
    ''' </summary>
    Dim BE As New Operadores_BE
    Dim IdAuditoria As Integer


    Private _TBOperadores As DataTable

    ''' <summary>
    ''' Zero means a new operator, and any other value selects the record to load and update. It
    ''' must be set before Load, because Inicio reads it there.
    ''' </summary>
    Public Property Id_Registro As Integer

    ''' <summary>
    ''' Used only for the duplicate-name check in Grabar; when it is Nothing, the check is skipped.
    ''' </summary>
    Public Property TBOperadores As DataTable
        Get
            Return _TBOperadores
        End Get
        Set(ByVal value As DataTable)
            _TBOperadores = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_operador_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()
            If Id_Registro = 0 Then
                lbOpcion.Caption = "Operador"
                Me.Text = "Operador"
            Else
                lbOpcion.Caption = "Operador (# " & Id_Registro & ")"
                Me.Text = "Operador (# " & Id_Registro & ")"
                ' For an existing record, txtCodigo receives the stored id here, and the edit-mode
                ' duplicate filter in Grabar depends on it.
                BE = Operadores_BL.Obtener(Id_Registro)
                txtDescription.EditValue = BE.Operador
                txtCodigo.EditValue = BE.IdOperador
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            'Efectuamos la Validación de Campos Obligatorios
            If DxValidationProvider1.Validate = False Then
                Exit Sub
            End If

            ' For a new record this sets IdOperador to 0, and for an edit it sets IdOperador to
            ' the id being updated.
            BE.IdOperador = Id_Registro
            BE.Operador = txtDescription.EditValue

            If Id_Registro = 0 Then
                If Not IsNothing(TBOperadores) Then
                    ' Single quotes are doubled so the filter stays valid, for example O'Brien
                    ' becomes operador='O''Brien'. The first matching row shows the alert and
                    ' exits, so the loop body runs at most once.
                    For Each R In TBOperadores.Select("operador='" & Convert.ToString(txtDescription.EditValue).Replace("'", "''") & "'")
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un operador duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            Else
                If Not IsNothing(TBOperadores) Then
                    ' The operator's own row is excluded, so saving an unchanged name is not
                    ' flagged. For example, editing id 5 named Ana matches only rows named Ana
                    ' whose id is not 5.
                    For Each R In TBOperadores.Select("operador='" & Convert.ToString(txtDescription.EditValue).Replace("'", "''") & "' and idoperador <> " & txtCodigo.EditValue)
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un operador duplicado, verifique.", "", My.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Registro = 0 Then
                If Operadores_BL.Nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo operador: " & txtDescription.EditValue, "Ok", My.Resources.ok)
                    ' The form closes only after a successful save, so on failure it stays open
                    ' for another attempt.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Operadores_BL.Actualiza(BE) = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el operador: " & txtDescription.EditValue, "Ok", My.Resources.ok)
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
