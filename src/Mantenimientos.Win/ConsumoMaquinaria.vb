' Loads machinery consumption rows for a chosen date range into a pivot grid, and exports that
' grid to an Excel file in the temp folder. Both refresh buttons run the same query on the two
' date editors that loading presets.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class ConsumoMaquinaria

    Dim tb As DataTable
    Dim msg_error As String

    Private Sub BarLargeButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Public Sub actualizar()
        Try
            ' If the query throws, the Catch shows an alert and the grid keeps its previous data.
            tb = ConsumoMaquinaria_BL.listaConsumoMaquinaria(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue))
            PivotGridControl1.DataSource = tb
            PivotGridControl1.BestFit()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub ConsumoMaquinaria_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Opened on 15 March, the range starts at 1 March midnight and ends at the current time.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Public Sub Exportar()
        Dim nombre_archivo As String = My.Computer.FileSystem.GetTempFileName + "_Productos.xls"
        PivotGridControl1.ExportToXls(nombre_archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with the program registered for .xls.
        Process.Start(nombre_archivo)
    End Sub

End Class
