' Edit form for a detraction goods-or-service type record. An empty IdRegistro means a new record;
' otherwise Inicio loads the record through the business layer and fills the controls. Grabar
' copies the controls back into the same BE object and calls Nuevo or Actualiza. ValidaUsuario
' shows or hides the save button from the user's permission.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic

Public Class Man_Detraccion_Tipo_Bien_Servicio_Edit
    ''' <summary>
    ''' Must be set before the form is shown, because Load reads the backing field _IdRegistro to
    ''' choose between new and edit mode.
    ''' </summary>
    Public Property IdRegistro As String

    ''' <summary>
    ''' In edit mode this is replaced by the loaded entity, so any properties not bound to controls
    ''' carry over into Actualiza unchanged.
    ''' </summary>
    Private BE As New Detraccion_Tipo_Bien_Servicio_BE
    ''' <summary>
    ''' Kept from the loaded record and written back on save; it stays 0 for new records.
    ''' </summary>
    Private IdAuditoria As Integer

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    ''' <summary>
    ''' Load runs Inicio, which fills the controls before the user edits.
    ''' </summary>
    Private Sub Man_Almacen_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

#Region "Controles y Validaciones"

    Public Sub ValidaUsuario()
        Try
            ' Edit mode checks the modify permission, and new mode checks the save permission.
            If _IdRegistro <> "" Then
                ' IIf gives visibility 0 when access is granted and 1 when it is not.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, _
                                                               Definiciones.eTipoAcceso.Modificacion), 0, 1)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, _
                                                               Definiciones.eTipoAcceso.Grabacion), 0, 1)
            End If
        Catch ex As Exception
            ' Errors are shown in an alert and not rethrown, so the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            ValidaUsuario()

            If _IdRegistro = "" Then
                lbFPV.Caption = "Detraccion"
                Me.Text = "Detraccion"
            Else
                lbFPV.Caption = "Detraccion (# " & _IdRegistro & ")"
                Me.Text = "Detraccion (# " & _IdRegistro & ")"

                ' If Obtener throws, the catch shows an alert and the controls stay empty.
                BE = Detraccion_Tipo_Bien_Servicio_BL.Obtener(_IdRegistro)
                txtDesc.EditValue = BE.Descripcion
                spPorc.EditValue = BE.Porcentaje
                chEditarImporte.EditValue = BE.Flag_Editar_Importe
                chEditarPorcentaje.EditValue = BE.Flag_Editar_Porcentaje
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
                txtTope.EditValue = BE.Tope_Detraccion

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' If validation fails, the method exits before the entity is changed or anything is
            ' saved.
            If Not DxValidationProvider1.Validate Then Exit Sub

            ' Empty for new records; the business layer gets the same empty key.
            BE.Codigo_Detraccion = _IdRegistro
            BE.Descripcion = txtDesc.EditValue
            BE.Porcentaje = spPorc.EditValue
            BE.Flag_Editar_Importe = chEditarImporte.EditValue
            BE.Flag_Editar_Porcentaje = chEditarPorcentaje.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Tope_Detraccion = txtTope.EditValue
            If _IdRegistro = "" Then
                If (Detraccion_Tipo_Bien_Servicio_BL.Nuevo(BE)) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Detraccion: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    ' The form closes only after a successful save, so on failure the user can
                    ' retry.
                    Call Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If (Detraccion_Tipo_Bien_Servicio_BL.Actualiza(BE)) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Detraccion: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Call Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
