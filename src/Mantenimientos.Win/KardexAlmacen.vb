' Shows a per-product stock movement ledger for a chosen warehouse, currency, date range and
' optional product in a DevExpress grid. On load, inicio fills the combos and default filters.
' actualizar disables the toolbar and starts BackgroundWorker1: its DoWork runs actualizar_inicio,
' which queries and adds running unit and cost balances into TB, and its completion runs
' actualizar_fin, which re-enables the toolbar and either binds TB or shows the error held in
' msg_error. TB and msg_error are the state passed from the worker thread to the UI thread. Other
' actions export the grid to Excel, print a report over TB, open a cost form for the focused
' product, or open the warehouse document behind the focused row as an MDI child, reusing one
' already open.
Imports Utilitarios
Imports TelviZo.BusinessLogic.Varios_BL
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class KardexAlmacen
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Result table filled on the worker thread, bound to the grid in actualizar_fin and handed to
    ''' the report in imprimir.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set by actualizar_inicio when the query fails, then read and cleared by actualizar_fin; a
    ''' non-empty value means the new TB is not bound.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Running unit balance and running cost balance, restarted for each product in
    ''' actualizar_inicio.
    ''' </summary>
    Dim saldo As Decimal
    Dim costo As Decimal
    ''' <summary>
    ''' Starts True; inicio reads it to decide whether the cost columns and the cost button are
    ''' shown.
    ''' </summary>
    Dim costos As Boolean = True
    Dim BEsucursal As New Sucursal_BE
    Public Sub inicio()
        ' Resetting the filters is refused while a query is still running in the background.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            Try
                cbMoneda.Properties.DataSource = TelviZo.BusinessLogic.Varios_BL.ListaCBMonedas("", "")
                cbMoneda.EditValue = "01"
                cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
                ' Selects the first warehouse, which almacenPorDefecto may then replace with the
                ' branch's configured warehouse.
                cbAlmacen.ItemIndex = 0
                almacenPorDefecto()
                deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
                deFechaFin.EditValue = Now

                ' With no product code, actualizar_inicio passes an empty string, so the query is
                ' not limited to one product.
                busProducto.Codigo = Nothing
                If costos Then
                    Me.Text = "Kardex por Producto Valorizado"
                    ColCostoCompraUnitario.Visible = True
                    colCostoTotalIngreso.Visible = True
                    ColCostoTotalSalida.Visible = True
                    ColSaldoCostoTotal.Visible = True
                    colPrecioPromedio.Visible = True
                    btnCostos.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Else
                    ColCostoCompraUnitario.Visible = False
                    colCostoTotalIngreso.Visible = False
                    ColCostoTotalSalida.Visible = False
                    ColSaldoCostoTotal.Visible = False
                    colPrecioPromedio.Visible = False
                    btnCostos.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If

            Catch ex As Exception

                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        End If
    End Sub
    Public Sub almacenPorDefecto()
        ' Val gives 0 for a missing or non-numeric idsucursal setting, so the lookup is skipped; a
        ' branch whose idalmacen is 0 also leaves the first warehouse selected.
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BEsucursal = TelviZo.BusinessLogic.Sucursal_BL.traerSucursalPorID(CInt(System.Configuration.ConfigurationManager.AppSettings("idsucursal")))
            If Not BEsucursal.idalmacen = 0 Then
                cbAlmacen.EditValue = BEsucursal.idalmacen
            End If
        End If
    End Sub
    Public Sub nuevo()

    End Sub
    Public Sub exportar()
        Dim ExcelApp As Object = Nothing
        Dim ExcelVersion As Integer = 0
        Dim ruta As String

        ' Excel is started through late-bound COM only to read its version, which decides the
        ' export format below.
        ExcelApp = CreateObject("Excel.Application")

        ExcelVersion = ExcelApp.Version

        ' Versions above 11 get .xlsx and older ones .xls; the file goes to a temp name and is
        ' opened with whatever program handles that extension.
        If ExcelVersion > 11 Then
            'version 2007 o Superior
            ruta = My.Computer.FileSystem.GetTempFileName + "_datos.xlsx"
            gvKardex.ExportToXlsx(ruta)
        Else
            'version 2003 o inferior
            ruta = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
            gvKardex.ExportToXls(ruta)
        End If
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(ruta)

    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' A second request while busy is ignored without a message.
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        ' The toolbar stays disabled and BarEditItem1 stays visible until actualizar_fin undoes
        ' both, so no export, print or document action runs while TB is being rebuilt.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        btnCostos.Enabled = False
        btnExportar.Enabled = False
        btnVerDocumento.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub actualizar_inicio()
        Try
            TB = ConsultasStock_BL.Kardex_Producto2(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), CStr(cbAlmacen.EditValue), CStr(IIf(busProducto.Codigo = Nothing, "", busProducto.Codigo)), CStr(cbMoneda.EditValue))
            ' Extra column filled per row below with the product's unit code, since the query does
            ' not return it.
            TB.Columns.Add("codigo_unimed", GetType(System.String))
            Dim mp As New Producto_BE
            ' Nothing assigned to a Decimal is 0, so both running totals start at zero.
            Me.saldo = Nothing
            Me.costo = Nothing
            ' Starting from Nothing makes the first row count as a product change, unless its code
            ' is empty, in which case the totals are already zero.
            Dim codigoAnterior As String = Nothing
            For Each fila As DataRow In TB.Rows
                ' The unit balance is a running total over the rows in the order the query
                ' returns them, and it is restarted when the product changes. Null quantities
                ' count as 0, so ingresos 10 then salidas 3 gives saldo 10, then 7.
                If CStr(fila("codigo")) <> codigoAnterior Then
                    saldo = 0
                    costo = 0
                    codigoAnterior = CStr(fila("codigo"))
                End If
                ' Stores the balance after this row's movement, then carries it forward for the
                ' next row.
                fila("saldo") = saldo + (IIf(IsDBNull(fila("Ingresos")), 0, fila("Ingresos")) - IIf(IsDBNull(fila("Salidas")), 0, fila("Salidas")))
                saldo += (IIf(IsDBNull(fila("Ingresos")), 0, fila("Ingresos")) - IIf(IsDBNull(fila("Salidas")), 0, fila("Salidas")))

                ' The product is fetched once per row, so a product with many movements is looked
                ' up that many times; only its unit code is used.
                mp = TelviZo.BusinessLogic.Producto_BL.Obtener(CStr(fila("codigo")))

                fila("codigo_unimed") = mp.Codigo_UniMed

                ' Cost balance follows the same rule with cIngresos and cSalidas; cIngresos 50
                ' then cSalidas 15 gives costo 50, then 35, reset along with saldo when the code
                ' changes.
                fila("costo") = costo + (IIf(IsDBNull(fila("cIngresos")), 0, fila("cIngresos")) - IIf(IsDBNull(fila("cSalidas")), 0, fila("cSalidas")))
                costo += (IIf(IsDBNull(fila("cIngresos")), 0, fila("cIngresos")) - IIf(IsDBNull(fila("cSalidas")), 0, fila("cSalidas")))
            Next
            ' Marks the computed values as unchanged, so the bound table carries no pending edits.
            TB.AcceptChanges()
        Catch ex As Exception
            ' The message is kept for actualizar_fin rather than rethrown, so the UI thread can
            ' show it.
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnCostos.Enabled = True
        btnExportar.Enabled = True
        btnVerDocumento.Enabled = True
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error the grid keeps its previous data source, and msg_error is cleared so the next
        ' run does not report a stale error.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvKardex.BestFitColumns()
        End If

    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' Runs on a background thread; the UI is only touched again from RunWorkerCompleted.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnCostos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostos.ItemClick
        ' An empty focused cell (no row selected) opens nothing; otherwise the cost form is shown
        ' modally for that product.
        If gvKardex.GetFocusedRowCellValue("Codigo") <> Nothing Then
            Dim CostoPP As New CostoPorProducto
            CostoPP.Codigo_producto = CStr(gvKardex.GetFocusedRowCellValue("Codigo"))
            CostoPP.ShowDialog()
        End If
    End Sub

    Private Sub btnReclacular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReclacular.ItemClick
    End Sub

    Private Sub btnVerDocumento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        verDocAlmacen()
    End Sub
    Public Sub verDocAlmacen()
        Try
            ' Rows without a positive idkardex open no document.
            If gvKardex.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim NB As New Kardex_BE
                NB = Kardex_BL.Obtener_Cabecera(CInt(gvKardex.GetFocusedRowCellValue("idkardex")))
                Dim FMDI As New ParteEdit
                FMDI.IdRegistro = CInt(gvKardex.GetFocusedRowCellValue("idkardex"))
                FMDI.Codigo_Documento = NB.Codigo_Documento

                ' Looks through open MDI children for a tag built from the document code and
                ' idkardex; code "007" with idkardex 42 gives "PARTE-ENTRADA-42", and a match is
                ' focused instead of opening a duplicate.
                Dim frm As Form
                ' Needs this form to be an MDI child; without a parent the exception falls to the
                ' catch below and only the alert is shown.
                For Each frm In Me.MdiParent.MdiChildren()
                    Select Case NB.Codigo_Documento
                        Case "005"
                            If frm.Tag = "GUIA-REMISION-" & gvKardex.GetFocusedRowCellValue("idkardex") Then
                                frm.Focus()
                                Exit Sub
                            End If
                        Case "007"
                            If frm.Tag = "PARTE-ENTRADA-" & gvKardex.GetFocusedRowCellValue("idkardex") Then
                                frm.Focus()
                                Exit Sub
                            End If
                        Case "008"
                            If frm.Tag = "PARTE-SALIDA-" & gvKardex.GetFocusedRowCellValue("idkardex") Then
                                frm.Focus()
                                Exit Sub
                            End If
                    End Select
                Next
                ' The same tag is set on the new form so later calls can find it; for document
                ' codes not listed the tag stays unset and the form is never matched.
                Select Case NB.Codigo_Documento
                    Case "005"
                        FMDI.Tag = "GUIA-REMISION-" & gvKardex.GetFocusedRowCellValue("idkardex")
                    Case "007"
                        FMDI.Tag = "PARTE-ENTRADA-" & gvKardex.GetFocusedRowCellValue("idkardex")
                    Case "008"
                        FMDI.Tag = "PARTE-SALIDA-" & gvKardex.GetFocusedRowCellValue("idkardex")
                End Select
                FMDI.MdiParent = Me.MdiParent
                FMDI.Show()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
        End Try

    End Sub
    Private Sub btnActualizar_ItemClick1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnImprimir2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir2.ItemClick
        imprimir()
    End Sub
    Public Sub imprimir()
        ' Printing while the worker is filling TB is skipped.
        If IsNothing(TB) OrElse BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        Dim rpt As New Reportes.Win.RPTKardexAlmacen
        rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion()
        Dim Parametros As New Hashtable
        Parametros.Add("fecha_inicio", deFechaInicio.EditValue)
        Parametros.Add("fecha_fin", deFechaFin.EditValue)
        Parametros.Add("moneda", cbMoneda.EditValue)
        ' launchReport receives the filter values, TB and the report; a non-empty returned text is
        ' shown as a denial.
        Dim msgHTML As String = CStr(Util.launchReport(Parametros, TB, 5022, "KARDEX_ALMACEN", rpt, ""))
        If msgHTML <> "" Then
            AlertControl1.Show(Me, "Denegado", msgHTML, "", My.Resources.problema)
        End If
    End Sub


End Class
