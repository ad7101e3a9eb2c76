' Holds one plan header and an optional list of its detail rows as plain in-memory data, with no
' logic, validation or calculation of its own. Callers fill the header properties and attach
' detail rows through PLAN_BA; every other member is simply stored and read back. Nothing here
' ties a detail row to its header, so keeping the shared identifiers consistent is up to whoever
' builds the object.
Imports System
Imports System.Collections.Generic

''' <summary>
''' Each header property reads and writes its own private backing field directly, so a set value is
''' returned unchanged. Unset members keep their language defaults: zero for Integer, Nothing for
''' String and the list, and the default Date value for dates.
''' </summary>
Public Class Planeamiento_BE
    Public Property IDPLAN() As Integer
        Get
            Return _IDPLAN
        End Get
        Set(ByVal value As Integer)
            _IDPLAN = value
        End Set
    End Property
    Private _IDPLAN As Integer

    Public Property IDTEMPORADA() As Integer
        Get
            Return _IDTEMPORADA
        End Get
        Set(ByVal value As Integer)
            _IDTEMPORADA = value
        End Set
    End Property
    Private _IDTEMPORADA As Integer

    Public Property CODIGO_SOLICITANTE() As String
        Get
            Return _CODIGO_SOLICITANTE
        End Get
        Set(ByVal value As String)
            _CODIGO_SOLICITANTE = value
        End Set
    End Property
    Private _CODIGO_SOLICITANTE As String

    Public Property TITULO() As String
        Get
            Return _TITULO
        End Get
        Set(ByVal value As String)
            _TITULO = value
        End Set
    End Property
    Private _TITULO As String

    ''' <summary>
    ''' The brand code is an Integer here and on each detail row, and nothing keeps the two values
    ''' equal.
    ''' </summary>
    Public Property CODIGO_MARCA() As Integer
        Get
            Return _CODIGO_MARCA
        End Get
        Set(ByVal value As Integer)
            _CODIGO_MARCA = value
        End Set
    End Property
    Private _CODIGO_MARCA As Integer

    Public Property FECHA_INICIO() As Date
        Get
            Return _FECHA_INICIO
        End Get
        Set(ByVal value As Date)
            _FECHA_INICIO = value
        End Set
    End Property
    Private _FECHA_INICIO As Date

    ''' <summary>
    ''' No check keeps FECHA_FIN on or after FECHA_INICIO, so a reversed range is stored as given.
    ''' </summary>
    Public Property FECHA_FIN() As Date
        Get
            Return _FECHA_FIN
        End Get
        Set(ByVal value As Date)
            _FECHA_FIN = value
        End Set
    End Property
    Private _FECHA_FIN As Date

    Public Property TIPO_PLAN() As String
        Get
            Return _TIPO_PLAN
        End Get
        Set(ByVal value As String)
            _TIPO_PLAN = value
        End Set
    End Property
    Private _TIPO_PLAN As String

    ''' <summary>
    ''' Only the casing differs between this property name and its backing field, which Visual Basic
    ''' treats as the same identifier.
    ''' </summary>
    Public Property Codigo_Estado() As String
        Get
            Return _CODIGO_ESTADO
        End Get
        Set(ByVal value As String)
            _CODIGO_ESTADO = value
        End Set
    End Property
    Private _CODIGO_ESTADO As String

    ''' <summary>
    ''' The list has no initializer and stays Nothing until a caller assigns one, so code reading
    ''' the detail rows must handle Nothing as well as an empty list.
    ''' </summary>
    Public Property PLAN_BA() As List(Of PLAN_BA_BE)
        Get
            Return _PLAN_BA
        End Get
        Set(ByVal value As List(Of PLAN_BA_BE))
            _PLAN_BA = value
        End Set
    End Property
    Private _PLAN_BA As List(Of PLAN_BA_BE)

    ''' <summary>
    ''' Auto-implemented properties carry all the detail values for one row. Every figure, including
    ''' totals and percentages, is stored as supplied and never derived from the other fields.
    ''' </summary>
    Public Class PLAN_BA_BE
        Public Property IDPLAN_BA() As Integer
        ''' <summary>
        ''' This parent key is a separate copy of the header's IDPLAN, and assigning a row to the
        ''' header's list does not set it.
        ''' </summary>
        Public Property IDPLAN() As Integer
        Public Property IDCANAL() As Integer
        Public Property IDCLIENTE() As Integer
        Public Property CODIGO_MARCA() As Integer
        ''' <summary>
        ''' The season is repeated per row and can differ from the header's IDTEMPORADA, because
        ''' nothing here compares them.
        ''' </summary>
        Public Property IDTEMPORADA() As Integer
        Public Property IDCATEGORIA() As Integer
        Public Property IDSUBCATEGORIA() As Integer
        Public Property IDSUBLINEA() As Integer
        Public Property IDMATERIAL() As Integer
        Public Property IDCOLOR() As Integer
        Public Property IDTIPOTRABAJO() As Integer
        Public Property IDTALLA() As Integer
        Public Property IDLINEA() As Integer
        Public Property IDPROVEEDOR() As Integer
        Public Property IDALMACEN() As Integer
        Public Property CODIGO_PADRE() As String
        Public Property NOMBRE_ESTILO() As String
        Public Property DESCRIPCION() As String
        Public Property RAYA_PRINT_SOLIDO() As String
        Public Property ORIGEN() As String
        Public Property NRO_PI() As String

        ''' <summary>
        ''' Each cost set comes in plan, negotiated and real variants as separate Decimals, with no
        ''' conversion or relation computed between them.
        ''' </summary>
        Public Property COSTO_FOB_ME_PLAN() As Decimal
        Public Property COSTO_UNIT_LOCAL_PLAN() As Decimal
        Public Property COSTO_UNIT_ME_PLAN() As Decimal
        Public Property COSTO_FOB_ME_NEG() As Decimal
        Public Property COSTO_UNIT_LOCAL_NEG() As Decimal
        Public Property COSTO_UNIT_ME_NEG() As Decimal

        Public Property FLAG_CORE() As String
        Public Property LIFECYCLE() As Decimal
        Public Property RANKING_VTA_COLOR() As String
        Public Property MESA() As String
        Public Property EVENTO() As String

        Public Property PVP() As Decimal
        ''' <summary>
        ''' The percentage fields accept any Decimal; no range is enforced, and the scale used, such
        ''' as 0.35 or 35, is not fixed here.
        ''' </summary>
        Public Property PORCENTAJE_IMU() As Decimal
        Public Property PORCENTAJE_DSCTO() As Decimal
        Public Property PORCENTAJE_PROM() As Decimal
        Public Property PORCENTAJE_GM_SB() As Decimal

        Public Property VTA_RETAIL() As Decimal
        Public Property VTA_NETA_SELL_OUT() As Decimal
        Public Property VTA_COSTO() As Decimal

        Public Property CONTRIBUCION() As Decimal
        Public Property TALLAS() As String

        Public Property CURVA() As String
        ''' <summary>
        ''' The seven numbered size slots exist as independent properties rather than a collection,
        ''' so a curve with more than seven sizes cannot be represented without new members.
        ''' </summary>
        Public Property TALLA1() As Decimal
        Public Property TALLA2() As Decimal
        Public Property TALLA3() As Decimal
        Public Property TALLA4() As Decimal
        Public Property TALLA5() As Decimal
        Public Property TALLA6() As Decimal
        Public Property TALLA7() As Decimal

        ''' <summary>
        ''' The seven numbered unit fields are separate from the numbered size fields, and no code
        ''' sums them or links them by position.
        ''' </summary>
        Public Property UNDS1() As Decimal
        Public Property UNDS2() As Decimal
        Public Property UNDS3() As Decimal
        Public Property UNDS4() As Decimal
        Public Property UNDS5() As Decimal
        Public Property UNDS6() As Decimal
        Public Property UNDS7() As Decimal

        Public Property UNDS_X_CURVA() As String
        Public Property CURVA_CLUSTER_A() As Decimal
        Public Property CURVA_CLUSTER_B() As Decimal
        Public Property CURVA_CLUSTER_C() As Decimal
        Public Property CURVA_TRADICIONAL() As Decimal
        Public Property CURVA_TXD() As Decimal

        Public Property DIST_CLUSTER_A() As Decimal
        Public Property DIST_CLUSTER_B() As Decimal
        Public Property DIST_CLUSTER_C() As Decimal
        Public Property DIST_TRADICIONAL() As Decimal
        Public Property DIST_TXD() As Decimal

        Public Property UNID_CLUSTER_A() As Decimal
        Public Property UNID_CLUSTER_B() As Decimal
        Public Property UNID_CLUSTER_C() As Decimal
        Public Property UNID_TRADICIONAL() As Decimal
        Public Property UNID_TXD() As Decimal
        ''' <summary>
        ''' The total unit count is stored on its own and is not checked against the per-slot or
        ''' per-cluster unit fields, so it can disagree with them.
        ''' </summary>
        Public Property UNDS_TOTALES() As Decimal
        Public Property BOUTIQUE_A() As Decimal
        Public Property BOUTIQUE_B() As Decimal
        Public Property BOUTIQUE_C() As Decimal
        Public Property TXD_A() As Decimal
        Public Property TXD_B() As Decimal

        Public Property MES_ACTIVACION() As String
        Public Property SEMANA_ACTIVACION() As String
        ''' <summary>
        ''' Date is a value type, so an unset FECHATIENDA or FECHA_TORBETOR holds the default Date
        ''' rather than Nothing, and callers cannot tell unset from that default.
        ''' </summary>
        Public Property FECHATIENDA() As Date
        Public Property FECHA_TORBETOR() As Date
        Public Property EMBARQUE() As String
        Public Property DETALLE_LOTE() As String
        Public Property METROS() As Decimal
        Public Property COSTO() As Decimal
        Public Property COSTO_FOB_ME_REAL() As Decimal
        Public Property COSTO_UNIT_MN_REAL() As Decimal
        Public Property UNIDS_REALES() As Decimal
        ''' <summary>
        ''' These lettered size fields are Strings, unlike the numeric numbered ones, and nothing
        ''' keeps the two sets in step.
        ''' </summary>
        Public Property TALLAA() As String
        Public Property TALLAB() As String
        Public Property TALLAC() As String
        Public Property TALLAD() As String
        Public Property TALLAE() As String
        Public Property TALLAF() As String
        Public Property TALLAG() As String
        ''' <summary>
        ''' The last row property is a free-form String with no format check.
        ''' </summary>
        Public Property RUC() As String
    End Class

End Class
