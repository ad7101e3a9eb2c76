<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FacturaBoletaLocal
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
End Class
