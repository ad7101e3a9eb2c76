''' <summary>
''' Holds one record's values as public read/write properties. Each explicit property only returns
''' or stores its private field, and nothing is computed, validated or cross-checked between
''' properties. The String properties start as Nothing and idauditoria starts at 0 until a caller
''' assigns them.
''' </summary>
Public Class Area_Trabajo_BE
    Private _area_trabajo As String 'cadena
    Private _descripcion As String 'cadena
    Private _idauditoria As Integer 'entero
    Private _codigo_estado As String 'cadena
    Private _flag_disponible As String 'cadena
    Private _abreviado As String 'cadena
    ''' <summary>
    ''' VB generates a hidden backing field named _flag_partida_obra for this auto-property, so
    ''' adding an explicit field with that name to the class would not compile.
    ''' </summary>
    Public Property flag_partida_obra As String
    Public Property abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(ByVal value As String)
            _abreviado = value
        End Set
    End Property
    Public Property area_trabajo() As String
        Get
            Return _area_trabajo
        End Get
        Set(ByVal value As String)
            _area_trabajo = value
        End Set
    End Property
    Public Property descripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal value As String)
            _descripcion = value
        End Set
    End Property
    Public Property flag_disponible() As String
        Get
            Return _flag_disponible
        End Get
        Set(ByVal value As String)
            _flag_disponible = value
        End Set
    End Property
    Public Property idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property
    Public Property codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property

End Class
