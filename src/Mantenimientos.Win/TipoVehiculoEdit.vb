' Creates or edits one vehicle type record on a form. On load, inicio checks Id: zero leaves the
' fields blank for a new record, and any other value fetches the record through Vehiculos_BL into
' BE and fills the type text and status check. Saving runs validar, copies the controls into BE
' with preparar, then inserts when Id is zero or updates otherwise. The form closes only when the
' business call reports success. Exceptions in loading and saving are shown in AlertControl1
' instead of being rethrown.
Imports TelviZo.BusinessEntities.Vehiculos_BE
Imports TelviZo.BusinessLogic


Public Class TipoVehiculoEdit
    'BE
    Dim BE As New TipoBE
    Dim TB As New DataTable
    Dim BLVehiculo As New Vehiculos_BL

    Private _id As Integer
    ''' <summary>
    ''' Must be set before the form loads; 0 selects the new-record path in both inicio and guardar.
    ''' </summary>
    Property Id As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            Me._id = value
        End Set
    End Property
    Sub inicio()
        Try
            If Id = 0 Then

            Else
                BE = BLVehiculo.traerTipoPorID(Id)
                txtTipo.EditValue = BE.Tipo_vehiculo
                chkEstado.EditValue = BE.Codigo_estado
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Sub producto()

    End Sub
    Sub eliminar()

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when the type is missing, so True means stop; guardar exits on True.
    ''' </summary>
    Function validar() As Boolean
        Dim resultado As Boolean = False

        If txtTipo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Vehiculo", "", My.Resources.problema)
            txtTipo.Focus()
            resultado = True
        End If

        Return resultado
    End Function
    Sub guardar()
        Try
            If validar() = True Then Exit Sub
            ' Runs before the branch so both insert and update receive the current control values.
            preparar()

            ' For example, Id 0 calls nuevoTipoVehiculo, while Id 5 calls actualizaTipoVehiculo on
            ' the record loaded for 5.
            If (Id = 0) Then
                If BLVehiculo.nuevoTipoVehiculo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BLVehiculo.actualizaTipoVehiculo(BE) Then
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

    Sub preparar()
        BE.Tipo_vehiculo = txtTipo.EditValue
        BE.Codigo_estado = chkEstado.EditValue
    End Sub

    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
End Class
