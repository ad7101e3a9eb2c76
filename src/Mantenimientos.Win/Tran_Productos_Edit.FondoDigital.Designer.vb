Partial Class Tran_Productos_Edit
	Inherits DevExpress.XtraEditors.XtraForm

	Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
End Class
