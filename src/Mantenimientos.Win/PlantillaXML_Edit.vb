''' <summary>
''' Form that shows a template entity's text in an editor: assigning the property titles the window
''' with the entity's ID and loads its text, saving copies the edited text back into that entity and
''' closes with OK, and both exit actions close with No without writing anything back.
''' </summary>
Public Class PlantillaXML_Edit
    Private _BEPlantillaXML As TelviZo.BusinessEntities.PlantillaERP_BE

    Public Property BEPlantillaXML() As TelviZo.BusinessEntities.PlantillaERP_BE
        Get
            Return _BEPlantillaXML
        End Get
        Set(ByVal value As TelviZo.BusinessEntities.PlantillaERP_BE)
            _BEPlantillaXML = value
            ' The title reads the property after the field is set, so assigning Nothing fails here
            ' before Actualizar runs.
            Me.Text = "Vista (#" & BEPlantillaXML.IDPlantilla & ")"
            Actualizar()
        End Set
    End Property

    Public Sub Actualizar()
        txtVista.EditValue = BEPlantillaXML.Plantilla
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barSalir.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub barGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barGrabar.ItemClick
        Try
            BEPlantillaXML.Plantilla = CStr(txtVista.EditValue)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ' On failure the form stays open and DialogResult is not set to OK.
            AlertControl1.Show(Me, "Error", "Consulte Dpto de Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
