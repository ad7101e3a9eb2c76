' Form for creating or editing a vehicle brand. Loading with a nonzero Id fetches that brand
' through the business layer and fills the brand text box and status check box. Saving validates
' the brand text, copies both controls into the shared entity and calls the create or update
' method depending on Id. The form closes only when that call returns True, and exceptions are
' shown in the alert control instead of being rethrown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MarcasVehiculoEdit
    ''' <summary>
    ''' Shared between loading and saving; when editing it is replaced by the fetched brand, so any
    ''' fields other than the two set in preparar are sent to the update exactly as loaded.
    ''' </summary>
    Dim BE As New Vehiculos_BE.MarcasBE
    Dim TB As New DataTable
    Dim BLVehiculo As New Vehiculos_BL

    Private _id As Integer


    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property


    Public Sub inicio()
        Try
            ' Id is read once here, so callers must assign it before the form loads.
            If Id = 0 Then ' nuevo
                
            Else ' editar
                ' carga datos
                BE = BLVehiculo.traerMarcaPoriD(Id)
                txtMarca.EditValue = BE.Marca_vehiculo
                chkEstado.EditValue = BE.Codigo_estado
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub producto()
    End Sub

    Public Sub eliminar()
    End Sub

    Public Sub salir()
    End Sub

    Public Function validar() As Boolean
        Dim valor As Boolean = True
        If txtMarca.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Marca.", "", My.Resources.problema)
            txtMarca.Focus()
            valor = False
        End If
        Return valor
    End Function

    Public Sub guardar()
        Try
            ' A failed check has already shown its own alert and focused the text box, so the save
            ' just stops.
            If validar() = False Then Exit Sub
            ' logica para guardar
            preparar()
            If Id = 0 Then ' nuevo
                If BLVehiculo.nuevoMarcaVehiculo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron la nueva Marca.", "", My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BLVehiculo.actualizaMarcaVehiculo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub preparar()
        BE.Marca_vehiculo = txtMarca.EditValue
        BE.Codigo_estado = chkEstado.EditValue
    End Sub

    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Closes without saving, so edits not yet saved are discarded.
        Close()
    End Sub
End Class
