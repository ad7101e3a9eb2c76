''' <summary>
''' Edits one quantity record for a local and color pair, loaded by idlocal_color and saved through
''' the ReposicionesLocalColor_BL business methods. The caller must set idlocal_color and flag_nuevo
''' before showing the form, because Inicio reads the key at Load. Inicio fetches the record into BE
''' and fills the two combos and the quantity box. Grabar copies the controls back into that same
''' BE, then creates or updates the record depending on flag_nuevo. The form closes only after a
''' successful save.
''' </summary>
Public Class ReposicionesLocalColorEdit
    '----------------------------------------------------------
    '----------------------------------------------------------
    Dim BE As New TelviZo.BusinessEntities.ReposicionesLocalColor_BE
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Key passed to Obtener when the form loads, and written back into BE on save.
    ''' </summary>
    Public Property idlocal_color As Integer
    Public Property idlocal As Integer
    Public Property local As String
    Public Property idcolor As Integer
    Public Property color As String
    Public Property cantidad As Integer
    ''' <summary>
    ''' When True, Grabar calls Nuevo; otherwise it calls Actualiza on the existing record.
    ''' </summary>
    Public Property flag_nuevo As Boolean
    '----------------------------------------------------------
    '----------------------------------------------------------
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Almacen_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
            ' BE is replaced by the fetched object, so any field the form never writes keeps its
            ' loaded value when it is saved later.
            BE = TelviZo.BusinessLogic.ReposicionesLocalColor_BL.Obtener(idlocal_color)

            cboLocal.Codigo = BE.IdLocal
            cboColor.Codigo = BE.IdColor
            txtCantidad.EditValue = BE.Cantidad

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            'Valida Ingreso Datos 
            If DxValidationProvider1.Validate = False Then Exit Sub
            '*********************************************************

            BE.IdLocal_Color = idlocal_color
            BE.IdLocal = cboLocal.Codigo
            BE.IdColor = cboColor.Codigo

            ' EditValue is converted to Integer here, so a value that cannot convert throws and
            ' goes to the Catch below.
            BE.Cantidad = txtCantidad.EditValue

            If flag_nuevo Then
                If TelviZo.BusinessLogic.ReposicionesLocalColor_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el color por local", "Ok", My.Resources.ok)
                    ' Closing happens only on success, so after a failed save the user can correct
                    ' the values and save again.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.ReposicionesLocalColor_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el color por local ", "Ok", My.Resources.ok)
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
