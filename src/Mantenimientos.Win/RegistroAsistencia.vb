''' <summary>
''' A dialog that asks for a quantity to return, with an optional registration id and DNI passed in
''' through its properties. Load runs Inicio, which sets the captions, fills the DNI box and starts
''' the clock timer. Grabar checks the entered amount, stores it in CantDevolver, sets Tag to "1"
''' and closes the form. The calling code has to set the properties before the form loads, and can
''' read Tag and CantDevolver once it has closed.
''' </summary>
Public Class RegistroAsistencia
    Private _Id_Registro As Int32
    Public Property Id_Registro() As Int32
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Int32)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Written only by Grabar after it accepts an amount, so it keeps its earlier value if the user
    ''' leaves through Salir.
    ''' </summary>
    Private _cantDevolver As Decimal
    Public Property CantDevolver() As Decimal
        Get
            Return _cantDevolver
        End Get
        Set(ByVal value As Decimal)
            _cantDevolver = value
        End Set
    End Property

    Private _dni As String
    Public Property DNI() As String
        Get
            Return _dni
        End Get
        Set(ByVal value As String)
            _dni = value
        End Set
    End Property


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Zona_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()
            Timer1.Enabled = True
            ' Inicio reads the properties only here, at load time. A zero id means no record was
            ' given, so the DNI is not copied into txtDNI.
            If _Id_Registro = 0 Then
                lbZona.Caption = "Registro de Asistencia"
                Me.Text = "Registro de Asistencia"
            Else
                lbZona.Caption = "Registro de Asistencia de :" + _Id_Registro.ToString + ""
                Me.Text = "Registro de Asistencia de : " + _Id_Registro.ToString + ")"
                txtDNI.EditValue = _dni
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' An empty box is rejected first. Then 0 or -3 is rejected and 2.5 is accepted. Text
            ' that CDec cannot convert throws and ends in the Catch block, which sets Tag to "0".
            If txtCantidadDevolucion.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Ingrese canidad a devolver", "Denegado", My.Resources.problema)
            ElseIf CDec(txtCantidadDevolucion.EditValue) <= 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese canidad a devolver mayor a cero", "Denegado", My.Resources.problema)
            Else
                CantDevolver = CDec(txtCantidadDevolucion.EditValue)
                ' Closing through Salir leaves Tag as it was, so only this path marks an accepted
                ' amount.
                Me.Tag = "1"
                Me.Close()
            End If

        Catch ex As Exception
            Me.Tag = "0"
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The "f" format gives the long date with the short time in the current culture, refreshed
        ' on each tick.
        lblFecha.Text = DateTime.Now.ToString("f")
    End Sub
End Class
