' Lets the user load and save pivot-grid layouts kept through BLPlantillas. Mensajebtn reads the
' template id from a nav item's Tag, restores that layout XML into PivotGridControl1 and retitles
' the form. GuardaPlantilla collects template details in a PlantillaXML_Edit dialog, writes the
' current layout to a temporary .xml file, reads it back as text and passes it to
' BLPlantillas.Agregar. Exceptions in both become alerts instead of propagating.
Imports DevExpress.XtraNavBar
Imports TelviZo.BusinessEntities
Imports System.Xml

Partial Public Class DMVentasTXD
    Inherits DevExpress.XtraEditors.XtraForm

    '*************************

    Public Sub Mensajebtn(sender As Object, e As NavBarLinkEventArgs)
        Try
            ' The Tag must convert to Integer; otherwise CInt throws and the catch shows its
            ' message.
            Dim IDplantilla As Integer = CInt(CType(sender, NavBarItem).Tag)

            Me.PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(IDplantilla))
            Me.PivotGridControl1.RefreshData()
            Me.Text = CType(sender, NavBarItem).Caption

            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " + CType(sender, NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub GuardaPlantilla()
        Dim Be As New TelviZo.BusinessEntities.PlantillaERP_BE
        Dim f As PlantillaXML_Edit = Nothing
        Dim Archivoxml As String = Nothing
        Dim ArchivoTmp As String = Nothing


        Try
            Be.IDPlantilla = 0
            Be.IDTipo = 5014
            f = New PlantillaXML_Edit
            f.BEPlantillaXML = Be
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' GetTempFileName creates an empty file, and the layout goes to a second path with
                ' ".xml" appended (for example tmp1.tmp and tmp1.tmp.xml), so Finally deletes
                ' both.
                ArchivoTmp = My.Computer.FileSystem.GetTempFileName()
                Archivoxml = ArchivoTmp + ".xml"
                Me.PivotGridControl1.SaveLayoutToXml(Archivoxml)
                Be.Archivo = System.IO.File.ReadAllText(Archivoxml)

                If BLPlantillas.Agregar(Be) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' The template list is reloaded only when Agregar reports success.
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        Finally
            ' Finally also runs after a cancelled dialog or an early exception, so each cleanup
            ' step checks for Nothing or a missing file first.
            If f IsNot Nothing Then f.Dispose()
            If ArchivoTmp IsNot Nothing AndAlso System.IO.File.Exists(ArchivoTmp) Then System.IO.File.Delete(ArchivoTmp)
            If Archivoxml IsNot Nothing AndAlso System.IO.File.Exists(Archivoxml) Then System.IO.File.Delete(Archivoxml)
        End Try
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub CheckEdit1_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If Me.CheckEdit1.Checked Then
            Me.PivotGridControl1.OptionsView.ShowRowTotals = True
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            ' ShowTotalsForSingleValues stays False in both branches; only the row totals and
            ' grand totals toggle.
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            Me.PivotGridControl1.OptionsView.ShowRowTotals = False
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If
        Me.PivotGridControl1.Refresh()

    End Sub

End Class
