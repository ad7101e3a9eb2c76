' Keeps the working state of a price-list editor: one entity instance, category, line, season and
' brand codes, and several sets of DataTables, with a constructor that builds the designer-defined
' controls.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ListaPrecioEdit

    Private BE As New TelviZo.BusinessEntities.ListaPrecio_BE

    Private Codigo_Categoria As String
    ''' <summary>
    ''' These arrays are declared without a size, so they stay Nothing until assigned.
    ''' </summary>
    Private Codigo_Linea() As String
    Private Codigo_Temporada() As String
    Private Codigo_Marca() As String
    Private Filtro As String
    Private Msje_Error As String
    ''' <summary>
    ''' Each DataTable here is created when the instance is, and starts with no columns or rows.
    ''' </summary>
    Private TB_Prod As New DataTable
    Private TBDet As New DataTable
    Private TB_Gen As New DataTable
    Private TB_Linea As New DataTable
    Private TB_Temp As New DataTable

    Private TB_TMP_Producto As New DataTable
    Private TB_TMP_Generico As New DataTable
    Private TB_TMP_Linea As New DataTable
    Private TB_TMP_Temp As New DataTable

    Private TB_Cambios_Pro As New DataTable
    Private TB_Cambios_Gen As New DataTable
    Private TB_Cambios_Linea As New DataTable
    Private TB_Cambios_Temp As New DataTable

    Private TB_Lista_Precios As New DataTable

    Private TipoBusqueda As Definiciones.eTipoBusqueda
    ''' <summary>
    ''' Boolean fields default to False, so both flags start unset.
    ''' </summary>
    Private Grabado As Boolean
    Private Editar As Boolean
    Private CODIGO_PRODUCTO_TMP As String

    'Propiedades para la auditoria del buscador
    Private _Id_Registro As Integer
    Private _idAuditoria As Integer
    Private _flag_maestro As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
