''' <summary>
''' Record with four header properties and a Detalles list of nested DetalleBE rows. Each row
''' repeats Codigo_Concepto and Anio alongside a Cuenta string.
''' </summary>
Public Class Concepto_BE

#Region " Propiedades "

    ''' <summary>
    ''' The field is declared Int32 while the property is Integer. These are the same type in VB, so
    ''' no conversion takes place.
    ''' </summary>
    Private _Codigo_Concepto As Int32
    Public Property Codigo_Concepto() As Integer
        Get
            Return Me._Codigo_Concepto
        End Get
        Set(ByVal value As Integer)
            Me._Codigo_Concepto = value
        End Set
    End Property

    Private _Descripcion As String
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set(ByVal value As String)
            Me._Descripcion = value
        End Set
    End Property

    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return Me._Codigo_Estado
        End Get
        Set(ByVal value As String)
            Me._Codigo_Estado = value
        End Set
    End Property

    ''' <summary>
    ''' Anio is a plain Integer with no range check. It reads as 0 until set.
    ''' </summary>
    Private _Anio As Int32
    Public Property Anio() As Integer
        Get
            Return Me._Anio
        End Get
        Set(ByVal value As Integer)
            Me._Anio = value
        End Set
    End Property
#End Region
#Region " Detalles "

    ''' <summary>
    ''' The list is Nothing until assigned. Nothing keeps each row's Codigo_Concepto and Anio equal
    ''' to the parent's values, so a caller filling the list must copy them itself.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return Me._Detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            Me._Detalles = value
        End Set
    End Property
    ''' <summary>
    ''' Nested type names are scoped to their containing class, so this DetalleBE is distinct from
    ''' other classes' nested DetalleBE types.
    ''' </summary>
    Public Class DetalleBE


        Private _Codigo_Concepto As Int32
        Public Property Codigo_Concepto() As Integer
            Get
                Return Me._Codigo_Concepto
            End Get
            Set(ByVal value As Integer)
                Me._Codigo_Concepto = value
            End Set
        End Property

        Private _Anio As Int32

        Public Property Anio() As Integer
            Get
                Return Me._Anio
            End Get
            Set(ByVal value As Integer)
                Me._Anio = value
            End Set
        End Property

        ''' <summary>
        ''' Cuenta is free text and is stored as given.
        ''' </summary>
        Private _Cuenta As String
        Public Property Cuenta() As String
            Get
                Return Me._Cuenta
            End Get
            Set(ByVal value As String)
                Me._Cuenta = value
            End Set
        End Property

    End Class
#End Region

End Class
