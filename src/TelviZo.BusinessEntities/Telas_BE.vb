''' <summary>
''' Holds one Telas record: description, composition text, category, line and person ids, audit id,
''' state code and codigo_insumos_linea_proveedor. It is a mutable record with no logic.
''' </summary>
Public Class Telas_BE

    Private _idtela As Int32
    Private _idauditoria As Int32
    Private _descripcion As String
    ''' <summary>
    ''' Composicion is free text, and any split into components is left to callers.
    ''' </summary>
    Private _composicion As String
    Private _codigo_estado As String
    ''' <summary>
    ''' Idcategoria, Idlinea and Idpersona are bare Int32 ids. Nothing checks that they point to
    ''' existing rows, and they are 0 when unset.
    ''' </summary>
    Private _idcategoria As Int32
    Private _idlinea As Int32
    Private _idpersona As Int32
    ''' <summary>
    ''' This property is auto-implemented, so unlike the others it has no explicit field. Despite
    ''' its codigo prefix it is an Int32, so it cannot carry codes with letters or leading zeros.
    ''' </summary>
    Public Property codigo_insumos_linea_proveedor As Int32
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property Composicion() As String
        Get
            Return _composicion
        End Get
        Set(ByVal value As String)
            _composicion = value
        End Set
    End Property
    Public Property Idauditoria() As Int32
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Int32)
            _idauditoria = value
        End Set
    End Property
    Public Property Idcategoria() As Int32
        Get
            Return _idcategoria
        End Get
        Set(ByVal value As Int32)
            _idcategoria = value
        End Set
    End Property
    Public Property Idlinea() As Int32
        Get
            Return _idlinea
        End Get
        Set(ByVal value As Int32)
            _idlinea = value
        End Set
    End Property
    Public Property Idpersona() As Int32
        Get
            Return _idpersona
        End Get
        Set(ByVal value As Int32)
            _idpersona = value
        End Set
    End Property
    Public Property Idtela() As Int32
        Get
            Return _idtela
        End Get
        Set(ByVal value As Int32)
            _idtela = value
        End Set
    End Property
    Public Property Descripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal value As String)
            _descripcion = value
        End Set
    End Property

End Class
