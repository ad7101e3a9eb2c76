' Handles the cost-import side of the DM Ventas editor. Importing takes a table from
' DMVentasEditImportar, copies every TB_DetalleDM row into dt, overrides the cooked unit cost of
' rows whose product code and company match an imported row, and shows dt in gcPrincipal.
' Processing then sends each row of TB_Import to BL_VentasBI for the chosen date range, so it
' relies on a prior import having filled TB_Import. The average-cost and minimum-cost queries
' share msg_error as a gate, and their grids can be exported to temporary Excel files.
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Spreadsheet
Imports Utilitarios.DataGridView_Excel
Partial Public Class DMVentasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' dt is cleared before the dialog opens, so cancelling it leaves gcPrincipal bound to an empty
    ''' table.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim frm As New DMVentasEditImportar
        Dim fila As DataRow
        dt.Clear()
        frm.ShowDialog()
        Dim i As Integer = 0
        ' The dialog's table is used only when it sets Tag to "1". Otherwise dt stays empty.
        If frm.Tag = "1" Then
            TB_Import = frm.Tabla
            ' i advances once per detail row, so TB_DetalleDM.Rows(i) below is always the same row
            ' as row_original.
            For Each row_original As DataRow In TB_DetalleDM.Rows
                fila = dt.Rows.Add()
                fila("Anio") = row_original("Anio")
                fila("Mes") = row_original("Mes")
                fila("idempresa") = row_original("idempresa")
                fila("empresa") = row_original("empresa")
                fila("fecha_documento") = row_original("fecha_documento")
                fila("tipo_doc") = row_original("tipo_doc")
                fila("NUMERO_SERIE") = row_original("NUMERO_SERIE")
                fila("numero_documento") = row_original("numero_documento")
                fila("sucursal") = row_original("sucursal")
                fila("persona") = row_original("persona")
                fila("idpersona") = row_original("idpersona")
                fila("tipo_compra") = row_original("tipo_compra")
                fila("codigo_producto") = row_original("codigo_producto")
                fila("producto") = row_original("producto")
                fila("secuencia") = row_original("secuencia")
                fila("idtransaccion") = row_original("idtransaccion")
                fila("UND") = row_original("UND")
                fila("categoria") = row_original("categoria")
                fila("marca") = row_original("marca")
                fila("linea") = row_original("linea")
                fila("temporada") = row_original("temporada")
                fila("canal") = row_original("canal")
                fila("motivo") = row_original("motivo")
                fila("TIPO_COSTO") = row_original("TIPO_COSTO")
                fila("cantidad") = row_original("cantidad")
                fila("Vnta Neta") = row_original("Vnta Neta")
                fila("VentaUnitaria") = row_original("VentaUnitaria")
                fila("costo_venta") = row_original("conto_venta")
                fila("costo_venta2") = row_original("costo_venta2")
                fila("costo_unitario") = row_original("costo_unitario")
                fila("Costo_Unitario_Cocinado") = row_original("Costo_Unitario_Cocinado")
                fila("costo2_x_Q") = row_original("costo2_x_Q")
                fila("id_color") = row_original("id_color")
                ' Every imported row is checked without stopping early, so when several rows
                ' match, the last one's cost wins. The values are compared as text, so an integer
                ' 3 and the string "3" count as equal.
                For Each row_archivo_excel As DataRow In TB_Import.Rows
                    If TB_DetalleDM.Rows(i)("codigo_producto").ToString() = row_archivo_excel("codigo_producto").ToString() Then
                        If TB_DetalleDM.Rows(i)("idempresa").ToString() = row_archivo_excel("idempresa").ToString() Then
                            fila("Costo_Unitario_Cocinado") = row_archivo_excel("Costo_Unitario_Cocinado")
                            ' Each overridden row gets id_color "09", which sets it apart from
                            ' rows that kept their original cost.
                            fila("id_color") = "09"
                        End If
                    End If
                Next
                i = i + 1
            Next
        End If
        ' Setting DataSource to Nothing first makes the grid rebind even though dt is the same
        ' instance as before.
        gcPrincipal.DataSource = Nothing
        gcPrincipal.DataSource = dt
    End Sub

    ''' <summary>
    ''' After confirmation, this issues one DMVentasActualiza call per row of TB_Import, using the
    ''' editor's start and end dates. A product listed twice is updated twice. The grid is cleared
    ''' and actualizar and actualizar_fin run whether or not the user confirmed.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        Dim frm As New Mensaje_Confirmacion
        Dim dt2 As New DataTable
        dt2.Columns.Add("idempresa", GetType(Integer))
        dt2.Columns.Add("codigo_producto", GetType(String))
        dt2.Columns.Add("Costo_Unitario_Cocinado", GetType(Decimal))
        dt2.Columns.Add("Anio", GetType(Integer))
        frm.Titulo = "Actualizar DM Ventas"
        frm.Mensaje = "¿Esta seguro que desea Actualizar las DM Ventas?"
        Dim fila As DataRow
        Dim respuesta As Boolean
        frm.ShowDialog()
        If frm.Tag = "1" Then
            respuesta = frm.Respuesta
            If respuesta = True Then
                ' btnActualizar is disabled before the update loop starts and is not re-enabled
                ' here.
                btnActualizar.Enabled = False
                For Each row_original As DataRow In TB_Import.Rows
                    fila = dt2.Rows.Add()
                    fila("idempresa") = row_original("idempresa")
                    fila("codigo_producto") = row_original("codigo_producto")
                    fila("Costo_Unitario_Cocinado") = row_original("Costo_Unitario_Cocinado")
                    BL_VentasBI.DMVentasActualiza(row_original("idempresa"), row_original("codigo_producto"), row_original("Costo_Unitario_Cocinado"), deFechaInicio.EditValue, deFechaFin.EditValue)
                Next

            End If
        End If
        gcPrincipal.DataSource = Nothing
        actualizar()
        actualizar_fin()
    End Sub

    Private Sub btnExportar2_Click(sender As Object, e As EventArgs) Handles btnExportar2.Click
        ' GetTempFileName creates an empty temporary file. Appending the suffix gives a new path
        ' beside it, and that path receives the workbook.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName() & "_CostosPromedios.xlsx"
        gvCostosPromedios.ExportToXlsx(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with the extension.
        Process.Start(NombreArchivo)
        Exit Sub
    End Sub

    Private Sub btnBuscar2_Click(sender As Object, e As EventArgs) Handles btnBuscar2.Click
        Dim idempresa As Integer = 0
        ' A non-empty msg_error means an earlier query failed. This click only reports that error
        ' and clears it, so the next click runs the query.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        Try
            If IsNothing(cboEmpresa.EditValue) = False Then
                ' When no company is selected, or the selection is 0, idempresa stays 0 when it is
                ' passed to the query.
                If cboEmpresa.EditValue <> 0 Then idempresa = CInt(cboEmpresa.EditValue)
            End If
            gcCostosPromedios.DataSource = Nothing
            actualizar()
            TB_DetalleCostoP = BL_VentasBI.DMVentasCostosP(idempresa)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
        ' This binding runs even if the query threw, so the grid then shows TB_DetalleCostoP as
        ' the last successful query left it.
        gcCostosPromedios.DataSource = TB_DetalleCostoP
    End Sub

    Private Sub btnBuscarMin_Click(sender As Object, e As EventArgs) Handles btnBuscarMin.Click
        Dim idempresa As Integer = 0
        ' This local dt hides the form's dt field, so this query never touches the import grid's
        ' data.
        Dim dt As New DataTable
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        Try
            If IsNothing(cboEmpCosMin.EditValue) = False Then
                If cboEmpCosMin.EditValue <> 0 Then idempresa = CInt(cboEmpCosMin.EditValue)
            End If
            gcCostoMin.DataSource = Nothing
            actualizar()
            dt = BL_VentasBI.DMVentas_CostoMinimo(idempresa)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
        ' If the query fails, the grid is bound to the empty table created above.
        gcCostoMin.DataSource = dt
    End Sub

    Private Sub btnExportarMin_Click(sender As Object, e As EventArgs) Handles btnExportarMin.Click
        ' This grid is exported in the older .xls format, unlike the .xlsx export of the average
        ' costs.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName() & "_CostosMinimos.xls"
        gcCostoMin.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(NombreArchivo)
        Exit Sub
    End Sub
End Class
