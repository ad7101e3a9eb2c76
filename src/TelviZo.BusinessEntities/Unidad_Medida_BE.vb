''' <summary>
''' Describes a unit of measure with its code, name, abbreviation, state, default flag and a tax
''' code. Its presentations are listed as DetalleBE rows, each with its own code, name,
''' abbreviation, state, default flag and a pair of warehouse conversion factors. Values are only
''' stored; nothing here picks the default row or applies the factors.
''' </summary>
Public Class Unidad_Medida_BE

#Region "Propiedades Principales"

    ''' <summary>
    ''' Auto-implemented, so there is no named private field to reach inside the class; it is
    ''' Nothing until set.
    ''' </summary>
    Public Property codigo_tributario As String

    Private _Codigo_UniMed As String
    Public Property Codigo_UniMed() As String
        Get
            Return _Codigo_UniMed
        End Get
        Set(value As String)
            _Codigo_UniMed = value
        End Set
    End Property

    Private _Unidad_Medida As String
    Public Property Unidad_Medida() As String
        Get
            Return _Unidad_Medida
        End Get
        Set(value As String)
            _Unidad_Medida = value
        End Set
    End Property

    Private _Abreviado As String
    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(value As String)
            _Abreviado = value
        End Set
    End Property

    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(value As String)
            _Codigo_Estado = value
        End Set
    End Property

    ''' <summary>
    ''' String flag. The class does not ensure that only one unit, or only one row in Detalles, is
    ''' marked as predetermined.
    ''' </summary>
    Private _Flag_Predeterminado As String
    Public Property Flag_Predeterminado() As String
        Get
            Return _Flag_Predeterminado
        End Get
        Set(value As String)
            _Flag_Predeterminado = value
        End Set
    End Property

#End Region

#Region "Detalle"

    ''' <summary>
    ''' Nothing until assigned, so create the list before adding presentations.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property

#End Region

#Region "Clases Internas"

#Region "Detalle"

    Public Class DetalleBE

#Region "Propiedades Principales"

        ''' <summary>
        ''' Integer code that is 0 when unset; uniqueness across rows is not checked.
        ''' </summary>
        Private _Codigo_Presentacion As Integer
        Public Property Codigo_Presentacion() As Integer
            Get
                Return _Codigo_Presentacion
            End Get
            Set(ByVal value As Integer)
                _Codigo_Presentacion = value
            End Set
        End Property

        Private _Presentacion As String
        Public Property Presentacion() As String
            Get
                Return _Presentacion
            End Get
            Set(ByVal value As String)
                _Presentacion = value
            End Set
        End Property

        Private _Abreviado As String
        Public Property Abreviado() As String
            Get
                Return _Abreviado
            End Get
            Set(ByVal value As String)
                _Abreviado = value
            End Set
        End Property

        Private _Codigo_Estado As String
        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(ByVal value As String)
                _Codigo_Estado = value
            End Set
        End Property

        ''' <summary>
        ''' Starts at 0 and is stored without checks. A caller dividing a quantity by it must first
        ''' make sure it is non-zero, since Decimal division by 0 throws DivideByZeroException.
        ''' </summary>
        Private _Factor_Alm_Dividir_Entre As Decimal
        Public Property Factor_Alm_Dividir_Entre() As Decimal
            Get
                Return _Factor_Alm_Dividir_Entre
            End Get
            Set(ByVal value As Decimal)
                _Factor_Alm_Dividir_Entre = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of Factor_Alm_Dividir_Entre, so setting one never updates the other. A 0
        ''' here makes any product with it 0.
        ''' </summary>
        Private _Factor_Alm_Multiplica_Por As Decimal
        Public Property Factor_Alm_Multiplica_Por() As Decimal
            Get
                Return _Factor_Alm_Multiplica_Por
            End Get
            Set(ByVal value As Decimal)
                _Factor_Alm_Multiplica_Por = value
            End Set
        End Property

        ''' <summary>
        ''' Row-level default flag, separate from the unit's own Flag_Predeterminado.
        ''' </summary>
        Private _Flag_Predeterminado As String
        Public Property Flag_Predeterminado() As String
            Get
                Return _Flag_Predeterminado
            End Get
            Set(ByVal value As String)
                _Flag_Predeterminado = value
            End Set
        End Property

#End Region

    End Class

#End Region

#End Region

End Class
