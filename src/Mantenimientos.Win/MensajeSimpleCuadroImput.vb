''' <summary>
''' Shows a dialog with a title, a message and an input box, and hands the user's outcome back
''' through its properties and Tag. Setting Titulo, Mensaje or Mensaje2 copies the value straight
''' into the form's controls. Accepting stores the answer and typed text, then closes; leaving
''' closes without touching them. A caller reads Tag, Respuesta and Mensaje2 after the form closes.
''' </summary>
Public Class MensajeSimpleCuadroImput
    Private _Titulo As String
    Public Property Titulo() As String
        Get
            Return _Titulo
        End Get
        Set(ByVal value As String)
            _Titulo = value
            ' One value drives both the label and the window caption.
            lbTitulo.Caption = value
            Me.Text = value
        End Set
    End Property

    Private _Mensaje As String
    Public Property Mensaje() As String
        Get
            Return _Mensaje
        End Get
        Set(ByVal value As String)
            _Mensaje = value
            Me.lbMensaje.Text = value
        End Set
    End Property
    Private _Mensaje2 As String
    Public Property Mensaje2() As String
        Get
            Return _Mensaje2
        End Get
        Set(ByVal value As String)
            _Mensaje2 = value
            ' This pre-fills the input box; accepting overwrites the field with whatever is in the
            ' box then.
            Me.txtObs.Text = value
        End Set
    End Property
    Private _Respuesta As Boolean
    Public Property Respuesta() As Boolean
        Get
            Return _Respuesta
        End Get
        Set(ByVal value As Boolean)
            _Respuesta = value
        End Set
    End Property

    Private Sub MensajeConfirmacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Salir()
    End Sub

    Private Sub btnSi_Click(sender As System.Object, e As System.EventArgs) Handles btnSi.Click
        ' An empty box leaves the dialog open, so acceptance always carries text.
        If Me.txtObs.Text <> "" Then
            Aceptar(True)
        End If
    End Sub

    Private Sub btnNo_Click(sender As System.Object, e As System.EventArgs)
        Aceptar(False)
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Enter reaches this handler from any control and accepts with the
    ''' same non-empty check that btnSi applies.
    ''' </summary>
    Private Sub Tran_VentaRapida_MensajeConfirmacion_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyData = Keys.Enter AndAlso Me.txtObs.Text <> "" Then
            Aceptar(True)
        End If
    End Sub

    Public Sub Aceptar(valor As Boolean)
        _Respuesta = valor
        _Mensaje2 = Me.txtObs.EditValue
        ' "1" marks an accepted close, against the "0" that Salir sets.
        Me.Tag = "1"
        Me.Close()
    End Sub

    Public Sub Salir()
        ' Respuesta and Mensaje2 keep their prior values here, so callers should check Tag first.
        Me.Tag = "0"
        Me.Close()
    End Sub

End Class
