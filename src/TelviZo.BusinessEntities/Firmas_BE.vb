''' <summary>
''' Holds five values with no logic: each property reads and writes only its own backing field, with
''' no checks, so unset integer properties read as 0 and unset string or byte-array properties read
''' as Nothing.
''' </summary>
Public Class Firmas_BE

    Dim _idfirma As Int32
    Public Property Idfirma() As Int32
        Get
            Return _idfirma
        End Get
        Set(ByVal value As Int32)
            _idfirma = value
        End Set
    End Property

    Dim _idempresa As Int32
    Public Property Idempresa() As Int32
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Int32)
            _idempresa = value
        End Set
    End Property

    Dim _codigo_usuario As String
    Public Property Codigo_usuario() As String
        Get
            Return _codigo_usuario
        End Get
        Set(ByVal value As String)
            _codigo_usuario = value
        End Set
    End Property

    ''' <summary>
    ''' The array is stored and returned by reference, so changes a caller makes to its elements
    ''' after setting or getting are seen through this property.
    ''' </summary>
    Dim _imagen As Byte()
    Public Property Imagen() As Byte()
        Get
            Return _imagen
        End Get
        Set(ByVal value As Byte())
            _imagen = value
        End Set
    End Property

    Dim _idauditoria As Int32
    Public Property Idauditoria() As Int32
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Int32)
            _idauditoria = value
        End Set
    End Property

End Class
