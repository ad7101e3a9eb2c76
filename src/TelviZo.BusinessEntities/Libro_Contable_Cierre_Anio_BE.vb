''' <summary>
''' Carries a book code, a year and month, a Cerrado text value and an audit id as plain get/set
''' properties over private fields, with no validation. Anio and Mes accept any Integer, including 0
''' or 13, and both start at 0. Cerrado and Codigo_Libro start as Nothing.
''' </summary>
Public Class Libro_Contable_Cierre_Anio_BE

    Private _Codigo_Libro As String
    Private _Anio As Integer
    Private _Mes As Integer
    Private _Cerrado As String
    Private _IdAuditoria As Integer

    Public Property Codigo_Libro() As String
        Get
            Return _Codigo_Libro
        End Get
        Set(ByVal value As String)
            _Codigo_Libro = value
        End Set
    End Property

    Public Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal value As Integer)
            _Anio = value
        End Set
    End Property

    Public Property Mes() As Integer
        Get
            Return _Mes
        End Get
        Set(ByVal value As Integer)
            _Mes = value
        End Set
    End Property

    Public Property Cerrado() As String
        Get
            Return _Cerrado
        End Get
        Set(ByVal value As String)
            _Cerrado = value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property


End Class
