<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CobranzaDocumento
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents gcTarjetas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTarjeta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb_moneda_mn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents d_cambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents s_pago As DevExpress.XtraEditors.TextEdit
    Friend WithEvents d_recibir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents s_recibir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents d_pago As DevExpress.XtraEditors.TextEdit
    Friend WithEvents s_cambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lb_moneda_me As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcCobranza As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCobranza As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabTarjetas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabNotaCredito As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnChekes As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnGiftCard As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnNotaCredito As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnTarjetaCredito As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnEfectivoDolares As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnEfectivoSoles As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbTarjeta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFormaPago As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEliminaPago As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabCheque As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaCobranzaCheque As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaEmisionCheque As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtNumeroCheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBanco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteNC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocRef As UC_Buscador_Nuevo
    Friend WithEvents cbMonedaCheque As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl


End Class
