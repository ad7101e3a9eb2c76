' Charts purchase amounts by supplier and by category from the shared table TB, and lists the
' purchase orders behind the focused row of the main grid. A click on the main grid calls
' traerOrdenes, which copies the focused row's category, line and subline ids and the date range
' into fields and starts BackgroundWorker1. On the worker thread, traerOrdenesInicio fills
' TBOrdenes or records an error in msg_error. On the UI thread, traerOrdenesFin re-enables the
' controls and either shows the error or binds the orders grid. Editar then opens the focused
' order in an edit window chosen by the system credential.
Imports DevExpress
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.Win.Util
Imports DevExpress.XtraVerticalGrid.ViewInfo
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class ComprasPorFamilia
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents gcOrdenes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOrdenes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Both chart methods read TB and need its persona, categoria and importe columns; TBOrdenes is
    ''' written on the worker thread and bound to gcOrdenes only in traerOrdenesFin.
    ''' </summary>
    Dim TB As DataTable, TBOrdenes As DataTable

#Region "3. Dibujar Graficos"

    Public Sub dibujarProveedores()
        Dim serieNueva As New DevExpress.XtraCharts.Series("RANKING DE PROVEEDORES", DevExpress.XtraCharts.ViewType.Pie)
        Dim idx As Integer = 0
        Dim idx2 As Integer = 0
        Dim proveedoraux, nombreAux As String
        Dim valorPrimero As Integer
        Dim rows() As DataRow
        ccProveedores.Series.Clear()

        ' With an empty TB the chart is left cleared, with no series.
        If TB.Rows.Count = 0 Then Exit Sub

        ' Rows are sorted by single-row amount, so suppliers enter ttproveedores in the order of
        ' their largest row, not their total. Example: A has rows 100 and 90 (total 190) and B has
        ' one row of 150, so B comes first.
        rows = TB.Select(Nothing, "importe DESC")

        Dim ttproveedores As New DataTable

        Dim drAux As DataRow = Nothing

        'CONSTRUIMOS EL NUEVO DATATABLE SIN PROVEEDORES DUPLICADOS
        ttproveedores.Columns.Add("proveedor", GetType(String))
        ' The importe column is Integer, so the Decimal total is converted to a whole number when
        ' stored.
        ttproveedores.Columns.Add("importe", GetType(Integer))
        ttproveedores.AcceptChanges()

        For Each dr As DataRow In rows
            ' A supplier already present in ttproveedores is skipped, so each supplier gets one
            ' row. Quotes are doubled so names containing an apostrophe still form a valid filter
            ' expression.
            Dim drAux2() As DataRow = ttproveedores.Select("proveedor='" & EscaparValorSql(dr.Item("persona")) & "'")
            Dim Total As Decimal
            If drAux2.Count = 0 Then
                ' Compute returns DBNull when no summable value matches, and that case becomes 0.
                ' IIf evaluates both branches, so the sum is computed twice.
                Total = IIf(IsDBNull(TB.Compute("sum(importe)", "persona='" & EscaparValorSql(dr.Item("persona")) & "'")), 0, TB.Compute("sum(importe)", "persona='" & EscaparValorSql(dr.Item("persona")) & "'"))
                drAux = ttproveedores.NewRow
                drAux.Item("proveedor") = dr.Item("persona")
                drAux.Item("importe") = Total
                ttproveedores.Rows.Add(drAux)
            End If
        Next

        ttproveedores.AcceptChanges()

        ' AGRUPADOS DE PERSONA Y SUMADAS SU IMPORTES


        'AÑADIMOS LOS TOP 10
        For Each dr As DataRow In ttproveedores.Rows
            ' idx2 also counts zero-amount suppliers, so only the first ten rows are considered
            ' even when some of them are skipped.
            idx2 = idx2 + 1
            If idx2 = 11 Then Exit For

            If dr.Item("importe") = 0 Then Continue For

            proveedoraux = RTrim(LTrim(dr.Item("proveedor")))

            ' Pie labels are cut to 20 characters.
            If proveedoraux.Length > 20 Then
                proveedoraux = dr.Item("proveedor").ToString.Substring(0, 20)
            End If
            serieNueva.Points.Add(New DevExpress.XtraCharts.SeriesPoint(proveedoraux, New Object() {dr.Item("importe")}))

            idx = 1
            ' valorPrimero is the amount of the first supplier in ttproveedores; the explode
            ' filter below uses it as its threshold.
            valorPrimero = ttproveedores.Rows(0).Item("importe")

        Next

        ccProveedores.Series.Add(serieNueva)

        serieNueva.PointOptions.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
        ' Percent format shows each slice as its share of the pie total, rounded to a whole
        ' percent.
        serieNueva.PointOptions.ValueNumericOptions.Format = NumericFormat.Percent
        serieNueva.PointOptions.ValueNumericOptions.Precision = 0
        CType(serieNueva.Label, PieSeriesLabel).ResolveOverlappingMode = ResolveOverlappingMode.None

        'AÑADIMOS TITULO A LOS GRAFICOS
        Dim xypv As PieSeriesView = CType(serieNueva.View, PieSeriesView)
        xypv.Titles.Add(New SeriesTitle())
        xypv.Titles(0).Text = serieNueva.Name

        ' Slices whose value is at least valorPrimero are exploded; the second filter excludes a
        ' point whose argument is "Others".
        xypv.ExplodedPointsFilters.Add(New SeriesPointFilter(SeriesPointKey.Value_1, DataFilterCondition.GreaterThanOrEqual, valorPrimero))
        xypv.ExplodedPointsFilters.Add(New SeriesPointFilter(SeriesPointKey.Argument, DataFilterCondition.NotEqual, "Others"))

        xypv.ExplodeMode = DevExpress.XtraCharts.PieExplodeMode.UseFilters
        xypv.ExplodedDistancePercentage = 30
        xypv.RuntimeExploding = True
        xypv.HeightToWidthRatio = 99
        ccProveedores.Refresh()

    End Sub


    ''' <summary>
    ''' Builds a list of distinct categories in order of first appearance in TB, then adds one bar
    ''' series per category. Each series is named after the category cut to 20 characters and holds
    ''' one point with the summed importe. Each category gets its own series, so each gets its own
    ''' bar and legend entry.
    ''' </summary>
    Public Sub dibujarCategorias()
        Dim arrValores As New ArrayList
        Dim campoargum As String = ""
        Dim serie As DevExpress.XtraCharts.Series, row2() As DataRow
        Dim Total As Decimal = 0
        ccCategorias.Series.Clear()

        Dim idxSerie As Integer = 0

        Dim ttcategorias As New DataTable
        Dim rows2() As DataRow = Nothing
        Dim nuevoReg As DataRow = Nothing

        'CONSTRUIMOS EL NUEVO DATATABLE SIN CATEGORIAS DUPLICADOS
        ttcategorias.Columns.Add("categoria", GetType(String))
        ttcategorias.AcceptChanges()

        For Each dr As DataRow In TB.Rows
            ' Only categories not yet in ttcategorias are added, so each category appears once.
            rows2 = ttcategorias.Select("categoria='" & EscaparValorSql(dr.Item("categoria")) & "'")
            If rows2.Count = 0 Then
                nuevoReg = ttcategorias.NewRow
                nuevoReg.Item("categoria") = dr.Item("categoria")
                ttcategorias.Rows.Add(nuevoReg)

            End If
        Next

        ttcategorias.AcceptChanges()

        For Each col As DataRow In ttcategorias.Rows

            Dim rows() As DataRow = TB.Select("categoria='" & EscaparValorSql(col.Item("categoria")) & "'")

            For Each dr As DataRow In rows
                Dim aux As String
                aux = col.Item("categoria")

                If aux.Length > 20 Then
                    aux = aux.Substring(0, 20)
                End If

                serie = New DevExpress.XtraCharts.Series(aux, DevExpress.XtraCharts.ViewType.Bar)
                ' Series was cleared at the start, so idxSerie is always the index of the series
                ' just added and Series(idxSerie) refers to serie.
                ccCategorias.Series.AddRange(New DevExpress.XtraCharts.Series() {serie})

                Total = IIf(IsDBNull(TB.Compute("sum(importe)", "categoria='" & EscaparValorSql(col.Item("categoria")) & "'")), 0, TB.Compute("sum(importe)", "categoria='" & EscaparValorSql(col.Item("categoria")) & "'"))

                ccCategorias.Series(idxSerie).Points.Add(New DevExpress.XtraCharts.SeriesPoint(aux, New Double() {Total}))

                idxSerie = idxSerie + 1

                serie.PointOptions.ValueNumericOptions.Format = NumericFormat.Number
                serie.PointOptions.ValueNumericOptions.Precision = 0

                CType(CType(serie.View, BarSeriesView).AxisX, Axis2D).Label.Angle = 20
                ' The loop stops after the first matching row, so each category yields exactly one
                ' series however many rows it has.
                Exit For

            Next

        Next

        'FIN DEL FOR CATEGORIAS

        ccCategorias.Refresh()
    End Sub

