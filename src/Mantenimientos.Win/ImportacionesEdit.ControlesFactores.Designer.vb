Partial Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblDiferencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiferenciaME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalRecepcionME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalPedidoME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCerrar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtGastoEstimadoME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGastoEstimado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPorcentajeProve As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFactorReal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFactorEstimado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalReal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalEstimado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalRealME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalEstimadoME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFactorRealME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFactorEstimadoME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGastoRealME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGastoReal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl

    Private _id As Integer

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
End Class
