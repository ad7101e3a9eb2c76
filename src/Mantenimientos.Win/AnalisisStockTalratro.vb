' Shows, for a chosen warehouse and date, a grid of stock balances read through ConsultasStock_BL.
' For the TALRATRO credential it adds box and bottle columns for purchases, outputs, other income
' and stock. hilo checks the warehouse, runs actualizar on a worker thread, waits for it and then
' binds the table or shows the error. The two share only the fields tb and mensaje_error. Exportar
' writes the grid to a temporary Excel file and opens it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class AnalisisStockTalratro
    ''' <summary>
    ''' Filled by actualizar on the worker thread and bound to GridControl1 by hilo only after that
    ''' thread has ended.
    ''' </summary>
    Dim tb As DataTable
    ''' <summary>
    ''' hilo resets this to an empty string before each run; a non-empty value after the run means
    ''' actualizar failed and the grid is left unchanged.
    ''' </summary>
    Dim mensaje_error As String

    ''' <summary>
    ''' Called from the Load handler, so the date editor starts at the current date and time.
    ''' </summary>
    Public Sub inicio()
        deFechaInicio.EditValue = Now
    End Sub

    ''' <summary>
    ''' BarEditItem1 is visible and the button disabled for the length of the hilo call, which
    ''' returns only after the worker thread has finished.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        hilo()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
    End Sub


    ''' <summary>
    ''' Returns True when the input is rejected, not when it is valid. Val gives 0 for an empty or
    ''' non-numeric code, so those cases are refused as well.
    ''' </summary>
    Function validar() As Boolean
        Dim mensaje As Boolean = False
        If Val(cboAlmacen.Codigo) = 0 Then
            mensaje = True
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un almacén", "", My.Resources.problema)
        End If
        Return mensaje
    End Function
    Sub hilo()
        mensaje_error = ""

        If validar() = True Then
            Exit Sub
        End If
        ' The query and conversion run in actualizar; the loop below waits until it ends, so tb
        ' and mensaje_error hold their final values before they are read here.
        Dim proceso As New Threading.Thread(AddressOf actualizar)
        proceso.Start()
        While proceso.IsAlive
        End While

        ' The exception message from actualizar goes into the alert's detail text, under a fixed
        ' support message.
        If mensaje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje_error, My.Resources.problema)
        Else

            GridControl1.DataSource = tb
            BandedGridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Any exception from the query or the conversion is caught and its message stored, so hilo can
    ''' report it instead of binding a partial table.
    ''' </summary>
    Public Sub actualizar()
        Try
            tb = ConsultasStock_BL.ListarSaldosAlmacenTalratro(cboAlmacen.Codigo, deFechaInicio.EditValue)
            ' For other credentials the queried table is returned unchanged, without the box and
            ' bottle columns.
            If General.CredencialSistema = General.eCredencial.TALRATRO Then
                tb.Columns.Add("cajas_compra", GetType(Integer))
                tb.Columns.Add("botellas_compra", GetType(Integer))
                tb.Columns.Add("cajas_salida", GetType(Integer))
                tb.Columns.Add("botellas_salida", GetType(Integer))
                tb.Columns.Add("cajas_otros", GetType(Integer))
                tb.Columns.Add("botellas_otros", GetType(Integer))
                tb.Columns.Add("cajas_stock", GetType(Integer))
                tb.Columns.Add("botellas_stock", GetType(Integer))
                tb.Columns.Add("cajas_anterior", GetType(Integer))
                tb.Columns.Add("botellas_anterior", GetType(Integer))
                Dim dta As New DataTable
                Dim arreglo As String() = Nothing
                Dim tb1 As New DataTable
                ' Fills stock_anterior from the "stock" column of dta's first row when dta has
                ' rows, else with 0. The conversion loop below reads this column as the previous
                ' stock.
                For Each row As DataRow In tb.Rows

                    If Not IsNothing(dta) Then
                        If dta.Rows.Count > 0 Then
                            row("stock_anterior") = dta.Rows(0)("stock")
                        Else
                            row("stock_anterior") = 0
                        End If
                    Else
                        row("stock_anterior") = 0
                    End If
                Next
                ' Commits the stock_anterior edits, so every row is marked unchanged before the
                ' conversion pass.
                tb.AcceptChanges()


                For Each row As DataRow In tb.Rows
                    Dim cajas_compra As Decimal = 0
                    Dim botellas_compra As Decimal = 0
                    Dim cajas_salida As Decimal = 0
                    Dim botellas_salida As Decimal = 0
                    Dim cajas_otros As Decimal = 0
                    Dim botellas_otros As Decimal = 0
                    Dim cajas_stock As Decimal = 0
                    Dim botellas_stock As Decimal = 0
                    Dim cajas_stock_anterior As Decimal = 0
                    Dim botellas_stock_anterior As Decimal = 0
                    ' Rows with unit "04" take no conversion; only cajas_compra and cajas_stock are
                    ' filled, from ingreso_compras and stock_fecha, and every other new column is 0.
                    If row("codigo_unimed") <> "04" Then
                        ' The unit's detail rows supply the factor_alm_multiplica_por divisor. If
                        ' the list is empty, the ten added columns keep DBNull for this row.
                        tb1 = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                        If tb1.Rows.Count > 0 Then
                            For Each row1 As DataRow In tb1.Rows
                                ' Only non-default detail rows are used. Cajas values add up
                                ' across all of them, while each botellas value is overwritten, so
                                ' the last matching detail row decides it.
                                If row1("flag_predeterminado") <> "S" Then
                                    If Not IsDBNull(row("ingreso_compras")) Then
                                        ' With ingreso_compras 30 and a factor of 12, this adds
                                        ' 2.5 to cajas_compra; Fix later stores 2 boxes. The next
                                        ' line gives 30 Mod 12 = 6 bottles.
                                        cajas_compra = cajas_compra + (IIf(IsDBNull(row("ingreso_compras")), 0, row("ingreso_compras")) / row1("factor_alm_multiplica_por"))
                                        botellas_compra = IIf(IsDBNull(row("ingreso_compras")), 0, row("ingreso_compras")) Mod row1("factor_alm_multiplica_por")
                                    Else
                                        cajas_compra = 0
                                        botellas_compra = 0
                                    End If
                                    If Not IsDBNull(row("salidas")) Then
                                        cajas_salida = cajas_salida + (IIf(IsDBNull(row("salidas")), 0, row("salidas")) / row1("factor_alm_multiplica_por"))
                                        botellas_salida = IIf(IsDBNull(row("salidas")), 0, row("salidas")) Mod row1("factor_alm_multiplica_por")
                                    Else
                                        cajas_salida = 0
                                        botellas_salida = 0
                                    End If

                                    If Not IsDBNull(row("otros_ingresos")) Then
                                        cajas_otros = cajas_otros + (IIf(IsDBNull(row("otros_ingresos")), 0, row("otros_ingresos")) / row1("factor_alm_multiplica_por"))
                                        botellas_otros = IIf(IsDBNull(row("otros_ingresos")), 0, row("otros_ingresos")) Mod row1("factor_alm_multiplica_por")
                                    Else
                                        cajas_otros = 0
                                        botellas_otros = 0
                                    End If
                                    ' The same split is applied to salidas, otros_ingresos,
                                    ' stock_fecha and stock_anterior; a DBNull source resets both
                                    ' of its box and bottle counts to 0.
                                    If Not IsDBNull(row("stock_fecha")) Then
                                        cajas_stock = cajas_stock + (IIf(IsDBNull(row("stock_fecha")), 0, row("stock_fecha")) / row1("factor_alm_multiplica_por"))
                                        botellas_stock = IIf(IsDBNull(row("stock_fecha")), 0, row("stock_fecha")) Mod row1("factor_alm_multiplica_por")
                                    Else
                                        cajas_stock = 0
                                        botellas_stock = 0
                                    End If
                                    If Not IsDBNull(row("stock_anterior")) Then
                                        cajas_stock_anterior = cajas_stock_anterior + (IIf(IsDBNull(row("stock_anterior")), 0, row("stock_anterior")) / row1("factor_alm_multiplica_por"))
                                        botellas_stock_anterior = IIf(IsDBNull(row("stock_anterior")), 0, row("stock_anterior")) Mod row1("factor_alm_multiplica_por")
                                    Else
                                        cajas_stock_anterior = 0
                                        botellas_stock_anterior = 0
                                    End If
                                End If

                            Next
                            ' Fix drops the fractional part of the box count, since the leftover
                            ' units are already held in the matching botellas value.
                            row("cajas_compra") = Fix(cajas_compra)
                            row("botellas_compra") = botellas_compra
                            row("cajas_otros") = Fix(cajas_otros)
                            row("botellas_otros") = botellas_otros
                            row("cajas_salida") = Fix(cajas_salida)
                            row("botellas_salida") = botellas_salida
                            row("cajas_stock") = Fix(cajas_stock)
                            row("botellas_stock") = botellas_stock
                            row("cajas_anterior") = Fix(cajas_stock_anterior)
                            row("botellas_anterior") = botellas_stock_anterior
                        End If
                    Else
                        row("cajas_compra") = IIf(IsDBNull(row("ingreso_compras")), 0, row("ingreso_compras"))
                        row("botellas_compra") = 0
                        row("cajas_otros") = 0
                        row("botellas_otros") = 0
                        row("cajas_salida") = 0
                        row("botellas_salida") = 0
                        row("cajas_stock") = IIf(IsDBNull(row("stock_fecha")), 0, row("stock_fecha"))
                        row("botellas_stock") = 0
                        row("cajas_anterior") = 0
                        row("botellas_anterior") = 0
                    End If


                Next

                ' Commits the new column values, so every row is marked unchanged when it is bound
                ' to the grid.
                tb.AcceptChanges()
            End If
        Catch ex As Exception
            ' Only the message is kept; the stack trace and the exception type are not passed on
            ' to hilo.
            mensaje_error = ex.Message
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        hilo()
    End Sub

    Private Sub AnalisisStockTalratro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub Exportar()
        Dim nombre As String
        ' GetTempFileName creates a temp file, and adding the suffix gives a new .xls path beside
        ' it, so the created temp file itself is left empty.
        nombre = My.Computer.FileSystem.GetTempFileName & "_Analisis_Stock.xls"
        BandedGridView1.ExportToXls(nombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        Process.Start(nombre)
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
End Class
