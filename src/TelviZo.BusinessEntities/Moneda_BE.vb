''' <summary>
''' Holds one currency record as four String properties over private m_ fields, with pass-through
''' getters and setters and no validation.
''' </summary>
Public Class Moneda_BE

#Region "Propiedades"
    Public Property Abreviado() As String
        Get
            Return m_Abreviado
        End Get
        Set(ByVal value As String)
            m_Abreviado = value
        End Set
    End Property
    Private m_Abreviado As String

    Public Property Codigo_moneda() As String
        Get
            Return m_Codigo_moneda
        End Get
        Set(ByVal value As String)
            m_Codigo_moneda = value
        End Set
    End Property
    Private m_Codigo_moneda As String

    Public Property Moneda() As String
        Get
            Return m_Moneda
        End Get
        Set(ByVal value As String)
            m_Moneda = value
        End Set
    End Property
    Private m_Moneda As String

    Public Property Moneda_reporte() As String
        Get
            Return m_Moneda_reporte
        End Get
        Set(ByVal value As String)
            m_Moneda_reporte = value
        End Set
    End Property
    ''' <summary>
    ''' Moneda_reporte is stored separately from Moneda; nothing here derives one from the other, so
    ''' both must be filled explicitly.
    ''' </summary>
    Private m_Moneda_reporte As String

#End Region

End Class
