Partial Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Windows Form Designer generated code"
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents lbTipoCambio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lbSoles As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbDolares As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panelVentaRapida As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonControl2 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnCobrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuardarDetalle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecuperarDetalle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProducto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnVendedor As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCliente As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnPorcDescuento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbTienda As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDsctoPorc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSeparacionGuardar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeparacionListar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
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
    Friend WithEvents hideContainerBottom As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
#End Region
End Class
