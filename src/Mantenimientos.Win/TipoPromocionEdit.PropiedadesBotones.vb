' Adds an Id property to the promotion-type edit form and closes the form when the exit toolbar
' item is clicked.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class TipoPromocionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region " Properties "

    ''' <summary>
    ''' Get and Set read and write _id directly, with no range check, so any integer is accepted.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

#End Region

#Region " Command Buttons "

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Closing raises the form's usual closing events.
        Me.Close()
    End Sub

#End Region

End Class
