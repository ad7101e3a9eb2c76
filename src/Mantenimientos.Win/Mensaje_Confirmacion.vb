''' <summary>
''' A yes/no confirmation dialog: setting Titulo fills both the title label and the window caption,
''' and setting Mensaje fills the message label. Aceptar stores the choice in Respuesta and closes
''' with Tag "1", while Salir closes with Tag "0", so Tag tells an answer apart from an exit.
''' </summary>
Public Class Mensaje_Confirmacion
    Private _Titulo As String
    Private _Mensaje As String
    Private _Respuesta As Boolean
    Public Property Titulo As String
        Get
            Return _Titulo
        End Get
        Set(value As String)
            _Titulo = value
            lbTitulo.Caption = value
            Me.Text = value
        End Set
    End Property
    Public Property Mensaje As String
        Get
            Return _Mensaje
        End Get
        Set(value As String)
            _Mensaje = value
            lbMensaje.Text = value

        End Set
    End Property
    Public Property Respuesta As Boolean
        Get
            Return _Respuesta
        End Get
        Set(value As Boolean)
            _Respuesta = value
        End Set
    End Property
    Private Sub MensajeConfirmacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting focus on No means an immediate Enter picks the negative answer.
        btnNo.Focus()
    End Sub
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Salir()
    End Sub

    Private Sub btnSi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSi.Click
        Aceptar(True)
    End Sub
    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Aceptar(False)
    End Sub
    Private Sub Tran_VentaRapida_MensajeConfirmacion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyData includes modifiers, so only a plain S or N matches; Shift+S or Ctrl+N do
        ' nothing.
        If e.KeyData = Keys.S Then
            Aceptar(True)
        ElseIf e.KeyData = Keys.N Then
            Aceptar(False)
        End If
    End Sub
    Public Sub Aceptar(ByVal valor As Boolean)
        _Respuesta = valor
        Me.Tag = "1"
        Me.Close()
    End Sub
    Public Sub Salir()
        ' Respuesta is left at its earlier value (False unless set before), so it means nothing
        ' unless Tag is "1".
        Me.Tag = "0"
        Me.Close()
    End Sub

End Class
