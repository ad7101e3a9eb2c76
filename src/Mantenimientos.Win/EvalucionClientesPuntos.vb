' Shows a sales analysis pivot grid for a date range and client, loading the data on a
' BackgroundWorker so the form stays responsive. Buscar copies the filter values into fields. The
' worker's DoWork then calls hilo_inicio to fetch the table into TB, and RunWorkerCompleted calls
' hilo_fin on the UI thread to report an error or bind TB to the grid. When CredencialSistema
' equals 111, hilo_fin also splits each row's quantity into box and bottle columns, and
' personaliza shows those columns in place of the plain quantity. Toolbar items and buttons export
' the grid to an Excel file, open a print preview or close the form.
Imports DevExpress.XtraPivotGrid
Imports TelviZo.BusinessEntities.General.eCredencial
Public Class EvalucionClientesPuntos

    ''' <summary>
    ''' Filter values are copied from the editors on the UI thread so the worker thread reads fields
    ''' instead of controls.
    ''' </summary>
    Private fechaIni As Date
    Private fechaFin As Date
    Private codCliente As Integer
    ''' <summary>
    ''' Holds the result of the last successful query and is left unchanged if a later query fails.
    ''' </summary>
    Private TB As New DataTable
    Private TBPresentaciones As New DataTable
    ''' <summary>
    ''' Set by the worker when the query fails, then checked and cleared in hilo_fin.
    ''' </summary>
    Dim msg_error As String

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles PivotGridControl1.FieldValueDisplayText
        If e.ValueType = PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If
    End Sub

    Sub CargarDatos()
        ' The default range runs from the first day of the current month through now.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = Now
        Dim DT As New DataTable
        Dim DAO As New TelviZo.BusinessLogic.TipoTarjeta_BL
        DT = DAO.traerTarejtas
        Dim i As Integer = 0
        For Each Row As DataRow In DT.Rows
            ' Cards beyond the number of predefined format conditions are ignored, and if there
            ' are fewer cards, the remaining conditions keep their designer settings.
            If i >= Me.PivotGridControl1.FormatConditions.Count Then Exit For
            ' The color column is read as an integer ARGB value, and importe becomes the
            ' condition's threshold.
            Me.PivotGridControl1.FormatConditions(i).Appearance.BackColor = Color.FromArgb(Row("color"))
            Me.PivotGridControl1.FormatConditions(i).Value1 = Row("importe")
            i = i + 1
        Next
        Buscar()
        ' This may run while the worker is still loading, which is fine because it only changes
        ' the column layout.
        personaliza()
    End Sub

    Sub personaliza()
        If TelviZo.BusinessEntities.General.CredencialSistema = 111 Then
            'Mostramos unidades en logica de cajas y botellas, 
            'separadas por pedido y sin enteros
            colBotellas.Visible = True
            colCajas.Visible = True
            colCantidad.Visible = False
            colCajas.AreaIndex = 0
            colBotellas.AreaIndex = 1
            'Quitamos los bloques de informacion de los productos
            'para ahorrarnos espacio e ir al detalle del cliente
            colTemporada.Visible = False
            colModelo.Visible = False
            colGenerico.Visible = False
        End If
    End Sub

    Sub Buscar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        ' Val yields 0 for a blank or non-numeric code, so codCliente is 0 in that case.
        codCliente = CInt(Val(cboClientes.Codigo))
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        ' Both search triggers stay disabled until hilo_fin, because RunWorkerAsync throws if the
        ' worker is still busy.
        btnBuscar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub hilo_inicio()
        Try
            TB = TelviZo.BusinessLogic.Venta_BL.Listar_Analisis_Ventas(fechaIni, _
                fechaFin, codCliente, "")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", _
            "Comuniquese con el Departamento de Soporte Tecnico del Sistema", _
            msg_error, My.Resources.problema)
            ' Cleared so the next successful search is not reported as a failure; the grid keeps
            ' its previous data because the method exits before rebinding.
            msg_error = ""
            Exit Sub
        End If
        If TelviZo.BusinessEntities.General.CredencialSistema = 111 Then
            'agregamos columnas nuevas
            TB.Columns.Add("cajas", GetType(Int32))
            TB.Columns.Add("botellas", GetType(Int32))
            For Each Filas As DataRow In TB.Rows
                Dim cant_cajas As Decimal = 0
                Dim cant_botellas As Decimal = 0
                If Filas("codigo_unimed") <> "04" Then
                    TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(Filas("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        'aqui sacamos las cajas
                        For Each Fila2 As DataRow In TBPresentaciones.Rows
                            If Fila2("flag_predeterminado") <> "S" Then
                                ' cant_cajas and cant_botellas both keep the last non-default
                                ' presentation's values.
                                cant_cajas = Filas("cantidad") / Fila2("factor_alm_multiplica_por")
                                cant_botellas = Filas("cantidad") Mod Fila2("factor_alm_multiplica_por")
                            End If
                        Next
                        ' For example, cantidad 30 with factor 12 gives 30 / 12 = 2.5, which Fix
                        ' truncates to 2 boxes, and 30 Mod 12 = 6 bottles.
                        Filas("cajas") = Fix(cant_cajas)
                        Filas("botellas") = cant_botellas
                    End If
                Else
                    'Elseif debido a la presentacion lista
                    Filas("cajas") = Filas("cantidad")
                    Filas("botellas") = 0
                End If
            Next
            'hacemos un Aceptar cambios, para que en el datasource.... se hagan visibles
            'y que en el simbolo del formato no nos salga .,
            TB.AcceptChanges()
        End If
        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()
    End Sub

    Sub Exportar()
        ' GetTempFileName already creates an empty temp file, so appending the suffix gives a
        ' separate path with an .xls extension.
        Dim tmpFile As String = My.Computer.FileSystem.GetTempFileName() & "_AnalisisVentas.xls"
        PivotGridControl1.ExportToXls(tmpFile)
        AlertControl1.Show(Me, "Exportar a Excel", _
        "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application is associated with .xls.
        System.Diagnostics.Process.Start(tmpFile)
    End Sub

    Sub Imprimir()
        PivotGridControl1.ShowPrintPreview()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread,
        ' so hilo_fin may update controls directly.
        hilo_fin()
    End Sub
End Class
