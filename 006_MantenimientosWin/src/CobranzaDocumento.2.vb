Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class CobranzaDocumento
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"

    Public Property PreImpreso As Boolean
        Get
            Return _preImpreso
        End Get
        Set(value As Boolean)
            _preImpreso = value
        End Set
    End Property

    Public Property Codigo_Auxiliar() As Int32
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(ByVal value As Int32)
            _Codigo_Auxiliar = value
        End Set
    End Property

    Public Property Personal_Codigo() As Int32
        Get
            Return _Personal_Codigo
        End Get
        Set(ByVal value As Int32)
            _Personal_Codigo = value
        End Set
    End Property

    Public Property S_Total() As Decimal
        Get
            Return _S_Total
        End Get
        Set(ByVal value As Decimal)
            _S_Total = value
        End Set
    End Property

    Public Property D_Total() As Decimal
        Get
            Return _D_Total
        End Get
        Set(ByVal value As Decimal)
            _D_Total = value
        End Set

    End Property

    Public Property P_Efectivo() As Decimal
        Get
            Return _P_Efectivo
        End Get
        Set(ByVal value As Decimal)
            _P_Efectivo = value
        End Set
    End Property

    Public Property SPago() As Decimal
        Get
            Return _SPago
        End Get
        Set(ByVal value As Decimal)
            _SPago = value
        End Set
    End Property

    Public Property SCambio() As Decimal
        Get
            Return _SCambio
        End Get
        Set(ByVal value As Decimal)
            _SCambio = value
        End Set
    End Property

#End Region

End Class
