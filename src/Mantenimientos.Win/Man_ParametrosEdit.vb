' Edits a parameter record holding a flag and a maximum incident quantity. On load, inicio fetches
' the record through Parametro_Operaciones_BL.Obtener, shows both values, and disables the
' quantity box when the flag is "N". Saving calls validar, has preparar copy both editors back
' into the same BE instance, then passes it to Actualiza. Errors from the fetch or the update
' appear in an alert and are not rethrown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_ParametrosEdit
    ''' <summary>
    ''' inicio replaces this with the fetched record; if Obtener throws, this empty instance stays
    ''' and is what a later save sends.
    ''' </summary>
    Dim BE As Parametro_Operaciones_BE = New Parametro_Operaciones_BE

    Public Sub inicio()
        Try
            BE = Parametro_Operaciones_BL.Obtener()
            chkCantidadMaxima.EditValue = BE.Flag_Cant_Max_Inc_Dia
            txtCantidadMaxima.EditValue = BE.Cant_Max_Incidentes_Dia
            ' Only "N" disables the box; any other flag leaves it enabled.
            If BE.Flag_Cant_Max_Inc_Dia = "N" Then
                txtCantidadMaxima.Enabled = False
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
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when input is rejected. For example, flag "S" with no quantity gives True and
    ''' moves focus to the quantity box.
    ''' </summary>
    Public Function validar() As Boolean
        Dim ok As Boolean = False

        If chkCantidadMaxima.EditValue = "S" Then
            If txtCantidadMaxima.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una Cantidad", "", My.Resources.problema)
                txtCantidadMaxima.Focus()
                ok = True
            End If
        End If

        Return ok
    End Function

    Public Sub guardar()
        Try
            ' True from validar means rejected, so nothing is saved.
            If validar() = True Then Exit Sub
            preparar()
            If Parametro_Operaciones_BL.Actualiza(BE) Then
                AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                ' Tag becomes "1" only after Actualiza reports success.
                Me.Tag = "1"
                Me.Close()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub preparar()
        BE.Flag_Cant_Max_Inc_Dia = CStr(chkCantidadMaxima.EditValue)
        ' The quantity goes back as text; with flag "N" it is "", because the checkbox handler
        ' cleared it.
        BE.Cant_Max_Incidentes_Dia = CStr(txtCantidadMaxima.EditValue)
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

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub chkCantidadMaxima_CheckedChanged(sender As Object, e As EventArgs) Handles chkCantidadMaxima.CheckedChanged
        If chkCantidadMaxima.EditValue = "N" Then
            txtCantidadMaxima.Enabled = False
            ' Clearing here pairs a saved "N" flag with an empty quantity.
            txtCantidadMaxima.EditValue = ""
        Else
            txtCantidadMaxima.Enabled = True
        End If
    End Sub
End Class
