' Lists a client's consignment lines for a date range, lets the user check lines and enter
' quantities to return or to bill, and then either records warehouse entries for the returns or
' opens a sales document for the billed quantities. Loading runs on BackgroundWorker1: actualizar
' starts it, hilo_inicio fills TBDet on the worker thread, and hilo_fin binds TBDet to the grid
' once the worker completes. TBDet is the shared state. The grid edit handlers, actualizaDetalle
' and Expandir keep its ok, por_facturar and importe_total columns consistent. generaDevolucion
' and facturacion both work only from its checked rows.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class LiquidiacionConsignaciones
    ''' <summary>
    ''' Holds the lines shown in gcLiquidacion. hilo_inicio replaces it on every load, so row edits
    ''' made before a reload are lost.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Carries an error from the worker thread to hilo_fin, which shows it and clears it. An empty
    ''' or Nothing value means the last load succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim filtro As String
    ''' <summary>
    ''' Read only by exportar, which uses a configured export folder when this is 30.
    ''' </summary>
    Public Property idmodulo As Integer
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' The IsBusy guard drops a refresh requested while one is still running, because
    ''' RunWorkerAsync on a busy worker would throw. The progress item made visible here is hidden
    ''' again by hilo_fin.
    ''' </summary>
    Public Sub actualizar()
        Try
            If BackgroundWorker1.IsBusy Then Exit Sub
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            If valida() = True Then
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Failures are not raised but stored in msg_error, so hilo_fin
    ''' decides between binding the grid and showing the alert.
    ''' </summary>
    Sub hilo_inicio()
        Try
            ' Both bounds are the first eight characters of MiFecha's text for each date, embedded
            ' as quoted literals in the condition passed to the query.
            filtro = " f.fecha between '" & MiFecha(CDate(deFechaInicio.EditValue)).Substring(0, 8) & "' and '" & MiFecha(CDate(deFechaFin.EditValue)).Substring(0, 8) & "'"
            TBDet = Kardex_BL.traerDetallePorCliente(CInt(Val(cboClientes.Codigo)), filtro)
            ' The three columns exist only on the client side. They hold the check mark, the
            ' quantity to return and the quantity to bill, and they start as False, 0 and 0 so
            ' that later comparisons never meet DBNull.
            TBDet.Columns.Add("ok", GetType(Boolean))
            TBDet.Columns.Add("por_devolver", GetType(Decimal))
            TBDet.Columns.Add("por_facturar", GetType(Decimal))
            TBDet.AcceptChanges()
            For Each row As DataRow In TBDet.Rows
                row("ok") = False
                row("por_devolver") = 0.0
                row("por_facturar") = 0.0
            Next
            ' Accepting the changes leaves every row Unchanged, so the initial values do not count
            ' as user edits.
            TBDet.AcceptChanges()

            Dim filasSinCantidad() As DataRow
            Dim r As DataRow
            ' Rows are collected with Select first and removed afterwards, because removing rows
            ' while enumerating TBDet.Rows would break the enumeration. Lines with nothing left on
            ' consignment are dropped.
            filasSinCantidad = TBDet.Select("cantidad<=0")
            For i As Integer = 0 To filasSinCantidad.Length - 1
                r = filasSinCantidad(i)
                TBDet.Rows.Remove(r)
            Next
            TBDet.AcceptChanges()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' In VB, Nothing compares equal to "", so the first load, before msg_error is ever
        ' assigned, takes the binding branch.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcLiquidacion.DataSource = TBDet
            gvLiquidacion.BestFitColumns()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub LiquidiacionConsignaciones_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Sets the default range from January 1 of the current year to the current moment.
    ''' </summary>
    Public Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, 1, 1)
        deFechaFin.EditValue = DateAndTime.Now()
        Me.Tag = "liquidacion_consignacion"
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Public Function valida() As Boolean
        valida = True

        Return valida
    End Function

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnDevolucion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevolucion.ItemClick
        generaDevolucion()
    End Sub

    ''' <summary>
    ''' Builds one warehouse entry per warehouse that has checked rows. Each entry's detail lines
    ''' carry por_devolver as the quantity, and the list reloads once every warehouse has been
    ''' saved.
    ''' </summary>
    Public Sub generaDevolucion()
        ' Ingreso almacen de Devolucion
        Dim kardex As New Kardex_BE
        Dim FRM As New Mensaje_Confirmacion
        FRM.Titulo = "INGRESO ALMACEN"
        FRM.Mensaje = "¿Esta seguro de hacer el ingreso al almacén de los items seleccionados?"
        FRM.ShowDialog()
        If FRM.Respuesta = True Then

            Dim det As New Kardex_BE.DetalleBE
            Dim col_det As New List(Of Kardex_BE.DetalleBE)
            Dim almacen As Integer = 0
            ' Every checked row needs a non-zero Por Devolver before any warehouse is saved.
            For Each rv As DataRow In TBDet.Select("ok='" & True & "' and por_devolver=0")
                AlertControl1.Show(Me, "Denegado", "Debe ingresar la cantidad Por Devolver para el código " & rv("codigo_producto"), "", My.Resources.problema)
                Exit Sub
            Next
            ' Example: checked rows in warehouses 2, 2 and 5. The first outer row for warehouse 2
            ' builds and saves its entry. For the second, the inner loop skips every row and
            ' kardex is Nothing, so nothing is saved. The row for warehouse 5 builds and saves a
            ' second entry.
            For Each row1 As DataRow In TBDet.Select("ok='" & True & "'", "idalmacen")
                For Each row As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & row1("idalmacen"))
                    ' The outer rows come sorted by warehouse, so almacen holds the last warehouse
                    ' built and the rest of its rows are skipped once its entry exists.
                    If almacen = row("idalmacen") Then
                        Continue For
                    End If
                    almacen = row("idalmacen")
                    kardex = New Kardex_BE

                    kardex.IdAlmacen = row("idalmacen")
                    kardex.Codigo_Documento = "007"
                    kardex.Fecha = Now
                    kardex.Tipo_Persona = 1
                    kardex.IdPersona = cboClientes.Codigo
                    kardex.Flag_consignacion = "S"
                    kardex.Nombre = cboClientes.Descripcion
                    ' The entry movement is looked up by its consignment flag. Leaving here keeps
                    ' any warehouse entries already saved in earlier iterations.
                    kardex.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", "E")
                    If kardex.IdMovimiento = 0 Then
                        AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento para la devolución de consignaciones.", "", My.Resources.problema)
                        Exit Sub
                    End If

                    kardex.Glosa = "INGRESO AUTOMATICO POR DEVOLUCIÓN DE CONSIGNACIÓN "
                    kardex.Codigo_Moneda = row("codigo_moneda")
                    kardex.Tipo_Cambio_Almacen = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                    Dim secuencia As Integer = 0
                    det = New Kardex_BE.DetalleBE
                    col_det = New List(Of Kardex_BE.DetalleBE)
                    ' Sequence numbers restart at 1 for each warehouse. Every checked row of that
                    ' warehouse becomes one detail line.
                    For Each rv As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & row1("idalmacen"))
                        det = New Kardex_BE.DetalleBE
                        secuencia = secuencia + 1
                        Dim cantidad As Decimal = 0.0

                        det.Idkardex = rv("idkardex")
                        If rv("por_devolver") = 0 Then
                            AlertControl1.Show(Me, "Denegado", "Debe ingresar la cantidad Por Devolver para el código " & rv("codigo_producto"), "", My.Resources.problema)
                            Exit Sub
                        Else
                            cantidad = rv("por_devolver")
                        End If

                        det.Secuencia = secuencia
                        det.Codigo_Producto = rv("codigo_producto")
                        det.Cantidad = Format(cantidad, "n4")
                        det.Precio_Unitario = Format(rv("precio_unitario"), "n")
                        ' The goods come back at the cost the consignment took them out at, in soles and in dollars: its line's unit cost times the
                        ' quantity returned. For example, 10.00 × 3.0000 = 30.
                        det.Costo_Movimiento = rv("costo_unit_soles") * cantidad
                        det.Costo_MovimientoD = rv("costo_unit_dolares") * cantidad
                        det.Codigo_UniMed = Trim(rv("codigo_unimed"))
                        det.Partida = ""
                        det.Cantidad_Atendida_Orden_Compra = 0
                        det.Idkardex_referencia = 0
                        col_det.Add(det)
                    Next
                Next

                Dim v_numregistro As Integer = 0
                If Not IsNothing(kardex) Then
                    kardex.Detalles = col_det
                End If

                If Not IsNothing(kardex) Then
                    ' The saved entry's number is passed to movimientoKardex. A positive number is
                    ' what triggers the success alert below.
                    v_numregistro = Kardex_BL.Nuevo(kardex, Nothing, Nothing, Nothing, Nothing)
                    Kardex_BL.movimientoKardex(kardex, v_numregistro, 0)
                End If

                If v_numregistro > 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se realizaron los ingreso en el almacén.", "", My.Resources.accept)
                End If

                kardex = New Kardex_BE
                ' Clearing kardex is what stops later outer rows of the same warehouse from saving
                ' a second entry, because the Nothing checks above skip the save.
                kardex = Nothing

                col_det = New List(Of Kardex_BE.DetalleBE)
                col_det = Nothing
                det = New Kardex_BE.DetalleBE
                det = Nothing
            Next
            actualizar()
        End If

    End Sub

    Private Sub btnDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocumento.ItemClick
        editar()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()

    End Sub

    ''' <summary>
    ''' Opens the consignment document behind the focused row with document code "008". Nothing
    ''' happens when no row with a positive idkardex is focused.
    ''' </summary>
    Public Sub editar()
        If gvLiquidacion.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim frm As New ConsignacionEdit

            frm.Id_Registro = gvLiquidacion.GetFocusedRowCellValue("idkardex")
            frm.Codigo_documento = "008"
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' While the dialog comes back with AgregarVarios still True, the method calls itself to show a
    ''' fresh dialog. Each repeat adds a level of recursion.
    ''' </summary>
    Public Sub producto()

        Dim frm As New ProductosVarios
        frm.busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Producto_Oficial
        frm.AgregarVarios = True

        frm.ShowDialog()

        If frm.Tag = 1 Then
        End If
        If frm.AgregarVarios = True Then
            producto()
        End If
    End Sub
    ''' <summary>
    ''' Rows are matched by product code and kardex id. When checked, importe_total becomes
    ''' por_facturar × precio_unitario less porc_descuento percent, for example 4 × 25.00 = 100 less
    ''' 10% = 90. When unchecked, the billed quantity and the total are set back to zero.
    ''' </summary>
    Public Sub actualizaDetalle(codigo As String, idkardex As Integer, valor As Boolean)
        For Each rowdet As DataRow In TBDet.Select("codigo_producto='" & codigo & "' and idkardex='" & idkardex & "'")
            If valor = True Then
                rowdet("importe_total") = rowdet("por_facturar") * rowdet("precio_unitario") - (rowdet("por_facturar") * rowdet("precio_unitario") * (rowdet("porc_descuento") / 100))
            Else
                rowdet("por_facturar") = 0
                rowdet("importe_total") = 0.0
            End If

        Next
    End Sub
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLiquidacion.CellValueChanged
        Select Case e.Column.FieldName
            Case "ok"
                actualizaDetalle(gvLiquidacion.GetFocusedRowCellValue("codigo_producto"), gvLiquidacion.GetFocusedRowCellValue("idkardex"), e.Value)

            ' The quantity to return may not exceed the consigned quantity. An excess is reset to
            ' 0 and the row is unchecked, while any accepted value checks the row.
            Case "por_devolver"
                If e.Value > gvLiquidacion.GetFocusedRowCellValue("cantidad") Then
                    AlertControl1.Show(Me, "Error", "La devolución no puede ser mayor a lo consignado.", "", My.Resources.problema)
                    gvLiquidacion.SetFocusedRowCellValue("por_devolver", 0)
                    gvLiquidacion.SetFocusedRowCellValue("ok", False)
                Else
                    gvLiquidacion.SetFocusedRowCellValue("ok", True)
                End If
            Case "por_facturar"
                ' The billable ceiling is what remains after the return, for example cantidad 10
                ' with por_devolver 3 allows up to 7. The rows changed below are selected by
                ' product code only, so every loaded line of that product receives the same
                ' por_facturar and check state.
                If e.Value > (gvLiquidacion.GetFocusedRowCellValue("cantidad") - gvLiquidacion.GetFocusedRowCellValue("por_devolver")) Then
                    AlertControl1.Show(Me, "Error", "La devolución no puede ser mayor a lo consignado.", "", My.Resources.problema)
                    For Each rv As DataRow In TBDet.Select("codigo_producto='" & gvLiquidacion.GetFocusedRowCellValue("codigo_producto") & "'")
                        rv("por_facturar") = 0
                        rv("ok") = False
                    Next
                Else
                    For Each rv As DataRow In TBDet.Select("codigo_producto='" & gvLiquidacion.GetFocusedRowCellValue("codigo_producto") & "'")
                        rv("por_facturar") = e.Value
                        If e.Value > 0 Then
                            rv("ok") = True
                            actualizaDetalle(rv("codigo_producto"), rv("idkardex"), True)
                        Else
                            rv("ok") = False
                            actualizaDetalle(rv("codigo_producto"), rv("idkardex"), False)
                        End If
                    Next
                End If

        End Select
        gvLiquidacion.RefreshData()
        gvLiquidacion.BestFitColumns()
        ' Accepting changes after each edit keeps TBDet's rows in the Unchanged state.
        TBDet.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Checking a row proposes billing its whole consigned quantity. SetFocusedValue pushes the new
    ''' check value to the grid before the totals are recomputed, and an unchecked row ends with
    ''' por_facturar back at 0 through actualizaDetalle.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLiquidacion.CellValueChanging
        Select Case e.Column.FieldName
            Case "ok"
                gvLiquidacion.SetFocusedValue(e.Value)

                For Each rv As DataRow In TBDet.Select("codigo_producto='" & gvLiquidacion.GetFocusedRowCellValue("codigo_producto") & "' and idkardex='" & gvLiquidacion.GetFocusedRowCellValue("idkardex") & "'")
                    rv("por_facturar") = rv("cantidad")
                Next
                actualizaDetalle(gvLiquidacion.GetFocusedRowCellValue("codigo_producto"), gvLiquidacion.GetFocusedRowCellValue("idkardex"), e.Value)
                TBDet.AcceptChanges()

        End Select
    End Sub

    Private Sub btnFactura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFactura.ItemClick
        facturacion("001")
    End Sub

    Private Sub btnBoleta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBoleta.ItemClick
        facturacion("002")
    End Sub
    ''' <summary>
    ''' Copies every checked row into a detail table for Tran_Documento_Venta_Edit and opens that
    ''' form as an MDI child with the client, currency and document code ("001" from the invoice
    ''' button, "002" from the receipt button). Nothing is saved here.
    ''' </summary>
    Public Sub facturacion(codigo_documento As String)
        Dim tran_detalle As New DataTable
        Dim codigo_moneda As String = ""
        Dim flag_precio_imponible As String = "N"
        ' Supplies the table whose columns the new detail rows fill.
        tran_detalle = Documento_Transaccion_BL.Listar_Todos_Detalles(0)
        Dim tran_row As DataRow
        Dim k_serie As Integer
        Dim glosa As String = ""
        Dim VistaFactura As Tran_Documento_Venta_Edit
        If Val(cboClientes.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un cliente antes de hacer una liquidación.", "", My.Resources.problema)
            Exit Sub
        Else
            ' Moving focus away from the grid and calling UpdateCurrentRow commits a cell still
            ' being edited, so its value is in TBDet before the checked rows are read.
            cboClientes.Focus()
            gvLiquidacion.UpdateCurrentRow()
            cboClientes.Focus()
        End If

        Dim rowsa() As DataRow = TBDet.Select("ok='" & True & "'")
        ' The document's prices include IGV (N) unless every checked row's consignment has them without it (S); a row
        ' without IGV on a document with it is priced with it, so each line comes to its consignment's amount.
        If rowsa.Length > 0 And TBDet.Select("ok='" & True & "' and flag_precio_imponible='N'").Length = 0 Then flag_precio_imponible = "S"
        ' The IGV rate is read as a percentage for the current year and month.
        Dim igv As Decimal = Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "tasa_igv")
        For Each rowcab As DataRow In rowsa
            tran_row = tran_detalle.NewRow
            ' The document takes the currency of the last checked row processed.
            codigo_moneda = rowcab("codigo_moneda")
            tran_row("idkardex") = rowcab("idkardex")
            tran_row("codigo_producto") = rowcab("codigo_producto")
            tran_row("producto") = rowcab("producto")
            tran_row("cuenta") = ""
            tran_row("partida") = ""
            tran_row("codigo_concepto") = 0
            tran_row("glosa") = ""
            tran_row("codigo_unimed") = rowcab("codigo_unimed")
            tran_row("codigo_unimed_sunat") = rowcab("codigo_unimed_sunat")
            ' A checked row with nothing to bill stops the whole operation before the form is
            ' created.
            If rowcab("por_facturar") = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar la cantidad Por Facturar para el código " & rowcab("codigo_producto"), "", My.Resources.problema)
                Exit Sub
            Else
                tran_row("cantidad") = rowcab("por_facturar")
            End If
            ' Example with igv 18: on a document whose prices include IGV, a row priced without it
            ' at 100.00 becomes 118.00, while a row whose flag matches the document's keeps its
            ' price.
            tran_row("precio_unitario") = rowcab("precio_unitario") * IIf(rowcab("flag_precio_imponible") = flag_precio_imponible, 1, 1 + igv / 100)
            tran_row("codigo_unimed") = rowcab("codigo_unimed")
            tran_row("porc_descuento") = IIf(IsDBNull(rowcab("porc_descuento")), 0, rowcab("porc_descuento"))
            tran_row("importe_subtotal") = IIf(IsDBNull(rowcab("importe_subtotal")), 0, rowcab("importe_subtotal"))
            tran_row("importe_impuesto") = IIf(IsDBNull(rowcab("importe_impuesto")), 0, rowcab("importe_impuesto"))
            tran_row("importe_total") = IIf(IsDBNull(rowcab("importe_total")), 0, rowcab("importe_total"))
            tran_row("flag_inafecto") = IIf(IsDBNull(rowcab("flag_inafecto")), "N", rowcab("flag_inafecto"))
            tran_row("flag_titulo") = "N"
            tran_row("idkardex") = rowcab("idkardex")
            ' k_serie starts at 0 and follows the previous row's kardex, so consecutive rows of
            ' one consignment add its guia_remision to the observations once. For example, kardex
            ' ids 7, 7, 9 give two references.
            If k_serie <> rowcab("idkardex") Then
                glosa = glosa & rowcab("guia_remision") & " "
            End If
            k_serie = rowcab("idkardex")
            tran_detalle.Rows.Add(tran_row)
            tran_detalle.AcceptChanges()
        Next
        VistaFactura = New Tran_Documento_Venta_Edit
        VistaFactura.Codigo_moneda = codigo_moneda
        VistaFactura.Detalles = tran_detalle
        VistaFactura.Flag_consignacion = "S"
        VistaFactura.Codigo_documento = codigo_documento
        VistaFactura.Idcliente = cboClientes.Codigo
        VistaFactura.MdiParent = Me.MdiParent
        VistaFactura.txtObs.EditValue = glosa
        If TelviZo.BusinessEntities.General.CredencialSistema = General.eCredencial.laLanvenex_RM Then
            VistaFactura.chIncluyeIGV.EditValue = "N"
        End If

        ' Gives the opened document a reference back to this screen.
        VistaFactura.padre = Me

        VistaFactura.Show()
        ' Its Inicio starts a new document with prices including IGV: the lines are billed on the consignment's basis.
        VistaFactura.chIncluyeIGV.EditValue = flag_precio_imponible
    End Sub
    Private Sub cboClientes_Actualizado(Valor As String) Handles cboClientes.Actualizado
        actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    ''' <summary>
    ''' With module 30 and a ruta_xls setting, a timestamped file is written to that folder, and the
    ''' setting is concatenated directly with the file name, so it must end with a path separator.
    ''' Otherwise the grid goes to a file in the temp folder, which is then opened with the program
    ''' associated with .xls.
    ''' </summary>
    Sub exportar()
        If idmodulo = 30 And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            Dim nom_archivo As String = "datos_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gcLiquidacion.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & nom_archivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nom_archivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file. The export writes to that name plus
            ' "_datos.xls", which is a separate file.
            Dim nom_archivo As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
            gcLiquidacion.ExportToXls(nom_archivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(nom_archivo)
        End If
    End Sub

    Private Sub btnMarcarTodo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcarTodo.ItemClick
        Expandir()
    End Sub

    ''' <summary>
    ''' Applies the button's checked state to every loaded row and sets each row's por_facturar to
    ''' its full quantity before recomputing. Unchecking therefore ends with por_facturar and
    ''' importe_total at 0, and the caption shows the action the next click will take.
    ''' </summary>
    Public Sub Expandir()
        If btnMarcarTodo.Checked = True Then
            btnMarcarTodo.Caption = "Marcar Todo"
        Else
            btnMarcarTodo.Caption = "Desmarcar Todo"
        End If

        For Each proc As DataRow In TBDet.Rows
            proc.Item("ok") = btnMarcarTodo.Checked
            proc.Item("por_facturar") = proc.Item("cantidad")
            actualizaDetalle(proc.Item("codigo_producto"), proc.Item("idkardex"), btnMarcarTodo.Checked)
        Next

        gvLiquidacion.RefreshData()
        gvLiquidacion.BestFitColumns()
    End Sub
End Class
