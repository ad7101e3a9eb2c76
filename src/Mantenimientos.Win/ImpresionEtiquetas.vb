' Declares the state of a partial class: four numbered sets of product code, two descriptions and
' two prices, held as strings, plus a list code, a search type, two data tables and a flag; the
' constructor only builds the designer components.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class ImpresionEtiquetas

    Private Filtro As String
    Private Msje_Error As String
    Private Codigo_Producto_1 As String, Codigo_Producto_2 As String, Codigo_Producto_3 As String, Codigo_Producto_4 As String
    Private Descripcion_A_1 As String, Descripcion_A_2 As String, Descripcion_A_3 As String, Descripcion_A_4 As String
    Private Descripcion_B_1 As String, Descripcion_B_2 As String, Descripcion_B_3 As String, Descripcion_B_4 As String
    Private Precio_S_1 As String, Precio_S_2 As String, Precio_S_3 As String, Precio_S_4 As String
    Private Precio_D_1 As String, Precio_D_2 As String, Precio_D_3 As String, Precio_D_4 As String
    Private Codigo_Lista As Integer
    Private TipoBusqueda As Definiciones.eTipoBusqueda
    ''' <summary>
    ''' Neither table is created here, so both are Nothing until assigned.
    ''' </summary>
    Private TB As DataTable, TB_TMP As DataTable
    Private Flag_Productos As Boolean


    ''' <summary>
    ''' InitializeComponent runs first so that the controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
