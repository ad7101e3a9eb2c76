''' <summary>
''' Holds one record as plain properties. The first five wrap private m_ fields by hand and the last
''' two are auto-implemented; neither style validates or transforms values.
''' </summary>
Public Class Liquidaciones_BE

    Public Property idliquidacion() As Integer
        Get
            Return m_idliquidacion
        End Get
        Set(ByVal value As Integer)
            m_idliquidacion = value
        End Set
    End Property
    Private m_idliquidacion As Integer

    Public Property descripcion() As String
        Get
            Return m_descripcion
        End Get
        Set(ByVal value As String)
            m_descripcion = value
        End Set
    End Property
    Private m_descripcion As String

    Public Property abreviado() As String
        Get
            Return m_abreviado
        End Get
        Set(ByVal value As String)
            m_abreviado = value
        End Set
    End Property
    Private m_abreviado As String

    Public Property fecha_inicio() As Date
        Get
            Return m_fecha_inicio
        End Get
        Set(ByVal value As Date)
            m_fecha_inicio = value
        End Set
    End Property
    ''' <summary>
    ''' Date is a value type, so an unset fecha_inicio or fecha_fin reads as Date's default value,
    ''' not Nothing, and no rule here keeps fecha_fin after fecha_inicio.
    ''' </summary>
    Private m_fecha_inicio As Date

    Public Property codigo_estado() As String
        Get
            Return m_codigo_estado
        End Get
        Set(ByVal value As String)
            m_codigo_estado = value
        End Set
    End Property
    Private m_codigo_estado As String
    Public Property idauditoria As Integer
    Public Property fecha_fin As Date
End Class
