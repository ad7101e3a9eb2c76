' Holds the per-instance state of StockFecha (filters, lookup tables, a date, kardex recalculation
' flags, Vtex product tables) and builds its designer components on construction.
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.Vtex
Imports Newtonsoft.Json
Partial Public Class StockFecha
#Region "Campos"
    Private codigo_almacen, codigo_categoria, Posicion As Integer
    ''' <summary>
    ''' Each name carries (), so all three are String arrays, and each is Nothing until assigned.
    ''' </summary>
    Private Codigo_Linea(), Codigo_Temporada(), Codigo_Marca() As String
    Private Filtro, Flag_Stock_Cero_Consultas, Msje_Error As String
    Private idtemporada As Integer
    Private TB As DataTable
    Private TipoBusqueda As eTipoBusqueda
    Private fecha As Date
    Private Recalcular_Kardex_Inicio As Boolean
    Private Recalcular_Kardex As Boolean
    Dim BESucursal As New Sucursal_BE
    Private _costos As Boolean

    ''' <summary>
    ''' These three tables start as Nothing; only the white-label table below is created up front.
    ''' </summary>
    Dim dtProductoVtex As DataTable
    Dim dtProductoPrecioVtex As DataTable
    Dim dtProductoVtexFiltro As DataTable
    Dim dtAlmaceneWhiteLabelsVtex As New DataTable
    Public MsgErrorApi As String = ""
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
