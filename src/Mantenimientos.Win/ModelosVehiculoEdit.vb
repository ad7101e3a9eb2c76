' Edits one vehicle model record through Vehiculos_BL. The caller sets Id before the form loads.
' On Load, inicio fetches that record into BE and fills the text box, the two combos and the
' status check box; when Id is 0 it leaves them as they are. The save button runs guardar, which
' checks the input, copies the controls back into BE with preparar, then inserts when Id is 0 or
' updates otherwise, closing the form only when the business layer reports success.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic

Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Vehiculos_BE
Public Class ModelosVehiculoEdit
    Private BE As New ModelosBE
    Private TB As New DataTable
    Private BLVehiculo As New Vehiculos_BL
    ''' <summary>
    ''' Zero means a new record: inicio loads nothing and guardar inserts rather than updates.
    ''' </summary>
    Private _id As Integer

	Public Property Id As Integer
		Get
			Return _id
		End Get
		Set(ByVal value As Integer)
			_id = value
		End Set
	End Property

	Public Sub inicio()
		Try
			If Id = 0 Then
				Exit Sub
			End If

			' Replaces the default BE, so an update in guardar sends this fetched entity, keeping
			' any fields that preparar does not overwrite.
			BE = BLVehiculo.traerModeloPoriD(Id)

			txtModelo.EditValue = BE.Modelo_vehiculo
			cboMarca.Codigo = BE.Idmarca_vehiculo
			cboTipo.Codigo = BE.Idtipo_vehiculo
			chkEstado.EditValue = BE.Codigo_estado
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
	Public Sub producto()

	End Sub
	Public Sub eliminar()

	End Sub
	Public Sub salir()

	End Sub

	''' <summary>
	''' Returns True when the input is invalid, so callers must stop on True; only the model text is
	''' checked.
	''' </summary>
	Public Function validar() As Boolean
		Dim res As Boolean = False
		If txtModelo.EditValue = Nothing Then
			AlertControl1.Show(Me, "Denegado", "Debe ingresar una Marca.", "", My.Resources.Resources.problema)
			txtModelo.Focus()
			res = True
		End If

		Return res
	End Function
	Public Sub guardar()
		Try
			If validar() Then
				Return
			End If
			' Must run after validation and before the insert or update, because BE holds only
			' loaded or default values until the controls are copied in.
			preparar()
			If Id = 0 Then
				If BLVehiculo.nuevoModeloVehiculo(BE) Then
					AlertControl1.Show(Me, "Éxito", "Se guardaron la nueva Marca.", "", My.Resources.Resources.accept)
					Me.Close()
				Else
					AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.Resources.problema)
				End If
			Else
				If BLVehiculo.actualizaModeloVehiculo(BE) Then
					AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.Resources.accept)
					Me.Close()
				Else
					AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.Resources.problema)
				End If
			End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites only these four fields of BE; any other fields keep what inicio loaded or their
    ''' defaults.
    ''' </summary>
    Public Sub preparar()
        BE.Modelo_vehiculo = txtModelo.EditValue
        BE.Codigo_estado = chkEstado.EditValue
		BE.Idmarca_vehiculo = cboMarca.Codigo
		BE.Idtipo_vehiculo = cboTipo.Codigo
	End Sub
    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
	End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuardar.ItemClick
		guardar()
	End Sub

	''' <summary>
	''' Closes without saving, so edits not passed through guardar are discarded.
	''' </summary>
	Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
		Me.Close()
	End Sub
End Class
