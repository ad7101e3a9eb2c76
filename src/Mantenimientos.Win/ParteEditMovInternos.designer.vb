<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ColCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecuencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colTotalSoles As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantOC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantReq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuModificar1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuEliminar1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRepcepcionar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colCodigoCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbPartida As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ColCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBotella As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoCaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAgregarVarios As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaquinaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbMaquinarias As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCodigoBarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDireccionEntrega As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccionEntrega As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumero_documento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboSeries As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTransportista As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busTransportista As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents rgTPersona As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents busAuxiliar As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblRazonSocial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObsxxx As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gbDatosAdicionales As System.Windows.Forms.GroupBox
    Friend WithEvents cboVendedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblVendedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGeneral As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblVarios As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gbReferencia As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumeroDocumentoFactura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerieDocumentoFactura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents busDocumentoFactura As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lbDocumentoFactura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbNumeroDocumentoFactura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboObra As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblObra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImprimirDirecto As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnTransportista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtGlosaDetalle As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colStockCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStoclBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cboSucursal As UC_Buscador_Nuevo
    Friend WithEvents lblSucursal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAlmacenDestino As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnRecalcular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar4 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents colCodigoDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboUsuarioReferencia As UC_Buscador_Nuevo
    Friend WithEvents lblUsuarioReferencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbMovimiento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colTotalDolares As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents cboUsuarioReferencia2 As UC_Buscador_Nuevo
    Friend WithEvents lblUsuarioReferencia2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEstablecimientos As UC_Buscador_Nuevo
    Friend WithEvents lblEstablecimientos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnVerKardex As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colFrente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbFrentes As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtLote As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents deFechaTraslado As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFechaTraslado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFolio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFolio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents btnImprimirTicket As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cboAlmacenDestino As DevExpress.XtraEditors.LookUpEdit
End Class
