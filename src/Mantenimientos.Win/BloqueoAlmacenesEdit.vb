''' <summary>
''' An edit form for one record: when it loads, a nonzero Id fetches that record through the
''' business-logic object, and the save button either creates or updates it. Zero Id means create.
''' guardar first checks validar, then calls preparar, then calls nuevo or actualizar. On success it
''' sets Tag to "1" and closes the form. Exceptions are caught and shown in the alert control rather
''' than passed to the caller.
''' </summary>
Public Class BloqueoAlmacenesEdit
    ''' <summary>
    ''' Declared without a type, so BE is a late-bound Object that holds whatever traerPorId returns
    ''' and is passed to nuevo or actualizar.
    ''' </summary>
    Dim BE
    Dim TB As New DataTable
    Dim BL As New TelviZo.BusinessLogic.Almacen_BL
    ''' <summary>
    ''' Zero marks a new record; any other value is the key to load and update.
    ''' </summary>
    Private _id As Integer


    Public Property Id() As Integer
        Get
            Return _id
        End Get

        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

#Region "Defincion de Funciones"

    Sub inicio()
        Try
            If Id = 0 Then
                ' A new record starts with the active check box set to "01".
                chkActivo.EditValue = "01"
            Else
                BE = BL.traerPorId(Id)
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

    Function validar() As Boolean
        Return False
    End Function

    Sub guardar()
        Try
            ' A True result from validar cancels the save.
            If validar() = True Then
                Exit Sub
            End If
            preparar()

            If Id = 0 Then
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag is set to "1" before Close so the opening form can read it afterwards to
                    ' tell that data was saved.
                    Me.Tag = "1"

                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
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
    End Sub

    Sub validarUsuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eventos del Formulario"

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Id must already be assigned before the form is shown, because inicio reads it here.
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub


    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

#End Region

End Class
