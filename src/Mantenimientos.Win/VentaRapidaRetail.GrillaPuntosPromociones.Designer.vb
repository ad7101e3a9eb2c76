Imports DevExpress.XtraBars.Docking

Partial Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadRegalo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioUnitario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentajeDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UcLetras As UC_Letras
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEditarCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVtaPersonal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents txtDsctoPrecio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents hideContainerLeft As AutoHideContainer
    Friend WithEvents chkPrecioDistribuidor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGuiaRemision As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgMoneda As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgPuntos As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblPuntosAplicados As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPuntosAplicados As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPuntosDisponibles As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPuntosDisponibles As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDecimal As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtObs As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents lblPagaCon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgPagaCon As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnVale As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnCupon As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnEliminarCupon As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents lblCupon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblMensajeDescuento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbConvenios As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colPorcentajeDescuento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentajeDescuento2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RadioGroupPromociones As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cbDescuentosGlobales As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtDecimal2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtDecimal4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnTicketRecaudacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetalleDescuentoCliente As DevExpress.XtraBars.BarButtonItem
End Class