#End Region

    Private Sub btnActualizar2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar2.ItemClick
        actualizar()
    End Sub


    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click

        traerOrdenes()

    End Sub

    Dim msg_error As String
    Dim idCategoriaSel, idLineaSel, idSublineaSel, fechaInicioSel, fechaFinSel As Object


    Public Sub traerOrdenes()

        ' A click while a load is still running is ignored rather than queued.
        If BackgroundWorker1.IsBusy Then Exit Sub

        ' Controls stay disabled until traerOrdenesFin re-enables them.
        bloqueaBotones(False)

        ' The selection is copied on the UI thread so the worker thread never reads the grid or
        ' date editors.
        idCategoriaSel = gvPrincipal.GetFocusedRowCellValue("idcategoria")
        idLineaSel = gvPrincipal.GetFocusedRowCellValue("idlinea")
        idSublineaSel = gvPrincipal.GetFocusedRowCellValue("idsublinea")
        fechaInicioSel = deFechaInicio.EditValue
        fechaFinSel = deFechaFin.EditValue

        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Function EscaparValorSql(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs on the worker thread. It keeps only orders whose header is approved ('S') and that have
    ''' a detail line with status other than '05' for a product in the selected category, line and
    ''' subline. The date range is passed separately to Compra_Orden_BL.Listar_Todos_Cabecera.
    ''' </summary>
    Public Sub traerOrdenesInicio()
        Try
            Dim strFiltro As String = " a.idorden in (select distinct cab.idorden  from compras_orden_cabecera cab left join compras_orden_Detalle a on cab.idorden = a.idorden " &
                                  "left join productos b on a.codigo_producto=b.CODIGO_PRODUCTO " &
                                  "where cab.flag_aprobado='S' and a.codigo_estado<>'05' and  b.idcategoria='" & EscaparValorSql(idCategoriaSel) & "' and b.idlinea='" & EscaparValorSql(idLineaSel) & "' and b.idsublinea='" & EscaparValorSql(idSublineaSel) & "')"

            TBOrdenes = Compra_Orden_BL.Listar_Todos_Cabecera(fechaInicioSel, fechaFinSel, strFiltro)

        Catch ex As Exception
            ' The message is kept for traerOrdenesFin, since the exception is not rethrown from
            ' the worker.
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub traerOrdenesFin()
        bloqueaBotones(True)

        ' On error msg_error is cleared after being shown, and the grid keeps its previous data.
        If msg_error <> "" Then

            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)

            msg_error = ""

        Else


            gcOrdenes.DataSource = TBOrdenes

        End If
    End Sub


    ''' <summary>
    ''' sw = True enables and False disables. Only editors and buttons placed directly in
    ''' GroupControl1 are affected, plus large bar buttons whose Tag is empty; tagged bar buttons
    ''' keep their state.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each c In GroupControl1.Controls
            If TypeOf c Is LookUpEdit Or TypeOf c Is SimpleButton Or TypeOf c Is DateEdit Or TypeOf c Is SpinEdit Or TypeOf c Is TextEdit Then
                c.enabled = sw
            End If

            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If


        Next

        For Each c In BarManager1.Items
            If TypeOf c Is BarLargeButtonItem Then
                If c.tag = "" Then c.enabled = sw
            End If
        Next
    End Sub


    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        traerOrdenesInicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread, so
    ''' traerOrdenesFin can touch controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        traerOrdenesFin()
    End Sub

    Private Sub btnVerDocumento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        Editar()
    End Sub

#Region "Modo Mantenimiento"

    Public Sub Editar()

        If gvOrdenes.GetFocusedRowCellValue("idorden") > 0 Then

            ' An order already open is focused instead of opened again, found by the Tag "OC_"
            ' plus its id (order 57 gives "OC_57").
            For Each f As Form In Me.MdiParent.MdiChildren
                If f.Tag = "OC_" & gvOrdenes.GetFocusedRowCellValue("idorden") Then
                    f.Focus()
                    Return
                End If
            Next

            Dim ventana As Object

            ' Credentials HC and FENIX get the compact edit form; every other credential gets the
            ' full one.
            Select Case CredencialSistema
                Case eCredencial.HC
                    ventana = New Tran_Orden_Compra_Mini_Edit
                Case eCredencial.FENIX
                    ventana = New Tran_Orden_Compra_Mini_Edit
                Case Else
                    ventana = New Tran_Orden_Compra_Edit
            End Select

            ' ventana is typed Object, so these properties are set by late binding and must exist
            ' on both form types.
            ventana.padre = Nothing
            ventana.Id_Registro = gvOrdenes.GetFocusedRowCellValue("idorden")
            ventana.Tag = "OC_" & gvOrdenes.GetFocusedRowCellValue("idorden")
            ventana.flag_comparativo = gvOrdenes.GetFocusedRowCellValue("flag_comparativo")
            ventana.MdiParent = Me.MdiParent
            ventana.master = False
            ventana.seguridad = True
            ventana.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub


#End Region

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
