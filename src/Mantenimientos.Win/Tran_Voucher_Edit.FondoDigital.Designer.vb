Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports Utilitarios
Imports DevExpress.XtraReports.UI

Partial Class Tran_Voucher_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
End Class
