' Partial part of the IngresoProductos form that calls Inicio once the form raises its Load event.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository

Partial Public Class IngresoProductos
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region "Funciones"

    ''' <summary>
    ''' Handles MyBase.Load binds this to this form's own Load event, whatever the method's name.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
#End Region

End Class
