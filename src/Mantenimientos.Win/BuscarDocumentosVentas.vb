' Searches sales document headers for a date range and shows the detail lines of the header the
' user clicks. Load fills the brand and branch lookups. Buscar clears both grids and starts
' BackgroundWorker1. Its DoWork handler runs hilo_inicio off the UI thread, which builds SQL
' filter fragments and loads TB. RunWorkerCompleted then runs hilo_fin on the UI thread, which
' either reports msg_error or binds and formats TB. Picking a brand runs procesaAlmacenes, which
' writes that brand's warehouse ids into cboSucursal for the next search.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Math
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Maestros
Imports TelviZo.BusinessEntities.Inventario

Public Class BuscarDocumentosVentas
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBAlmacenes As New DataTable
    Dim TBDetalle As New DataTable
    ''' <summary>
    ''' Set only by hilo_inicio's Catch and cleared by hilo_fin after the alert is shown; a
    ''' non-empty value means the last search failed and TB was not replaced.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Comma-separated id lists built by procesaAlmacenes, with no trailing comma once filled.
    ''' </summary>
    Dim empresas As String = ""
    Dim almacenes As String = ""
    Dim TB_FPV As New DataTable
    Dim BL_Help_Desk As New Help_Desk_BL

    Private Sub BuscarDocumentosVentas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Public Sub CargarDatos()
        ' The default range runs from the first day of the current month to the current moment.
        deFechaInicio.EditValue = (New Date(Now.Year, Now.Month, 1))
        deFechaFin.EditValue = (Now)
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp3
        TBMarcas = Marca_BL.Listar_Todos("ISNULL(flag_marca_tienda,'N')='S'")
        cboMarcas.Properties.DataSource = TBMarcas
        TBAlmacenes = Almacen_BL.almacenesSucursales()
        cboSucursal.Properties.DataSource = TBAlmacenes
        TB_FPV = Help_Desk_BL.Lista_FPV_HD
    End Sub
    Public Sub Buscar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnBuscar.Enabled = False
        ' Clearing the columns before rebinding lets the grid regenerate them from whatever
        ' columns the next result table has.
        gcVentasCabecera.DataSource = vbNull
        gvVentasCabecera.Columns.Clear()
        gcVentasCabecera.DataSource = TB

        gcVentasDetalle.DataSource = vbNull
        gvVentasDetalle.Columns.Clear()

        Util.LiberarMemoria()

        ' The button is disabled above so RunWorkerAsync is not called again while the worker is
        ' busy, which would throw.
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Runs on the worker thread and never throws: any failure is stored in msg_error for hilo_fin
    ''' to show.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            Dim filtroSucursales = ""

            ' cboSucursal holds warehouse ids, so the filter maps them to their branches through
            ' M_SUCURSALES.
            If cboSucursal.EditValue <> "" Then
                filtroSucursales = filtroSucursales & "  and a.IDSUCURSAL in ( SELECT SX1.IDSUCURSAL FROM M_SUCURSALES SX1 WHERE SX1.IDALMACEN IN (" & ListaValoresSql(CStr(cboSucursal.EditValue)) & ") ) "
            End If

            If txtFiltro.EditValue <> "" Then
                ' Index 0 matches product codes containing the text and index 1 matches product
                ' names; single quotes are doubled before the text goes into the LIKE pattern.
                If rgFiltro.SelectedIndex = 0 Then
                    filtroSucursales = filtroSucursales & " AND A.IDTRANSACCION IN ( SELECT D.IDTRANSACCION FROM DETALLE_DOCUMENTO D WITH (NOLOCK) WHERE D.CODIGO_PRODUCTO LIKE '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%') "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    filtroSucursales = filtroSucursales & " AND A.IDTRANSACCION IN ( SELECT D.IDTRANSACCION FROM DETALLE_DOCUMENTO D WITH (NOLOCK) WHERE D.CODIGO_PRODUCTO IN ( SELECT PX1.CODIGO_PRODUCTO FROM PRODUCTOS PX1 WITH (NOLOCK) WHERE PX1.PRODUCTO LIKE '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%')) "
                End If
            End If

            ' Val gives 0 when no client code is chosen or the code is not numeric.
            TB = Help_Desk_BL.ListaCabecera(fechaIni, fechaFin, filtroSucursales, Val(cboClientes.Codigo))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Number-like items are emitted bare and anything else is quoted with doubled apostrophes. For
    ''' example, " 12, 07,A'B" becomes 12,7,'A''B', and an empty item becomes ''.
    ''' </summary>
    Private Shared Function ListaValoresSql(ByVal valores As String) As String
        Dim partes As New System.Collections.Generic.List(Of String)
        For Each valor As String In valores.Split(","c)
            Dim texto As String = valor.Trim()
            Dim numero As Long
            If Long.TryParse(texto, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture, numero) Then
                partes.Add(numero.ToString(Globalization.CultureInfo.InvariantCulture))
            Else
                partes.Add("'" & texto.Replace("'", "''") & "'")
            End If
        Next
        Return String.Join(",", partes)
    End Function

    Public Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnBuscar.Enabled = True

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Administrador del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Marks the freshly loaded rows as unchanged before they are shown.
            TB.AcceptChanges()
            gcVentasCabecera.DataSource = TB

            'colorea los campos en la grilla
            gvVentasCabecera.FormatConditions.Clear()
            For Each campo As DevExpress.XtraGrid.Columns.GridColumn In gvVentasCabecera.Columns
                If campo.FieldName = "IMPORTE TOTAL" Then
                    ' Any row whose IMPORTE TOTAL is below 0 is drawn in red.
                    Dim formatoCondicionalValores As New DevExpress.XtraGrid.StyleFormatCondition(DevExpress.XtraGrid.FormatConditionEnum.Less, campo, DBNull.Value, 0)
                    formatoCondicionalValores.Appearance.ForeColor = Color.Red
                    formatoCondicionalValores.ApplyToRow = True
                    gvVentasCabecera.FormatConditions.Add(formatoCondicionalValores)
                End If
            Next
            ' Assumes the result has at least three columns: the first is hidden and the next two
            ' stay pinned on the left while scrolling.
            gvVentasCabecera.Columns(0).Visible = False
            gvVentasCabecera.Columns(1).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
            gvVentasCabecera.Columns(2).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
            gcVentasCabecera.Refresh()
            gvVentasCabecera.BestFitColumns()
            gcVentasCabecera.Refresh()

        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    ''' <summary>
    ''' The local TB shadows the header table field, so the search result is left untouched.
    ''' </summary>
    Public Sub procesaAlmacenes()
        Dim TB As New DataTable
        almacenes = ""
        empresas = ""

        If cboMarcas.EditValue <> "" Then
            TB = Sucursal_BL.traerAlmacenesPorSucursalMarca(cboMarcas.EditValue)
            For Each fila1 As DataRow In TB.Rows
                almacenes += fila1("idalmacen") & ","
            Next
            For Each fila1 As DataRow In TB.Rows
                Console.WriteLine(fila1("idempresa"))
                ' Wrapping both sides in commas avoids partial matches. For example, with empresas
                ' "1,12," the search for ",2," in ",1,12," finds nothing, so 2 is added once.
                If InStr("," & empresas, "," & CStr(fila1("idempresa")) & ",") = 0 Then
                    empresas += fila1("idempresa") & ","
                End If
            Next
            ' Drops the trailing commas. If the brand has no warehouses, cboSucursal keeps its
            ' previous value.
            If almacenes <> "" Then
                almacenes = almacenes.Substring(0, almacenes.Length - 1)
                empresas = empresas.Substring(0, empresas.Length - 1)
                cboSucursal.EditValue = almacenes
            End If
        End If

    End Sub

    ''' <summary>
    ''' Replaces the detail grid with the lines of one transaction and hides that result's first
    ''' column.
    ''' </summary>
    Sub editar(ByVal idtransaccion As String)
        TBDetalle = Help_Desk_BL.ListarDetalleVenta(idtransaccion, Nothing)
        gcVentasDetalle.DataSource = vbNull
        gvVentasDetalle.Columns.Clear()
        gcVentasDetalle.DataSource = TBDetalle
        gvVentasDetalle.Columns(0).Visible = False
        gvVentasDetalle.BestFitColumns()
    End Sub

    Private Sub cboMarcas_EditValueChanged(sender As Object, e As EventArgs) Handles cboMarcas.EditValueChanged
        procesaAlmacenes()
    End Sub

    Private Sub gcVentasCabecera_Click(sender As Object, e As EventArgs) Handles gcVentasCabecera.Click
        ' Returns Nothing when no row is focused, so clicks on empty grid space do nothing.
        Dim idtransaccion = gvVentasCabecera.GetFocusedRowCellValue("idtransaccion")
        If idtransaccion IsNot Nothing Then
            editar(idtransaccion.ToString())
        End If
    End Sub
End Class
