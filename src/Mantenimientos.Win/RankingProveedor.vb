' Ranks suppliers by purchase amount over a date range and drills into one supplier's purchase
' orders. Actualizar captures the dates and starts BackgroundWorker1. Its DoWork builds the
' ranking table TB off the UI thread, and its completion binds TB to the grid and redraws the pie
' chart. Clicking a supplier row runs the same pattern through BackgroundWorker2 to fill TB_Det
' with that supplier's orders. Worker code stores any exception text in Msje_Error, which the
' completion handler checks before binding, and toolbar buttons stay disabled until a worker
' finishes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports TelviZo
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class RankingProveedor
    ''' <summary>
    ''' Date range captured on the UI thread by Actualizar and reused by the detail query, so the
    ''' drill-down uses the same range as the ranking even if the editors change afterward.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Error text passed from a worker's DoWork to its completion handler; empty means success, and
    ''' each worker run clears it first.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Ranking table built by Actualizar_Incio, bound to gcProveedor and read again by dibujar.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Det As New DataTable
    ''' <summary>
    ''' Supplier id read from the focused row on the UI thread and used by the detail query on the
    ''' worker thread.
    ''' </summary>
    Dim idpersona As Integer
    Private Sub gcProveedor_Click(sender As Object, e As EventArgs) Handles gcProveedor.Click
        ' The synthetic OTROS PROVEEDORES row has idpersona 0, so clicking it, or clicking with no
        ' focused row, clears the detail instead of querying.
        If Val(gvProveedor.GetFocusedRowCellValue("idpersona")) > 0 Then

            Actualizar_Detallado()
        Else
            gcDetalle.DataSource = Nothing
            gcDetalle.Refresh()
        End If


    End Sub

    Public Sub Valida_Usuario()
        Try
            ' BarItemVisibility 0 is Always and 1 is Never, so each button is hidden when the user
            ' lacks that access type.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.RankingProveedores, BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.RankingProveedores, BusinessEntities.Definiciones.eTipoAcceso.Imprimir), 0, 1)
        Catch ex As Exception
             AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#Region " RANKING "

    Public Sub Actualizar()
        ' A top of zero or a blank editor yields no ranking, so no worker is started.
        If Val(txtTop.EditValue) = 0 Then Exit Sub
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        BarEditItem1.Visibility = 0
        gcProveedor.DataSource = Nothing
        gcDetalle.DataSource = Nothing
        ' Both buttons stay disabled until Actualizar_Fin, which keeps RunWorkerAsync from being
        ' called while the worker is busy, since that would throw.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Incio()
        Dim gen_top As Integer
        Dim codigo_proveedor, codigo_estado As String
        Dim importe_total_soles, importe_total_dolares As Decimal
        Dim orden As Integer
        Dim total_soles, porc_acumulado, acumulado_soles As Decimal
        Dim resumen As DataTable
        Dim dr_otros As DataRow
        Msje_Error = ""
        Try
            gen_top = txtTop.EditValue
            codigo_proveedor = ""
            codigo_estado = ""
            resumen = New DataTable
            ' First query returns the top gen_top suppliers; codigo_estado is still empty here, so
            ' no extra condition applies.
            TB = AnalisisCompras_BL.rankingProveedor(gen_top, fechaIni, fechaFin, codigo_estado)
            For Each Fila As DataRow In TB.Rows
                ' Suppliers with nothing in either currency are dropped; the next loop skips rows
                ' marked Deleted, and the AcceptChanges further down purges them.
                If Fila("importe_soles") = 0 And Fila("importe_dolares") = 0 Then Fila.Delete()
            Next
            ' A very large top makes the second query return all remaining suppliers rather than a
            ' limited count.
            gen_top = 999999999
            For Each Fila_resumen As DataRow In TB.Rows
                If Fila_resumen.RowState <> DataRowState.Deleted Then codigo_proveedor = codigo_proveedor & Fila_resumen("idpersona") & ","
            Next
            If codigo_proveedor <> "" Then
                ' For kept ids 4 and 7 the list is "4,7," and the condition becomes " a.idpersona
                ' not in(4,7)", which excludes the ranked suppliers from the remainder.
                codigo_estado = " a.idpersona not in(" & codigo_proveedor.Substring(0, codigo_proveedor.Length - 1) & ")"
            End If

            ' Remainder query; when no supplier was kept, the condition stays empty and every
            ' supplier in the range is summed.
            resumen = AnalisisCompras_BL.rankingProveedor(gen_top, fechaIni, fechaFin, codigo_estado)

            If Not IsNothing(resumen) Then
                If resumen.Rows.Count > 0 Then
                    dr_otros = Nothing
                    importe_total_soles = resumen.Compute("sum(importe_soles)", "")
                    importe_total_dolares = resumen.Compute("sum(importe_dolares)", "")
                    ' The remainder is folded into one OTROS PROVEEDORES row with id 0, added last
                    ' so it is numbered after the listed suppliers.
                    If importe_total_dolares > 0 Or importe_total_soles > 0 Then
                        dr_otros = TB.NewRow()
                        dr_otros("idpersona") = 0
                        dr_otros("persona") = "OTROS PROVEEDORES"
                        dr_otros("importe_soles") = importe_total_soles
                        dr_otros("importe_dolares") = importe_total_dolares
                        TB.Rows.Add(dr_otros)
                    End If

                End If
            End If

            TB.Columns.Add("orden", GetType(Integer))
            TB.Columns.Add("porc_soles", GetType(Decimal))
            TB.Columns.Add("acumulado_soles", GetType(Decimal))
            TB.Columns.Add("porc_acumulado", GetType(Decimal))
            ' Commits the deletions so those rows leave the collection; reading a Deleted row's
            ' values in the loops below would throw.
            TB.AcceptChanges()
            orden = 1

            ' First pass numbers the rows in table order and totals soles, including the OTROS
            ' row.
            For Each Fila_Resumen As DataRow In TB.Rows
                total_soles = total_soles + Fila_Resumen("importe_soles")
                Fila_Resumen("orden") = orden
                orden = orden + 1
            Next


            ' Second pass derives shares from that total: soles of 50, 30 and 20 give a total of
            ' 100, porc_soles of 50, 30 and 20, acumulado_soles of 50, 80 and 100, and
            ' porc_acumulado of 50, 80 and 100.
            For Each Fila_Resumen As DataRow In TB.Rows
                Fila_Resumen("porc_soles") = (Fila_Resumen("importe_soles") / total_soles) * 100
                acumulado_soles = acumulado_soles + Fila_Resumen("importe_soles")
                Fila_Resumen("acumulado_soles") = acumulado_soles
                porc_acumulado = porc_acumulado + Fila_Resumen("porc_soles")
                Fila_Resumen("porc_acumulado") = porc_acumulado
            Next

            TB.AcceptChanges()
        Catch ex As Exception
            ' Not shown here because this runs on the worker thread; Actualizar_Fin reports it on
            ' the UI thread.
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs from RunWorkerCompleted on the UI thread; on error the grids stay empty because
    ''' Actualizar cleared them before starting.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = 1
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        gcProveedor.DataSource = TB
        gvProveedor.BestFitColumns()
        dibujar()
    End Sub
#End Region

#Region "DIBUJAR"
    ''' <summary>
    ''' Rebuilds the pie from TB. The series are cleared on each call, and one point is added for
    ''' every supplier with nonzero soles, labelled with the trimmed supplier name.
    ''' </summary>
    Public Sub dibujar()
        Dim Serie_Soles As New DevExpress.XtraCharts.Series("RANKING DE PROVEEDORES", DevExpress.XtraCharts.ViewType.Pie)
        Dim pie As DevExpress.XtraCharts.PieSeriesView

        Dim idminimo As Integer = 0
        ccProveedores.Series.Clear()

        Dim tr As String
        For Each Fila As DataRow In TB.Rows
            If Fila("importe_soles") = 0 Then
            Else
                tr = RTrim(LTrim(Fila("persona")))
                If tr.Length > 10 Then
                End If
                Serie_Soles.Points.Add(New DevExpress.XtraCharts.SeriesPoint(tr, Fila("importe_soles")))
                idminimo = 1
            End If
        Next


        ccProveedores.Series.Add(Serie_Soles)

        Serie_Soles.LegendPointOptions.PointView = DevExpress.XtraCharts.PointView.Argument
        Serie_Soles.PointOptions.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
        ' Percent format makes each label show the point's share of the pie with two decimals,
        ' next to the supplier name.
        Serie_Soles.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        Serie_Soles.PointOptions.ValueNumericOptions.Precision = 2
        CType(Serie_Soles.Label, DevExpress.XtraCharts.PieSeriesLabel).ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.None
        pie = CType(Serie_Soles.View, PieSeriesView)
        pie.Titles.Add(New SeriesTitle())
        pie.Titles(0).Text = Serie_Soles.Name
        ' With ExplodeMode set to UseFilters, points that match these filters are drawn pulled out
        ' by 30 percent; RuntimeExploding also lets the user drag slices out with the mouse.
        pie.ExplodedPointsFilters.Add(New SeriesPointFilter(SeriesPointKey.Value_1, DataFilterCondition.GreaterThanOrEqual, 9.0))
        pie.ExplodedPointsFilters.Add(New SeriesPointFilter(SeriesPointKey.Argument, DataFilterCondition.NotEqual, "Others"))
        pie.ExplodeMode = PieExplodeMode.UseFilters
        pie.ExplodedDistancePercentage = 30
        pie.RuntimeExploding = True
        pie.HeightToWidthRatio = 99
        ccProveedores.Refresh()

    End Sub

#End Region

#Region " RANKING DETALLADO "

    Public Sub Actualizar_Detallado()
        ' Read on the UI thread before the worker starts, because the worker uses only the field.
        idpersona = gvProveedor.GetFocusedRowCellValue("idpersona")
        BarEditItem1.Visibility = 0
        ' Disabling the supplier grid stops another click from restarting BackgroundWorker2 while
        ' it is busy.
        gcProveedor.Enabled = False
        gcDetalle.DataSource = Nothing
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Detallado_Inicio()
        Msje_Error = ""
        Dim condiciones As String
        Try
            ' Limits the order headers to the chosen supplier and excludes orders whose
            ' codigo_estado is '05'; the date range comes from the last ranking run.
            condiciones = "a.idpersona=" & idpersona & " and a.codigo_estado<>'05' "

            TB_Det = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, condiciones)


        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Completion handler for BackgroundWorker2 on the UI thread; it re-enables the controls before
    ''' checking for errors, so a failed query never leaves the form locked.
    ''' </summary>
    Public Sub Actualizar_Detallado_Fin()
        BarEditItem1.Visibility = 1
        gcProveedor.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
             AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        gcDetalle.DataSource = TB_Det
        gvDetalle.BestFitColumns()
        gvProveedor.BestFitColumns()
        gvProveedor.Focus()

    End Sub

#End Region

    Public Sub Auditoria(ByVal ID As Integer)

    End Sub


    Private Sub RankingProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Sub inicio()
        Valida_Usuario()
        ' Default range runs from the first day of the current month to now, and the ranking then
        ' loads at once.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        ' colProyecto is shown only when the flag_proyectoOC app setting is exactly "S".
        If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
            colProyecto.Visible = True
        End If
        Actualizar()
    End Sub
    ''' <summary>
    ''' DoWork runs on a thread-pool thread; RunWorkerCompleted runs back on the UI thread, which is
    ''' where the controls are updated.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Incio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub


    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnExpotar2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpotar2.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()
        Dim TempFile As String
        ' Appends a suffix to a fresh temp file name, so each export writes a new .xls file.
        TempFile = My.Computer.FileSystem.GetTempFileName & "_RankingProveedor.xls"
        ' The focused view decides which grid is exported; when neither grid is focused, nothing
        ' is written.
        If gvProveedor.IsFocusedView Then
            gvProveedor.ExportToXls(TempFile)
             AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicación especifica", "OK", My.Resources.ok)
            ' Opens the file with the application associated with .xls.
            Process.Start(TempFile)
        ElseIf gvDetalle.IsFocusedView Then
            gcDetalle.ExportToXls(TempFile)
             AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicación especifica", "OK", My.Resources.ok)
            Process.Start(TempFile)
        Else
             AlertControl1.Show(Me, "Denegado", "Debe seleccionar una grilla.", "", My.Resources.problema)
            Exit Sub
        End If

    End Sub

    Private Sub btnVerDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        Editar()
    End Sub

    Public Sub Editar()
        If gvDetalle.GetFocusedRowCellValue("idorden") > 0 Then

            ' An order already open in the MDI parent is found by its Tag and focused instead of
            ' being opened twice.
            For Each Formulario As Form In Me.MdiParent.MdiChildren
                If Formulario.Tag = "OC_" & gvDetalle.GetFocusedRowCellValue("idorden") Then
                    Formulario.Focus()
                    Exit Sub
                End If
            Next
            ' Declared as Object so the chosen form's properties are set late-bound by name; each
            ' form type must expose all of them.
            Dim Frm_Edit As Object
            Select Case TelviZo.BusinessEntities.General.CredencialSistema
                Case BusinessEntities.General.eCredencial.Caldenia

                    Frm_Edit = New Tran_Orden_Compra_Mini_Edit

                Case BusinessEntities.General.eCredencial.Mimelix

                    Frm_Edit = New Tran_Orden_Compra_Mini_Edit

                Case Else
                    Frm_Edit = New Tran_Orden_Compra_Edit
            End Select
            Frm_Edit.padre = Nothing
            Frm_Edit.Id_Registro = gvDetalle.GetFocusedRowCellValue("idorden")
            ' Matches the Tag lookup above, so a later request for the same order finds this form.
            Frm_Edit.Tag = "OC_" & gvDetalle.GetFocusedRowCellValue("idorden")
            Frm_Edit.flag_comparativo = gvDetalle.GetFocusedRowCellValue("flag_comparativo")
            Frm_Edit.MdiParent = Me.MdiParent
            Frm_Edit.master = False
            Frm_Edit.seguridad = True
            Frm_Edit.Show()
        Else
             AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If


    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Actualizar_Detallado_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Actualizar_Detallado_Fin()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub


    Public Sub Imprimir()
        Try

            Dim idmoneda As Integer = 0
            Dim Producto As New Producto_BE
            Dim Producto_Categoria As New Familia_Linea_BE
            Dim Empresa As New BusinessEntities.Empresa_BE

            Empresa = TelviZo.BusinessLogic.Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("idempresa"), True)


            Dim DS As New Reportes.Win.DT_Logistica
            Dim Fila As DataRow
            ' One report row is built for each row of the supplier view, in the order the view
            ' presents them, and the company header fields are repeated on every row.
            For i As Integer = 0 To gvProveedor.RowCount - 1

                Fila = DS.Tables("RANKING_PROVEEDORES").NewRow

                Fila("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                Fila("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                Fila("empresa_telefono") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")
                Fila("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                Fila("empresa_logo") = Empresa.Logo
                Fila("top") = txtTop.EditValue
                Fila("proveedor") = gvProveedor.GetRowCellValue(i, "persona")
                Fila("fecha_inicio") = deFechaInicio.EditValue
                Fila("fecha_fin") = deFechaFin.EditValue
                Fila("importe_soles") = gvProveedor.GetRowCellValue(i, "importe_soles")
                Fila("porc_importe_soles") = gvProveedor.GetRowCellValue(i, "porc_soles")
                Fila("acumulado_soles") = gvProveedor.GetRowCellValue(i, "acumulado_soles")
                Fila("porc_acumulado_soles") = gvProveedor.GetRowCellValue(i, "porc_acumulado")
                DS.Tables("RANKING_PROVEEDORES").Rows.Add(Fila)
            Next

            DS.Tables("RANKING_PROVEEDORES").AcceptChanges()

            Dim Reporte As New Reportes.Win.RPTRankingProveedores
            Dim File As String = My.Computer.FileSystem.GetTempFileName() & "_repx"
            Dim planti As String = ""

            ' The stored layout is fetched by template id and written to a temp file because
            ' LoadLayout reads from a file; with no stored layout, printing stops.
            planti = TelviZo.BusinessLogic.Plantilla_BL.traerPlantilla(5018, "S")
            If planti = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                Exit Sub
            End If
            System.IO.File.WriteAllText(File, planti)
            Reporte.LoadLayout(File)


            Reporte.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
            Reporte.DataSource = DS.Tables("RANKING_PROVEEDORES")
            Reporte.ShowPreview()


        Catch ex As Exception
             AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try

    End Sub

    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click
        ' On XtraTabPage1 the chart print button is hidden and grid printing is restored according
        ' to permission; on XtraTabPage2 chart printing is shown and grid printing is hidden.
        If Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
            btnImprimirGrafico.Visibility = 1
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.RankingProveedores, BusinessEntities.Definiciones.eTipoAcceso.Imprimir), 0, 1)
        ElseIf Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage2 Then
            btnImprimirGrafico.Visibility = 0
            btnImprimir.Visibility = 1
        End If
    End Sub


    Public Sub imprimirGrafico()
        ' Opens a ribbon print preview of PrintableComponentLink1 using the default look and feel.
        PrintableComponentLink1.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)

    End Sub

    Private Sub btnImprimirGrafico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirGrafico.ItemClick
        imprimirGrafico()
    End Sub
End Class
