' Builds a costing screen for the record identified by Id. It gathers consumption documents, their
' detail lines and service orders, and adds up their soles and dollar amounts. It then divides
' those totals by the produced units to get unit costs. The Load event runs inicio, which fills
' the grids and totals and then calls recalcular. Saving turns the lines of every listed service
' order into detail objects on BE before calling BL. Consumption detail for a clicked document
' loads on BackgroundWorker1, and msg_error carries any failure from the worker to its completion
' handler.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class GastosFabricacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Zero means a new record; inicio and guardar both branch on it, choosing between an empty
    ''' service table with BL.nuevo and loading existing data with BL.actualizarConsumo.
    ''' </summary>
    Public Property Id() As Int32
        Get
            Return Me._id
        End Get
        Set(ByVal value As Int32)
            Me._id = value
        End Set
    End Property

    Public Sub inicio()
        Try
            Me.Text = "Gastos Fabricación OT " & Id
            cbUM.DataSource = Unidad_Medida_BL.ListaCB

            ' With Id 0 only TBServicios is loaded, so the consumption grids bind to whatever
            ' TBDocConsumos and TBDetalleConsumo already hold.
            If Id = 0 Then
                TBServicios = BL.traerServiciosPorOT(0) '0 traer vacio para el campo del detalle
            Else
                BE = BL.traerPorID(Id)
                TB = BL.traerDetallePorID(Id)

                txtNroOT.EditValue = BE.IDOT
                cboProveedor.Codigo = BE.IDPERSONA

                TBDocConsumos = BL.CabeceraConsumosPorOT(Id)
                TBDetalleConsumo = Kardex_BL.traerConsumosPorOT(Id)

                TBServicios = BL.traerServiciosPorOT(Id)
            End If

            gcConsumos.DataSource = TBDocConsumos
            gvConsumos.BestFitColumns()

            gcDetalleConsumo.DataSource = TBDetalleConsumo
            gvDetalleConsumo.BestFitColumns()

            gcOrden.DataSource = TBServicios
            gvOrden.BestFitColumns()

            Dim TBS As New DataTable
            Dim importe_costo_soles As Decimal = 0
            Dim importe_costo_dolares As Decimal = 0

            ' Service totals always come from the whole TBServicios table, including rows added by
            ' agregarOrden before a reload.
            For Each row As DataRow In TBServicios.Rows
                importe_costo_soles = importe_costo_soles + row("importe_soles")
                importe_costo_dolares = importe_costo_dolares + row("importe_dolares")
            Next

            If Id = 0 Then
                txtCostoTotalSoles.EditValue = Math.Round(importe_costo_soles, 2)
                txtCostoTotalDolares.EditValue = Math.Round(importe_costo_dolares, 2)
                txtUnidadesProduccion.EditValue = 0
            Else
            ' A sum over no rows gives DBNull, so IIf substitutes 0. IIf evaluates both branches,
            ' so Compute runs twice. Only the service sum is rounded before the consumption cost
            ' is added; for example, 120.456 becomes 120.46, plus 50.5 gives 170.96.
            txtCostoTotalSoles.EditValue = Math.Round(importe_costo_soles, 2) + IIf(IsDBNull(TBDetalleConsumo.Compute("sum(costo_movimiento)", "")) = True, 0, TBDetalleConsumo.Compute("sum(costo_movimiento)", ""))
            txtCostoTotalDolares.EditValue = Math.Round(importe_costo_dolares, 2) + IIf(IsDBNull(TBDetalleConsumo.Compute("sum(costo_movimientod)", "")) = True, 0, TBDetalleConsumo.Compute("sum(costo_movimientod)", ""))

            ' Produced units are the sum of the produccion column of TB; recalcular divides by
            ' this value.
            txtUnidadesProduccion.EditValue = IIf(IsDBNull(TB.Compute("sum(produccion)", "")) = True, 0, TB.Compute("sum(produccion)", ""))
            End If

            recalcular()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Divides each cost total by the produced units and rounds to two decimals. For example, 1000
    ''' soles over 3 units gives 333.33. When units are 0 both unit costs stay 0, which avoids a
    ''' division by zero.
    ''' </summary>
    Public Sub recalcular()
        Dim costo As Decimal = 0
        Dim costo_d As Decimal = 0
        If txtUnidadesProduccion.EditValue <> 0 Then
            costo = txtCostoTotalSoles.EditValue / txtUnidadesProduccion.EditValue
            costo_d = txtCostoTotalDolares.EditValue / txtUnidadesProduccion.EditValue
        End If

        txtCostoUnitarioProduccionSoles.EditValue = Math.Round(costo, 2)
        txtCostoUnitarioProduccionDolares.EditValue = Math.Round(costo_d, 2)
    End Sub

    ''' <summary>
    ''' Reloads only the consumption header grid. The detail grid keeps its current contents until a
    ''' document is clicked again.
    ''' </summary>
    Public Sub actualizar()
        TBDocConsumos = BL.CabeceraConsumosPorOT(Id)
        gcConsumos.DataSource = TBDocConsumos
        gvConsumos.BestFitColumns()
    End Sub

    Public Sub producto()

    End Sub

    Public Sub eliminar()

    End Sub


    Public Sub salir()
        Me.Close()
    End Sub

    Public Function validar() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' validar returning False means no errors, and preparar must run before either save so
    ''' BE.Servicios is filled. On success Tag is set to "1" so the caller can tell that data
    ''' changed, and the form closes.
    ''' </summary>
    Public Sub guardar()
        Try
            Dim errores As Boolean = validar()
            If errores = False Then
                preparar()
                Dim result As Boolean
                If Id = 0 Then
                    result = BL.nuevo(BE)
                    If result = True Then
                        AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.ok)
                        Me.Tag = "1"
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                    End If
                Else
                    result = BL.actualizarConsumo(BE)
                    If result = True Then
                        AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.ok)
                        Me.Tag = "1"
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' For each service row it fetches that order's lines and makes one DetalleOS per line. Each
    ''' object gets the current time and the exchange rate from Obtener_TC_Venta with code "02",
    ''' fetched anew for every line. The new list replaces BE.Servicios.
    ''' </summary>
    Public Sub preparar()
        Dim lista_detalle As New List(Of Produccion_BE.DetalleOS)
        Dim obj_detalle As Produccion_BE.DetalleOS

        Dim mitabla As New DataTable

        For Each r As DataRow In TBServicios.Rows
            mitabla = Compra_Orden_BL.Listar_Todos_Detalles(r("idorden"))
            For Each m As DataRow In mitabla.Rows
                obj_detalle = New Produccion_BE.DetalleOS()
                obj_detalle.idorden = r("idorden")
                obj_detalle.fecha = Now
                obj_detalle.tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                obj_detalle.codigo_producto = m("codigo_producto")
                obj_detalle.cantidad = m("cantidad")
                obj_detalle.precio_unitario = m("precio_unitario")
                lista_detalle.Add(obj_detalle)
            Next
        Next
        BE.Servicios = lista_detalle

    End Sub

    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub gcConsumos_Click(sender As Object, e As EventArgs) Handles gcConsumos.Click

        verDetalle()

    End Sub

#Region "HILOS"

    ''' <summary>
    ''' The grid is disabled and the progress item shown before the busy check. If a query is
    ''' already running, only that query's completion handler (verDetalleFin) hides the progress
    ''' item and re-enables the grid.
    ''' </summary>
    Public Sub verDetalle()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        gcConsumos.Enabled = False

        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Por favor, esperar a que termine la consulta previa.", "", My.Resources.warning)
        Else
            gcDetalleConsumo.DataSource = Nothing
            gvDetalleConsumo.RefreshData()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Errors are not shown here but saved in msg_error for
    ''' verDetalleFin to report.
    ''' </summary>
    Public Sub verDetalleInicio()
        Try
            TBDetalleConsumo = Kardex_BL.Listar_Todos_Detalles(gvConsumos.GetFocusedRowCellValue("idkardex"), gvConsumos.GetFocusedRowCellValue("idalmacen"))
        Catch ex As Exception

            msg_error = ex.Message

        End Try
    End Sub

    ''' <summary>
    ''' Runs when the worker completes. It restores the grid and progress item, then either reports
    ''' msg_error and clears it for the next query, or binds the freshly loaded detail.
    ''' </summary>
    Public Sub verDetalleFin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcConsumos.Enabled = True

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcDetalleConsumo.DataSource = TBDetalleConsumo
            gvDetalleConsumo.BestFitColumns()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verDetalleFin()
    End Sub

