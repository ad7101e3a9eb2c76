' Saves the pivot grid's current layout as a named template, and switches its row totals on or
' off. The layout goes to a temporary XML file, is read back as text into the template entity, and
' is stored through BLPlantillas, after which the template list is reloaded.
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Partial Public Class AnalisisCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region "PLantillas"
    Sub GuardaPlantilla()
        Dim BeP As New TelviZo.BusinessEntities.PlantillaERP_BE
        Dim rutaXml As String
        Dim Tmp As String = Nothing
        Dim Rpta As Boolean
        Try
            BeP.IDPlantilla = 0
            BeP.IDTipo = 5000
            Dim dialogo As New PlantillaXML_Edit
            dialogo.BEPlantillaXML = BeP
            Rpta = dialogo.ShowDialog = Windows.Forms.DialogResult.OK
            If Rpta Then
                ' GetTempFileName creates an empty file, and the layout is written beside it under
                ' the same name plus ".xml", so the Finally block deletes both.
                Tmp = My.Computer.FileSystem.GetTempFileName()
                rutaXml = Tmp + ".xml"
                Me.PivotGridControl1.SaveLayoutToXml(rutaXml)
                BeP.Archivo = IO.File.ReadAllText(rutaXml)
                Rpta = BLPlantillas.Agregar(BeP)
                If Rpta Then
                    Me.AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' Reloading only after a successful add lets the new template appear in the
                    ' list.
                    CargaPlantillas()
                Else
                    Me.AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any failure, including file or save errors, is shown as an alert and not rethrown.
            Me.AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        Finally
            ' Tmp stays Nothing when the dialog is cancelled, so no deletion is attempted.
            If Tmp IsNot Nothing Then
                IO.File.Delete(Tmp + ".xml")
                IO.File.Delete(Tmp)
            End If
        End Try
    End Sub
    Private Sub btnGuardaPlantilla_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Only row totals and row grand totals change; ShowTotalsForSingleValues is false in both
        ' branches.
        If CheckEdit1.Checked Then
            Me.PivotGridControl1.OptionsView.ShowRowTotals = True
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False


        Else
            Me.PivotGridControl1.OptionsView.ShowRowTotals = False
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False

        End If

        Me.PivotGridControl1.Refresh()
    End Sub
#End Region
End Class
