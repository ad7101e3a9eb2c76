' Connects the edit form's load, save and exit events to its routines: loading runs Inicio, the
' save toolbar item runs Grabar, and both exit controls share Salir, which closes the form.
Partial Public Class Man_Almacen_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Stores the value in _IdRegistro without checks, so any integer is accepted.
    ''' </summary>
    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal Value As Integer)
            _IdRegistro = Value
        End Set
    End Property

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

        ' Both exit controls end here, so exit behaviour changes in this one place.
        Me.Close()

    End Sub
End Class
