' A form for creating or editing one blocked MAC address record. On load, a nonzero Id fetches the
' record into BE through BL. The save button first validates the text box, then runs preparar, and
' calls nuevo when Id is 0 or actualizar otherwise. On success it sets Tag to "1" and closes; on
' failure or exception it shows an alert and stays open.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient

Public Class BloqueosMacAddressEdit
    ''' <summary>
    ''' Shared between inicio, which fills it, and guardar, which passes it to nuevo or actualizar.
    ''' </summary>
    Dim BE As BloqueosMacAddress_BE
    Dim TB As New DataTable
    Dim BL As New BloqueosMacAddress_BL
    Dim _id As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
#Region "Métodos Generales"
    Sub inicio()
        'Bucar los datos de la plantilla
        Try
            ' For an Integer, Nothing compares as 0, so a new record with Id 0 skips the lookup
            ' and leaves BE as it was.
            If Id = Nothing Then
                Exit Sub
            End If
            BE = BL.traerPorID(Id)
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
    ''' The result is inverted: True means the input is missing, and guardar stops on True.
    ''' </summary>
    Function validar() As Boolean
        Dim resp As Boolean = False
        ' An empty box shows an alert, moves focus back to the field and returns True.
        If txtDescripción.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Dirección MAC valida.", "", My.Resources.problema)
            txtDescripción.Focus()
            resp = True
        End If

        Return resp
    End Function
    Sub guardar()
        Try
            If validar() = True Then
                Exit Sub
            End If
            ' Runs after validation passes and before BE is handed to BL.
            preparar()

            ' Id 0 takes the create branch; any other value, e.g. 5, takes the update branch.
            If Id = 0 Then
                Dim create As Boolean = BL.nuevo(BE)

                If create Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag is "1" only after a successful save; closing through salir leaves Tag
                    ' unchanged.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                Dim update As Boolean = BL.actualizar(BE)
                If update Then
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

#Region "Eventos"
    ''' <summary>
    ''' Loading the form is what triggers the record lookup in inicio.
    ''' </summary>
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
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
