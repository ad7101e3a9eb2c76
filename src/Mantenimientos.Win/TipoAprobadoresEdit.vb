' Edits one approval-type record, made of a description and a weight. Id_Registro picks the mode:
' 0 creates a record and a positive value edits an existing one. On load, inicio fetches the
' record into BE and fills the editors; Grabar copies the editors back into BE, then inserts or
' updates according to the same Id_Registro and closes the form on success. Valida_Usuario shows
' the save button only if the user has add or edit rights for the current mode, so Id_Registro
' must be set first. Errors appear in AlertControl1 and are not rethrown.
Imports TelviZo
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities.Efectivo

Public Class TipoAprobadoresEdit

    ''' <summary>
    ''' Shared by inicio and Grabar; in edit mode the loaded entity is reused, so fields not on the
    ''' form go back to the update as loaded.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.Aprobaciones_BE.AprobacionesTipo_BE
    Private _Id_Registro As Integer
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property


#Region "metodos"
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Salir()

    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As EventArgs) Handles cmdSalir.Click
        Me.Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()
    End Sub
    Public Sub Valida_Usuario()
        Try
            ' With 0 the save button depends on the add right; with any other value, on the edit
            ' right.
            If _Id_Registro = 0 Then
                Me.btnGrabar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Mantenimientos, eTipoAcceso.Agregar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                Me.btnGrabar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Mantenimientos, eTipoAcceso.Editar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub inicio()
        Try
            ' With 0 nothing is fetched and the editors stay empty for a new record.
            If Id_Registro > 0 Then
                BE = BusinessLogic.Aprobaciones_BL.traerTipoAprobador(Id_Registro)
                Me.txtdescripcion.EditValue = BE.Descripcion
                Me.txtPeso.EditValue = BE.Peso
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            If Me.txtdescripcion.EditValue = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el nombre del grupo.", "", My.Resources.problema)
                ' Stops before BE is touched, so nothing is sent without a description.
                Exit Sub
            End If
            ' Gives the update the key of the loaded row; for a new record it is 0.
            BE.Idtipo_aprobacion = Id_Registro
            BE.Peso = Me.txtPeso.EditValue
            BE.Descripcion = Me.txtdescripcion.EditValue
            If Id_Registro = 0 Then
                Dim valor As Boolean = BusinessLogic.Aprobaciones_BL.nuevoTipoAprobador(BE)
                If valor = True Then
                    Me.AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Grupo", "Ok", My.Resources.ok)
                    ' The form closes only after a successful save; on failure it stays open with
                    ' its values for a retry.
                    Me.Salir()
                Else
                    Me.AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim valor As Boolean = BusinessLogic.Aprobaciones_BL.actualizarTipoAprobador(BE)
                If valor = True Then
                    Me.AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Grupo", "Ok", My.Resources.ok)
                    Me.Salir()
                Else
                    Me.AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

   
    ''' <summary>
    ''' Id_Registro must be set before the form is shown, because inicio reads it here.
    ''' </summary>
    Private Sub AprobacionesEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
