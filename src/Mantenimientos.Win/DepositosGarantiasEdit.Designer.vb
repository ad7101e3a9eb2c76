<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DepositosGarantiasEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Private TB_UM As DataTable
    Private TBPresentaciones As DataTable
    Private BEContratos As TelviZo.BusinessEntities.Contratros_BE
    Private BLContratos As New TelviZo.BusinessLogic.Contratos_BL
End Class