#End Region

    ''' <summary>
    ''' Opens ParteEdit for this Id with document code "005", passing this form as Padre.
    ''' </summary>
    Private Sub btnNuevoConsumo_Click(sender As Object, e As EventArgs) Handles btnNuevoConsumo.Click
        Dim f As New ParteEdit
        f.IDOT = Id
        f.Codigo_Documento = "005"
        f.Padre = Me
        Util.launchRibbon(Me.MdiParent, f)
    End Sub

#Region "SERVICIOS OC"

    Private Sub btnAgregarServicio_Click(sender As Object, e As EventArgs) Handles btnAgregarServicio.Click
        agregarOrden()
    End Sub

    ''' <summary>
    ''' The dialog sets Tag to "1" when a selection is confirmed. The chosen order's values are
    ''' copied into a new TBServicios row, and AcceptChanges marks it as unchanged. verDetalleOC
    ''' then shows lines for whichever order row is focused.
    ''' </summary>
    Public Sub agregarOrden()
        Dim f As New ListaOrdenCabecera
        f.ShowDialog()

        If f.Tag = "1" Then
            Dim NewRow As DataRow = Nothing
            NewRow = TBServicios.NewRow()
            NewRow.Item("idorden") = f.Idorden
            NewRow.Item("fecha_emision") = f.Fecha_emision
            NewRow.Item("persona") = f.Proveedor
            NewRow.Item("importe_soles") = f.Importe_soles
            NewRow.Item("importe_dolares") = f.Importe_dolares
            NewRow.Item("moneda") = f.Moneda
            NewRow.Item("documento") = f.Documento
            NewRow.Item("tipo_documento") = f.TipoDocumento
            NewRow.Item("codigo_moneda") = f.Codigo_moneda
            NewRow.Item("observacion") = f.glosa

            TBServicios.Rows.Add(NewRow)
            TBServicios.AcceptChanges()
            verDetalleOC()
            gvOrden.BestFitColumns()
        End If
        f.Dispose()

    End Sub

    Private Sub btnNuevoServicio_Click(sender As Object, e As EventArgs) Handles btnNuevoServicio.Click
        Dim f As New Tran_Orden_Compra_Edit
        Util.launchRibbon(Me.MdiParent, f)
    End Sub

    Private Sub gcOrden_Click(sender As Object, e As EventArgs) Handles gcOrden.Click
        verDetalleOC()

    End Sub

    Public Sub verDetalleOC()
        Try
            ' When no order row is focused, no id comes back and the detail grid is left as it is.
            If gvOrden.GetFocusedRowCellValue("idorden") <> Nothing Then
                Dim mitabla = Compra_Orden_BL.Listar_Todos_Detalles(gvOrden.GetFocusedRowCellValue("idorden"))

                gcDetalleOC.DataSource = mitabla
                gvDetalleOC.BestFitColumns()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnQuitarServicio_Click(sender As Object, e As EventArgs) Handles btnQuitarServicio.Click
        If gvOrden.GetFocusedRowCellValue("idorden") <> Nothing Then
            ' The filter matches every row with the focused id, so an order added twice is removed
            ' completely. For example, two rows with idorden 15 are both deleted.
            Dim rows As DataRow() = TBServicios.Select("idorden='" & gvOrden.GetFocusedRowCellValue("idorden") & "'")
            Dim row As DataRow

            Dim i As Integer = 0
            Do While i < rows.Length
                row = rows(i)
                TBServicios.Rows.Remove(row)
                i += 1
            Loop

            TBServicios.AcceptChanges()
            gvOrden.RefreshData()
        End If
    End Sub

#End Region

End Class
