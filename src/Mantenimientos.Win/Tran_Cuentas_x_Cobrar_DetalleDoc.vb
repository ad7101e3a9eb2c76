' Declares a DevExpress form made of a grid with many columns, a numeric editor hosted in a popup,
' a discount text box and bar items, plus business-entity objects, three data tables and many
' text, integer, decimal and date fields for amounts, payments and connection values. The field
' initializers run first when the form is constructed, so every entity object and data table
' exists by the time the constructor builds the controls. Dispose releases the component container
' before the base form. Outside code can set only the two public properties directly.
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.BandedGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, so managed
        ' components are released only then; the Nothing check avoids a NullReferenceException
        ' when no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases and comes last, so the form releases its own handle and
        ' child controls after its components.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive this control's events, and assigning a
    ''' different object to the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents popDecimal_FPV As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents UcDecimal_FPV As Mantenimientos.Win.UC_Numeros
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDscto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbDocumento As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDecimal_FPV As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colImp_FPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbDecimal_FPV As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGiftCard As DevExpress.XtraBars.BarCheckItem

#Region "Declaración de objetos de la clase"

    ' Clases de la Capa de Negocios
    Private BEAux As New Auxiliar_BE
    ''' <summary>
    ''' Each entity object is created by its field initializer during construction and lives as long
    ''' as the form, so the same instance is shared by every method of the class.
    ''' </summary>
    Private BEProd As New Producto_POS_BE
    Private BEPtoVenta As New Parametro_Punto_Venta_BE
    Private BE_Mov_CajaVenta As New Movimiento_Caja_Venta_BE
    Private BE As New Documento_Caja_BE
    Private BE_Sede As New Sede_Central_BE
    Private BEGiftCard As New Gift_Card_Sede_Central_BE
    Private BE_Central As New Documento_Caja_Sede_Central_BE
    Private BECierreCaja As New Cierre_Caja_BE

    ''' <summary>
    ''' String fields start as Nothing, so reading one before it is assigned yields Nothing rather
    ''' than text.
    ''' </summary>
    Private Server_SC As String
    Private DB_SC As String
    Private Usuario_SC As String
    Private PWD_SC As String
    Private Con_SC As String
    Private Nombre_Tienda_PtoVta As String
    Private Razon_Social_PtoVta As String
    Private RUC_PtoVta As String
    Private Direccion_PtoVta As String
    Private Telefono_PtoVta As String
    Private Desc_Aux As String
    Private Identidad_Aux As String
    Private Flag_Origen_NC As String
    Private Origen_NC As String
    Private Desc_Vendedor As String
    Private Flag_DocManual_NC As String

    ''' <summary>
    ''' Each table starts with no columns and no rows until something fills it.
    ''' </summary>
    Private Tabla As New DataTable
    Private Tabla_FPV As New DataTable
    Private Tb_PagoGiftCard As New DataTable
#End Region

#Region "Variables de la clase"

    ''' <summary>
    ''' In VB.NET the As clause applies to every name in the list before it, so all four names here
    ''' are String, and the same holds for the Integer, Decimal and Date lists below.
    ''' </summary>
    Private Documento_Vta, Codigo_Documento, Codigo_Forma_PagoVenta, Forma_PagoVenta As String
    Private Forma_PagoVenta_Abreviado, Gift_Card, Flag_DocManual, Documento_NC As String
    ''' <summary>
    ''' Integer and Decimal fields start at zero, so counters, totals and payment amounts read 0
    ''' until they are assigned.
    ''' </summary>
    Private Codigo_Aux, Contador, ContadorNC, Pto_Emision_SC, Numero_Serie, Numero_Documento As Integer
    Private Codigo_Movimiento_Caja_Ref, Codigo_Transaccion_Ref As Integer
    Private Pago_Anterior As Decimal
    Private TipoCambio, IGV As Decimal
    Private S_Total, D_Total, Impuesto, Dcto, Total As Decimal
    Private T_Afecto, T_Inafecto As Decimal
    Private SPago, DPago, SCambio, DCambio, SRecibir, DRecibir As Decimal
    Private P_Efectivo, P_NC, P_Gift, P_TC, Saldo_NC As Decimal
    Private IGV_Adelantado, Imp_Adelantado As Decimal
    ''' <summary>
    ''' Date fields start at Date.MinValue until they are assigned.
    ''' </summary>
    Private Fecha, Fecha_Pago, Fecha_NC As Date

#End Region

#Region "Propiedades Get y Set para manejar la clase"

    ''' <summary>
    ''' This is an auto-implemented property that holds 0 until a caller sets it, and the value is
    ''' stored without any check.
    ''' </summary>
    Public Property Codigo_Movimiento_Caja As Integer

    Public Property Pendiente As Decimal

#End Region

    ''' <summary>
    ''' InitializeComponent runs first so that the WithEvents control fields are created before any
    ''' other code in the form uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
