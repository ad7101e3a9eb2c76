''' <summary>
''' Plain holder for eight values, each behind a public property with no validation, so whatever is
''' assigned is returned unchanged. The first two properties use their fields directly and the rest
''' go through Me, which makes no difference to behavior.
''' </summary>
Public Class Impresoras_BE
    Private _idimpresora As Integer
    Private _marca As String
    Private _uso As Integer
    Private _observaciones As String
    Private _codigo As String
    Private _idauditoria As Integer
    Private _ruta As String
    Private _cantidad_columnas As Integer

    ''' <summary>
    ''' Cantidad_columnas and Uso are Integer with no range check, so 0 or negative values are
    ''' accepted. 0 is also the value they hold before any assignment.
    ''' </summary>
    Public Property Cantidad_columnas() As Integer
        Get
            Return _cantidad_columnas
        End Get
        Set(ByVal value As Integer)
            _cantidad_columnas = value
        End Set
    End Property

    ''' <summary>
    ''' Ruta is stored exactly as given, with no check that it is non-empty or well formed.
    ''' </summary>
    Public Property Ruta() As String
        Get
            Return _ruta
        End Get
        Set(ByVal value As String)
            _ruta = value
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

    Public Property Codigo() As String
        Get
            Return Me._codigo
        End Get
        Set(ByVal value As String)
            Me._codigo = value
        End Set
    End Property

    Public Property Observaciones() As String
        Get
            Return Me._observaciones
        End Get
        Set(ByVal value As String)
            Me._observaciones = value
        End Set
    End Property

    Public Property Uso() As Integer
        Get
            Return Me._uso
        End Get
        Set(ByVal value As Integer)
            Me._uso = value
        End Set
    End Property

    Public Property Idimpresora() As Integer
        Get
            Return Me._idimpresora
        End Get
        Set(ByVal value As Integer)
            Me._idimpresora = value
        End Set
    End Property

    Public Property Marca() As String
        Get
            Return Me._marca
        End Get
        Set(ByVal value As String)
            Me._marca = value
        End Set
    End Property

End Class
