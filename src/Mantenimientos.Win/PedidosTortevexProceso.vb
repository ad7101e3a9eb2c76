' Turns an imported order spreadsheet into saved orders, one per store. importar loads the sheet
' into the shared table TB. A BackgroundWorker then runs buscarCodigo_inicio to match each row's
' sku to a product code, and buscarCodigo_fin binds the result to the grid. grabar walks TB and
' calls preparar once per distinct sucursal_tortevex value to refill the shared be header and its
' detail list before each save. preparar relies on TBSucursales and IGV, which inicio loads when
' the form opens.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class PedidosTortevexProceso

    ''' <summary>
    ''' Holds the imported rows. importar replaces it, the worker fills its codigo_producto column,
    ''' and preparar and grabar read it to build the orders.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBLocales As New DataTable
    Dim BEAlmacen As New Kardex_BE
    Dim be As New Pedidos_BE
    ''' <summary>
    ''' Set on the worker thread and read and cleared by buscarCodigo_fin, so a failure is reported
    ''' on the UI thread after the worker finishes.
    ''' </summary>
    Dim msg_error As String
    Dim BLPedidos As New Pedidos_BL
    Dim IGV As Decimal
    Dim TBSucursales As New DataTable


    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        importar()
    End Sub

    Sub importar()
        Dim frm As New PedidosTortevexImportar
        frm.Tipo_Validador = eImportar_Excel.Tortevex
        frm.ShowDialog()
        ' Continues only when the import dialog sets Tag to 1, so a cancelled import leaves TB and
        ' the grid unchanged.
        If frm.Tag = 1 Then
            TB = frm.Tabla
            TB.Columns.Add("codigo_producto", GetType(String))
            TB.Columns.Add("producto", GetType(String))
            TB.Columns.Add("idsucursal", GetType(String))
            TB.Columns.Add("codigo_marca", GetType(String))

            ' Marks the loaded rows and the new columns as unchanged, so later edits start from
            ' this baseline.
            TB.AcceptChanges()
            buscarCodigo()
        End If
    End Sub

    Sub buscarCodigo()
        ' If a search is already running, the request is ignored rather than starting a second
        ' worker on the same table.
        If BackgroundWorker1.IsBusy = True Then
        Else
            AlertControl1.Show(Me, "Buscando códigos..", "Por favor espera.", "", My.Resources.warning)
            beProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub buscarCodigo_inicio()
        Try
            Dim SkuCod As String = ""

            Dim Tabla As New DataTable
            Dim Ln As New SkuClientes_BL
            Tabla = Ln.traerSkuClientes()
            Dim cont As Integer
            For Each fila As DataRow In TB.Rows
                Dim filas As DataRow()
                SkuCod = ""
                ' Each quote in the sku is doubled so the filter expression stays valid. For
                ' example, a sku of ab'c becomes sku_cliente='ab''c'.
                filas = Tabla.Select("sku_cliente='" & fila("sku").ToString().Replace("'", "''") & "'")

                ' If several mappings share one sku, the last match wins. If none match, SkuCod
                ' stays empty.
                For Each filaEncontrada As DataRow In filas
                    SkuCod = filaEncontrada("codigo_producto")
                Next

                If SkuCod = "" Then
                    cont = cont + 1
                    ' This runs on the worker thread, so the label is updated through Invoke. The
                    ' count grows by one for each row that has no mapping.
                    Me.Invoke(New Action(Sub() lblErrores.Text = "SE ENCONTRARON " & cont & " CÓDIGOS CON PROBLEMAS."))
                End If

                ' Unmatched rows get an empty code, which leaves them visible in the grid for
                ' correction.
                fila("codigo_producto") = SkuCod
            Next

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub buscarCodigo_fin()
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            AlertControl1.Show(Me, "Éxito", "Busqueda de códigos terminada.", msg_error, My.Resources.accept)
            beProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            gcVentas.DataSource = TB
            gvVentas.BestFitColumns()
        End If
    End Sub


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Sub inicio()
        Try
            ' Loaded once here and later read by preparar to turn a store code into an idlocal.
            TBSucursales = Persona_BL.traerLocales(774)

            cboAuxiliar.Codigo = 774
            cbFormaPago.Properties.DataSource = FormaPagoBL.listarTodos
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            deFechaInicio.EditValue = Now()
            deFechaFin.EditValue = Now()

            ' The tax rate is taken for the current year and month, not for the dates chosen on
            ' the form.
            Tasa_IGV(Now.Year, Now.Month)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub ConsignacionesTortevexEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Function validar() As Boolean

    End Function


    Private Sub btnExpotar2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpotar2.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        ' GetTempFileName creates a unique temp file, and the suffix gives a separate .xls path
        ' beside it. Process.Start then opens that path with the program associated with .xls.
        Dim NameFile As String = My.Computer.FileSystem.GetTempFileName() + "_Documento.xls"
        gvVentas.ExportToXls(NameFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(NameFile)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        buscarCodigo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        buscarCodigo_fin()
    End Sub

    Private Sub btnProcesar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        grabar()
    End Sub


    ''' <summary>
    ''' Refills the single shared be object for one store, overwriting every header field and the
    ''' detail list. It must run right before each BLPedidos.nuevo call.
    ''' </summary>
    Sub preparar(sucursal As String)
        Dim Lista As New List(Of Pedidos_BE.DetalleBE)
        Dim d As Pedidos_BE.DetalleBE

        be.FECHA = CDate(deFechaInicio.EditValue)
        be.FECHA_VENCIMIENTO = CDate(deFechaFin.EditValue)

        be.CODIGO_MONEDA = "01"
        be.CODIGO_ESTADO = "01"
        be.CODIGO_DOCUMENTO = "006"
        be.IDPERSONA = CInt(cboAuxiliar.Codigo)
        be.COMENTARIO = txtObs.EditValue
        be.CODIGO_FORPAG = cbFormaPago.EditValue
        be.CODIGO_DOCUMENTO_GENERAR = "001"
        be.IDALMACEN = cbAlmacen.EditValue
        be.IDVENDEDOR = 1
        be.IDLISTA = 0
        be.IDSUCURSAL = 0
        be.NUMERO_SERIE = 1
        be.ORDEN_CLIENTE = txtOrdenCliente.EditValue
        Dim sumaimporte As Decimal = 0
        Dim sucursalFiltro As String = (sucursal & "").Replace("'", "''")

        ' Reset to 0 before the lookup, so a store code missing from TBSucursales leaves no
        ' idlocal from the previous store. With several matches, the last one is used.
        be.IDLOCAL = 0
        For Each filaEncontrada As DataRow In TBSucursales.Select("codigo='" & sucursalFiltro & "'")
            be.IDLOCAL = filaEncontrada("idlocal")
        Next


        For Each filaEncontrada As DataRow In TB.Select("sucursal_tortevex='" & sucursalFiltro & "'")
            ' Rows with zero quantity add no detail line and nothing to the total.
            If filaEncontrada("cantidad") = 0 Then
            Else
                d = New Pedidos_BE.DetalleBE
                d.CANTIDAD = filaEncontrada("cantidad")
                d.PRECIO_UNITARIO = filaEncontrada("precio_unitario")
                ' The net amount comes from price times quantity, not from the importe column. For
                ' example, 3 units at 10 add 30.
                sumaimporte = sumaimporte + (filaEncontrada("precio_unitario") * filaEncontrada("cantidad"))
                d.PRECIO_PUBLICO = filaEncontrada("precio_publico")
                d.CODIGO_PRODUCTO = filaEncontrada("codigo_producto")
                d.CODIGO_ESTADO = "01"
                d.IMPORTE = filaEncontrada("importe")
                d.SKU_CLIENTE = filaEncontrada("sku")

                Lista.Add(d)
            End If

        Next

        be.IMPORTE_NETO = sumaimporte
        ' IGV is treated as a percentage. With a net of 200 and IGV 10, the tax is 20 and the
        ' total is 220.
        be.IMPORTE_IMPUESTO = sumaimporte * (IGV / 100)
        be.IMPORTE_TOTAL = be.IMPORTE_NETO + be.IMPORTE_IMPUESTO
        be.PORCENTAJE_IMPUESTO = IGV

        be.Detalles = Lista
    End Sub


    Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub grabar()
        Try
            Dim sucur As String = ""
            Dim grabadas As New List(Of String)

            ' If an error stops the loop partway, orders already passed to nuevo are not undone
            ' here. The form then stays open and shows the error.
            For Each filaEncontrada As DataRow In TB.Rows
                ' A new order is saved at the first row of each sucursal_tortevex. preparar
                ' gathers every row of that store, wherever they lie in the file.
                If grabadas.Contains(filaEncontrada("sucursal_tortevex")) Then
                Else
                    sucur = filaEncontrada("sucursal_tortevex")
                    grabadas.Add(sucur)
                    preparar(sucur)
                    BLPedidos.nuevo(be)
                End If
            Next
            AlertControl1.Show(Me, "Éxito", "Se crearon los pedidos correctamente.", "", My.Resources.accept)
            ' The form closes only after every store's order has been saved without an exception.
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


End Class
