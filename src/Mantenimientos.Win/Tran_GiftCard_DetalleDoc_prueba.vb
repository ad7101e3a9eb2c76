' Declares a DevExpress form's controls and the state it holds: business-entity objects, data
' tables, running totals and per-method payment amounts. The class is partial and marked
' designer-generated, so InitializeComponent, which the constructor calls, builds and lays out the
' controls declared here. Disposal releases the designer's component container and then defers to
' the base form. The Variables region holds private fields, each created or defaulted when the
' form is constructed; nothing in them is read or written by the code shown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so Handles clauses on the form can bind to it;
    ''' assigning a different instance to one of these fields moves those handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    ''' <summary>
    ''' Repository items such as this one are shared editor definitions rather than standalone
    ''' controls; grid columns, vertical-grid rows or bar items use them as their in-place editors.
    ''' </summary>
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbTipoCambio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbSoles As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbDolares As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' txtNumero and txtDecimal are repository text editors, so one configured instance can serve
    ''' as the editor for several grid columns.
    ''' </summary>
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCantidadRegalo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDecimal As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPrecioUnitario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentajeDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonControl2 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVendedor As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCliente As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents UcLetras As UC_Letras
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbTienda As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents txtBeneficiario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGiftCard As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' The vertical grid shows one record as a column of labelled rows, and EditorRow1 through
    ''' EditorRow11 are those rows.
    ''' </summary>
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents EditorRow1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow5 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow6 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow7 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow8 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow9 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow10 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow11 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn

#Region "Variables"
    ''' <summary>
    ''' The fields in this region have no access modifier, so Dim makes them Private, and each New
    ''' runs once per form instance before the constructor body. A second form instance therefore
    ''' gets its own entities and tables.
    ''' </summary>
    Dim BE As New DocumentoVenta_BE
    Dim BE_Kardex As New Kardex_BE
    Dim BE_Mov_CajaVenta As New Movimiento_Cuenta_Banco_BE
    Dim BEDetalleCajaVenta As New Detalle_Caja_Banco_BE
    Dim BE_Central As New Documento_Caja_Sede_Central_BE
    Dim BEGiftCard As New Gift_Card_Sede_Central_BE
    Dim BEDocumento As New Documento_BE
    Dim BECierreCaja As New Cierre_Caja_BE
    ''' <summary>
    ''' Starts as an empty list, not Nothing, so code can add to it or loop over it without a null
    ''' check.
    ''' </summary>
    Dim BE_Mov_CajaVenta_Cuotas As New List(Of Movimiento_Caja_Venta_Cuotas_BE)
    Dim BEGiftPos As New Gift_Pos_BE
    ''' <summary>
    ''' All four tables start empty with no columns; columns must be defined or a filled table
    ''' assigned before rows can be added.
    ''' </summary>
    Dim Tabla As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim Tb_GiftCard As New DataTable
    Dim Tb_PagoGiftCard As New DataTable
    ''' <summary>
    ''' Integer and Date fields start at 0 and Date.MinValue; code cannot tell "not yet set" apart
    ''' from a real zero.
    ''' </summary>
    Dim Aux_Codigo As Integer
    Dim Vend_Codigo As Integer
    Dim Fecha_DocManual As Date
    ''' <summary>
    ''' Each Decimal total starts at 0, so it can be summed into straight away, but it carries its
    ''' value across operations unless it is reset.
    ''' </summary>
    Dim S_Total, D_Total, Dcto, Total As Decimal
    Dim T_Afecto, T_Inafecto, Impuesto As Decimal
    Dim IGV_Adelantado, Imp_Adelantado As Decimal
    ''' <summary>
    ''' String fields without an initializer start as Nothing, not as an empty string, so calling an
    ''' instance method on one before assigning it throws.
    ''' </summary>
    Dim Aux_Desc, Aux_Identidad, Aux_Tipo_Identidad As String
    Dim Aux_Telefono, Aux_Direccion, Aux_EMail As String
    Dim Vend_Desc, Codigo_Documento, Documento_Manual As String
    '---FORMA PAGO VENTA----'
    Dim SPago, SCambio As Decimal
    ''' <summary>
    ''' One amount for each payment method, each starting at 0; no code here sums them or checks
    ''' them against any total.
    ''' </summary>
    Dim P_Efectivo, P_NC, P_Gift, P_TC, P_Cheque, P_Personal, P_Vale As Decimal
    Dim Personal_Codigo As Integer
    Dim ID As Integer
    ''' <summary>
    ''' An auto-implemented property with no initializer, so it is Nothing until a caller assigns a
    ''' table; readers must check for Nothing first.
    ''' </summary>
    Public Property TBTarjeta() As System.Data.DataTable
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because every control field stays Nothing until it has
    ''' created them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer adds container-owned components, so the
        ' Nothing check keeps Dispose from throwing; when disposing is False, managed objects are
        ' left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form always releases its own handle and child controls,
        ' even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
