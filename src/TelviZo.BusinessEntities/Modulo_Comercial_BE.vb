''' <summary>
''' Holds one module record with four properties, each over its own private field and returned
''' unchanged. IdZona, IdModulo and IdArea are Integers that read 0 when unset, and Modulo is a
''' String that stays Nothing until assigned.
''' </summary>
Public Class Modulo_Comercial_BE

#Region "Propiedades"

    Public Property IdZona() As Integer
        Get
            Return Me._idZona
        End Get
        Set(ByVal value As Integer)
            Me._idZona = value
        End Set
    End Property
    ''' <summary>
    ''' The underscore prefix keeps each field distinct from its property.
    ''' </summary>
    Private _idZona As Integer

    Public Property IdModulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(ByVal value As Integer)
            Me._idmodulo = value
        End Set
    End Property
    Private _idmodulo As Integer

    Public Property IdArea() As Integer
        Get
            Return Me._idarea
        End Get
        Set(ByVal value As Integer)
            Me._idarea = value
        End Set
    End Property
    Private _idarea As Integer

    Public Property Modulo() As String
        Get
            Return Me._modulo
        End Get
        Set(ByVal value As String)
            Me._modulo = value
        End Set
    End Property
    Private _modulo As String

#End Region

End Class
