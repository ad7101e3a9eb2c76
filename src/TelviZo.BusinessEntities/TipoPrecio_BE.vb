''' <summary>
''' Carries one price type's values between layers. Every property is a plain pass-through to its
''' private field, with no validation or derived value.
''' </summary>
Public Class TipoPrecio_BE
    Private _idprecio As Integer
    Private _descripcion As String
    ''' <summary>
    ''' The tax is held as a String rather than a number, so it is kept as text, and any arithmetic
    ''' on it needs a conversion by the caller.
    ''' </summary>
    Private _impuesto As String
    Private _identificador As String
    Private _idauditoria As Integer

    Public Property Descripcion() As String
        Get
            Return Me._descripcion
        End Get
        Set(ByVal value As String)
            Me._descripcion = value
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
    Public Property Identificador() As String
        Get
            Return Me._identificador
        End Get
        Set(ByVal value As String)
            Me._identificador = value
        End Set
    End Property
    Public Property Idprecio() As Integer
        Get
            Return Me._idprecio
        End Get
        Set(ByVal value As Integer)
            Me._idprecio = value
        End Set
    End Property
    Public Property Impuesto() As String
        Get
            Return Me._impuesto
        End Get
        Set(ByVal value As String)
            Me._impuesto = value
        End Set
    End Property

End Class
