''' <summary>
''' Shows a dialog with a caller-set title and message, records a yes/no answer and closes itself;
''' Tag is set to "1" when an answer was given and "0" when the user left without answering. The Yes
''' button and the Enter key both answer true.
''' </summary>
Public Class MensajeSimple

    Dim _Titulo As String
    Public Property Titulo() As String
        Get
            Return _Titulo
        End Get
        Set(ByVal value As String)
            _Titulo = value
            ' Setting the title also updates the header label and the window caption, so both
            ' always show the same text.
            Me.lbTitulo.Caption = value
            Me.Text = value
        End Set
    End Property

    Dim _Mensaje As String
    Public Property Mensaje() As String
        Get
            Return _Mensaje
        End Get
        Set(ByVal value As String)
            _Mensaje = value
            Me.lbMensaje.Text = value
        End Set
    End Property


    Dim _Respuesta As Boolean
    Public Property Respuesta() As Boolean
        Get
            Return _Respuesta
        End Get
        Set(ByVal value As Boolean)
            _Respuesta = value
        End Set
    End Property

    Dim _Ancho As Integer
    Public Property Ancho() As Integer
        Get
            Return _Ancho
        End Get
        Set(ByVal value As Integer)
            _Ancho = value
        End Set
    End Property

    Dim _Alto As Integer
    Public Property Alto() As Integer
        Get
            Return _Alto
        End Get
        Set(ByVal value As Integer)
            _Alto = value
        End Set
    End Property

    Private Sub MensajeConfirmacion_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click

        Salir()

    End Sub

    Private Sub btnSi_Click(sender As Object, e As EventArgs) Handles btnSi.Click

        Aceptar(True)

    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs)

        Aceptar(False)

    End Sub

    Private Sub Tran_VentaRapida_MensajeConfirmacion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' KeyData includes modifier flags, so only plain Enter matches; Shift+Enter or Ctrl+Enter
        ' does nothing.
        If e.KeyData = Keys.Enter Then
            Aceptar(True)
        End If

    End Sub

    Public Sub Aceptar(ByVal valor As Boolean)

        ' The answer is stored before Close so a caller reading Respuesta after the dialog closes
        ' sees it.
        _Respuesta = valor
        Me.Tag = "1"
        Me.Close()

    End Sub

    Public Sub Salir()

        ' Respuesta is left unchanged here, so callers should check that Tag is "1" before
        ' trusting it.
        Me.Tag = "0"
        Me.Close()

    End Sub

End Class
