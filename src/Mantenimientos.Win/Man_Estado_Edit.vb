' A Windows form for editing one Estado record, identified by Id_Registro. On load it checks
' access to decide whether the save button is shown. It then loads the record through
' Estado_BL.Obtener into the shared BE field and fills the description, abbreviation and color
' editors. Saving validates the editors, copies their values and the stored IdAuditoria back into
' that same BE, and passes it to Estado_BL.Actualiza. Errors are shown through AlertControl1 and
' are not rethrown.
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Estado_Edit


    Dim BE As New Estado_BE
    ''' <summary>
    ''' Captured at load and written back on save, so the update carries the audit value that was
    ''' read.
    ''' </summary>
    Dim IdAuditoria As Integer

    ''' <summary>
    ''' Must be set before the form loads, because Inicio reads it for the captions and the lookup.
    ''' </summary>
    Public Property Id_Registro() As String

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Almacen_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub Valida_Usuario()
        Try
            ' The save button is set to Always or Never, never hidden only partly; if the access
            ' check throws, its visibility stays unchanged.
            btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Estado, Definiciones.eTipoAcceso.Mantenimiento), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()
            lbFPV.Caption = "Estado (# " & _Id_Registro & ")"
            Me.Text = "Estado (# " & _Id_Registro & ")"
            BE = Estado_BL.Obtener(_Id_Registro)

            txtDesc.EditValue = BE.Estado
            txtAbrev.EditValue = BE.Abreviado
            cbColor.EditValue = BE.Id_Color
            IdAuditoria = BE.IdAuditoria
        Catch ex As Exception
            ' If loading fails, saving is blocked so a record that never loaded cannot be written.
            btnGrabar.Enabled = False
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If
            ' The key comes from Id_Registro, not from the loaded record.
            BE.Codigo_Estado = _Id_Registro
            BE.Estado = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            ' An empty color selection is stored as 0.
            If cbColor.EditValue = Nothing Then
                BE.Id_Color = 0
            Else
                BE.Id_Color = cbColor.EditValue
            End If

            BE.IdAuditoria = IdAuditoria
            If Estado_BL.Actualiza(BE) Then
                AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Estado: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                ' The form closes only on success; on failure it stays open so the values can be
                ' corrected.
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
