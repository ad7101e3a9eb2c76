''' <summary>
''' Stores five values that callers set and read (three Integer and two String properties, none of
''' them used inside this class), plus two exit handlers, one for a toolbar item and one for a
''' button, that both set the window's Tag to "0" and then close it.
''' </summary>
Public Class Tran_Documento_Letra_X_Cobrar_Control_Pago

#Region " Atributos y Propiedades "

    ''' <summary>
    ''' Integer fields start at 0, so reading 0 cannot show whether a value was ever assigned.
    ''' </summary>
    Private _IdRegistro As Integer
    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property


    Private _IdAuditoria As Integer
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    ''' <summary>
    ''' String fields start as Nothing, not an empty string, until assigned.
    ''' </summary>
    Private _Codigo_Unico_Banco As [String]
    Public Property Codigo_Unico_Banco() As [String]
        Get
            Return _Codigo_Unico_Banco
        End Get
        Set(ByVal value As [String])
            _Codigo_Unico_Banco = value
        End Set
    End Property

    Private _Banco_Letra As [String]
    Public Property Banco_Letra() As [String]
        Get
            Return _Banco_Letra
        End Get
        Set(ByVal value As [String])
            _Banco_Letra = value
        End Set
    End Property

    Private _IdSituacion As Integer
    Public Property IdSituacion() As Integer
        Get
            Return _IdSituacion
        End Get
        Set(ByVal value As Integer)
            _IdSituacion = value
        End Set
    End Property

#End Region

#Region " Metodos del MCR "

    ''' <summary>
    ''' Tag is set before Close so code holding the form can read "0" after it closes;
    ''' cmdSalir_Click repeats both steps, so change them together.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0" : Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0" : Me.Close()
    End Sub

#End Region

End Class
