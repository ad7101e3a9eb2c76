' Edits one driver record from a form by checking five text fields, copying them into a shared
' entity object, and passing it to the business-logic layer. The object is inserted when Id is
' zero and updated otherwise. Saving runs validar, then preparar, then nuevo or actualizar, and
' the form closes only when that call returns True. Exceptions are shown in an alert control and
' not rethrown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraRichEdit

Public Class ConductorEdit
    'Delegados y Conexiones
    Dim BE As New Conductores_BE
    Dim TB As New DataTable
    Dim BLConductor As New Conductores_BL

#Region "Campos Propios de Visual"
    ''' <summary>
    ''' Selects the save mode: zero inserts a new record, and any other value is copied into
    ''' BE.Idconductor and sent as an update.
    ''' </summary>
    Property Id As Integer
#End Region

#Region "Mis Funciones"
    Sub inicio()
        Try
            If Id = 0 Then
            Else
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
    ''' Returns True when validation fails. Every field is checked, not just the first empty one, so
    ''' several alerts can appear. Focus ends on the last missing field in check order: if Nombres
    ''' and Licencia are both empty, focus lands on txtLicencia.
    ''' </summary>
    Function validar() As Boolean
        Dim est As Boolean = False
        If txtNombres.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nombre", "", My.Resources.problema)
            txtNombres.Focus()
            est = True
        End If
        If txtPaterno.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Apellido Paterno", "", My.Resources.problema)
            txtPaterno.Focus()
            est = True
        End If
        If txtMaterno.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Apellido Materno", "", My.Resources.problema)
            txtMaterno.Focus()
            est = True
        End If
        If txtLicencia.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Nro de Lincencia", "", My.Resources.problema)
            txtLicencia.Focus()
            est = True
        End If
        If txtIdentidad.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Nro de Indentidad", "", My.Resources.problema)
            txtIdentidad.Focus()
            est = True
        End If


        Return est
    End Function

    Sub guardar()
        Try
            Dim RPT As Boolean
            ' validar returns True on failure, so nothing is written unless all five fields have
            ' values.
            Dim esta As Boolean = validar()
            If esta Then
                Exit Sub
            End If
            ' nuevo and actualizar receive the shared BE object, so it must be filled from the
            ' form before either call.
            preparar()
            If Id = 0 Then
                RPT = BLConductor.nuevo(BE)
                If RPT Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron la nueva Marca.", "", My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                RPT = BLConductor.actualizar(BE)
                If RPT Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Exceptions from preparar or the business layer are reported here, with the exception
            ' message as detail text, and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites BE with Id and the five edit values.
    ''' </summary>
    Sub preparar()
        BE.Idconductor = Id
        BE.Nombres = txtNombres.EditValue
        BE.Apellido_paterno = txtPaterno.EditValue
        BE.Apellido_materno = txtMaterno.EditValue
        BE.Numero_licencia = txtLicencia.EditValue
        BE.Numero_identidad = txtIdentidad.EditValue
    End Sub

    Sub validarUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Formulario"
    ''' <summary>
    ''' Runs inicio on load; inicio reports its own exceptions through the alert control.
    ''' </summary>
    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Me.guardar()
    End Sub
#End Region

End Class
