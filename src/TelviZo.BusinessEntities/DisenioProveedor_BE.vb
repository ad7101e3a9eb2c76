''' <summary>
''' Plain holder for six values, each exposed through a public property that reads and writes a
''' matching private field with no checks. Using Me on the fields is optional and does not change
''' behavior.
''' </summary>
Public Class DisenioProveedor_BE

    Private _idauditoria As Integer
    Private _iddisenio As Integer
    Private _codigo As String
    Private _disenio As String
    Private _idpersona As Integer
    Private _codigo_estado As String

    Public Property Codigo() As String
        Get
            Return Me._codigo
        End Get
        Set(ByVal value As String)
            Me._codigo = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_estado is a free String: nothing limits it to a fixed set of values, and it is
    ''' Nothing until assigned.
    ''' </summary>
    Public Property Codigo_estado() As String
        Get
            Return Me._codigo_estado
        End Get
        Set(ByVal value As String)
            Me._codigo_estado = value
        End Set
    End Property

    Public Property Disenio() As String
        Get
            Return Me._disenio
        End Get
        Set(ByVal value As String)
            Me._disenio = value
        End Set
    End Property

    Public Property Idauditoria() As Integer
        Get
            Return Me._idauditoria
        End Get
        Set(ByVal value As Integer)
            Me._idauditoria = value
        End Set
    End Property

    ''' <summary>
    ''' Iddisenio and Idpersona read 0 until set, so a 0 cannot tell an unset value apart from an
    ''' assigned zero.
    ''' </summary>
    Public Property Iddisenio() As Integer
        Get
            Return Me._iddisenio
        End Get
        Set(ByVal value As Integer)
            Me._iddisenio = value
        End Set
    End Property

    Public Property Idpersona() As Integer
        Get
            Return Me._idpersona
        End Get
        Set(ByVal value As Integer)
            Me._idpersona = value
        End Set
    End Property

End Class
