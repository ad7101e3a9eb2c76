' Holds values for the PedidoCobranza form as public read-write properties that other code can set
' or read. Each property reads or writes one private field directly, with no validation,
' conversion or side effect, so an assigned value comes back unchanged.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports Reportes.Win
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class PedidoCobranza
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Setting this flag raises no event, so code that has already read it does not see a later
    ''' change.
    ''' </summary>
    Public Property PreImpreso() As Boolean
        Get
            Return _preImpreso
        End Get
        Set(ByVal value As Boolean)
            _preImpreso = value
        End Set
    End Property

    ''' <summary>
    ''' Integer codes are stored as given, and zero or negative values are not rejected here.
    ''' </summary>
    Public Property Codigo_Auxiliar() As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(ByVal value As Integer)
            _Codigo_Auxiliar = value
        End Set
    End Property

    Public Property Personal_Codigo() As Integer
        Get
            Return _Personal_Codigo
        End Get
        Set(ByVal value As Integer)
            _Personal_Codigo = value
        End Set
    End Property

    ''' <summary>
    ''' The Decimal amounts below accept any value, including negative ones, without rounding.
    ''' </summary>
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

    ''' <summary>
    ''' SPago and SCambio are stored independently, so setting one does not recalculate the other or
    ''' either total.
    ''' </summary>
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

End Class
