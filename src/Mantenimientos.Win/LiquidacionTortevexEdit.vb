' Imports a consignment sales report into a grid, resolves each SKU to a product on a background
' worker, saves the settlement, and then invoices it and posts stock movements per location. The
' DataTable TB is the shared state. importar or inicio fills it, buscarCodigo_inicio adds product
' data to it, guardar copies it into the settlement entity, and facturacion and movimientosAlmacen
' read it. Invoicing needs a saved settlement id, so Guardar must run before Facturar. facturacion
' fills the BEFactura field that the Facturar handler then submits, and stock movements are posted
' only after that invoice is created.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>
''' Edit form for a Tortevex consignment settlement. It imports the sales report, resolves SKUs to
''' products, saves the settlement, invoices it and records the stock movements per location.
''' </summary>
Public Class LiquidacionTortevexEdit
    ''' <summary>
    ''' Sales rows shown in gvVentas. The imported or stored detail replaces it, and the import adds
    ''' the product columns. Every later step reads columns from it by name, such as sku, cantidad,
    ''' valor_venta and sucursal_tortevex.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBLocales As New DataTable
    Dim BEAlmacen As New Kardex_BE
    ''' <summary>
    ''' Invoice header and lines, filled by facturacion and then passed to
    ''' Documento_Transaccion_BL.Nuevo by the Facturar handler.
    ''' </summary>
    Dim BEFactura As New Documento_Transaccion_BE
    ''' <summary>
    ''' Settlement entity. For an existing id, inicio loads it, and guardar overwrites its header
    ''' and details from the form before it is inserted.
    ''' </summary>
    Dim be As New ConsignacionTortevex_BE
    Dim BLConsignacion As New ConsignacionesTortevex_BL
    ''' <summary>
    ''' Set on the worker thread by buscarCodigo_inicio and read and cleared on the UI thread by
    ''' buscarCodigo_fin.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Tax percentage for the emission month, set by facturacion and used for both header and line
    ''' tax amounts.
    ''' </summary>
    Dim igv As Decimal


    Private _padre As LiquidacionTortevex
    ''' <summary>
    ''' 0 means the settlement is not saved yet. Guardar sets it from the insert result, and
    ''' Facturar refuses to run while it is 0.
    ''' </summary>
    Private _idliquidacion As Integer

    Public Property Padre() As LiquidacionTortevex
        Set(ByVal value As LiquidacionTortevex)
            _padre = value
        End Set
        Get
            Return _padre
        End Get
    End Property

    Public Property Idliquidacion() As Integer
        Set(ByVal value As Integer)
            _idliquidacion = value
        End Set
        Get
            Return _idliquidacion
        End Get
    End Property
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        importar()
    End Sub
    ''' <summary>
    ''' Opens the import dialog modally and, on acceptance, takes its table and starts the product
    ''' lookup.
    ''' </summary>
    Public Sub importar()
        Dim f_import As New LiquidacionTortevexImportar
        f_import.ShowDialog()

        ' A Tag of 1 marks an accepted import. Any other value leaves TB and the grid unchanged.
        If f_import.Tag = 1 Then
            TB = f_import.Tabla

            ' These columns are empty after the import. buscarCodigo_inicio fills codigo_producto,
            ' producto and codigo_marca, and idsucursal is not filled in this form.
            TB.Columns.Add("codigo_producto", GetType(String))
            TB.Columns.Add("producto", GetType(String))
            TB.Columns.Add("idsucursal", GetType(String))
            TB.Columns.Add("codigo_marca", GetType(String))
            TB.AcceptChanges()

            buscarCodigo()

        End If
    End Sub
    Public Sub buscarCodigo()
        ' A second request while a lookup is running is ignored, so rows are never processed by
        ' two workers at once.
        If BackgroundWorker1.IsBusy Then

        Else
            AlertControl1.Show(Me, "Buscando códigos..", "Por favor espera.", "", My.Resources.accept)
            beProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()

        End If
    End Sub
    ''' <summary>
    ''' Runs on the BackgroundWorker thread, so it touches only TB and msg_error and no controls.
    ''' The grid is bound to TB only later, in buscarCodigo_fin.
    ''' </summary>
    Public Sub buscarCodigo_inicio()
        Try
            Dim codigo As String = ""
            For Each row As DataRow In TB.Rows
                codigo = ""
                Dim bep As New Producto_BE
                ' Two lookups per row: the SKU gives a product code, and that code then gives the
                ' full product record whose code, name and brand are written back.
                bep = Documento_Transaccion_BL.buscaSkuPedidoInterno(row("sku"))
                codigo = bep.Codigo_Producto
                bep = New Producto_BE
                bep = Producto_BL.Obtener(codigo)
                row("codigo_producto") = bep.Codigo_Producto
                row("producto") = bep.Producto
                row("codigo_marca") = bep.Codigo_Marca


            Next
            TB.AcceptChanges()
        Catch ex As Exception
            ' The first failure stops the loop. Rows handled before it keep their values and later
            ' rows stay empty, and the message is shown afterwards on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Called from RunWorkerCompleted on the UI thread, so showing alerts and binding the grid here
    ''' is allowed.
    ''' </summary>
    Public Sub buscarCodigo_fin()
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error, My.Resources.problema)
            ' Cleared after reporting so the next lookup does not show a stale error.
            msg_error = ""
        Else

            AlertControl1.Show(Me, "Éxito", "Busqueda de códigos terminada.", msg_error, My.Resources.accept)

        End If
        ' Both paths hide the progress bar and bind the grid.
        beProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcVentas.DataSource = TB
        gvVentas.BestFitColumns()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    ''' <summary>
    ''' Runs on form load, so Idliquidacion must be set before the form is shown to open an existing
    ''' settlement.
    ''' </summary>
    Public Sub inicio()
        Try
            cboMarcas.DataSource = Marca_BL.Lista_CB(False, False)
            ' A new settlement starts with today's dates for both ends of the period and an empty
            ' grid.
            If Idliquidacion = 0 Then
                deFechaInicio.EditValue = Now
                deFechaFin.EditValue = Now
            Else

                be = BLConsignacion.traerConsignacionPorID(Idliquidacion)

                txtNumero.EditValue = be.NUMERO
                deFechaInicio.EditValue = be.FECHA_INICIO
                deFechaFin.EditValue = be.FECHA_FINAL
                txtObs.EditValue = be.GLOSA
                Text = Text & " - Nro " & be.NUMERO

                ' The stored detail becomes TB, so Guardar and Facturar work on saved rows without
                ' a new import.
                TB = BLConsignacion.traerDetalleConsignacionPorID(Idliquidacion)
                gcVentas.DataSource = TB
                gvVentas.BestFitColumns()

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnFacturar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFacturar.ItemClick

        Try
            ' An unsaved settlement has no id to link the invoice and stock movements to.
            If Idliquidacion = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe guardar la consignación.", "", My.Resources.problema)
            Else
                Dim formResp As New Mensaje_Confirmacion
                formResp.Titulo = "Liquidación"
                formResp.Mensaje = "¿Esta seguro de facturar la Liquidación Nro " & txtNumero.EditValue & "?"
                formResp.ShowDialog()

                If formResp.Respuesta Then
                    ' A cancelled header dialog stops here, before anything is created.
                    If Not facturacion() Then
                        Exit Sub
                    End If

                    '----------------- Facturar ---------------
                    Dim be_voucher As New Voucher_BE
                    Dim be_kardex As New Kardex_BE
                    be_voucher = Nothing
                    be_kardex = Nothing
                    Dim det_flujo As List(Of Documento_Transaccion_BE.MovimientoBE) = Nothing
                    ' The voucher and kardex arguments are Nothing. The invoice itself does not
                    ' move stock, and that is done by the two calls below.
                    Dim resp As Integer = Documento_Transaccion_BL.Nuevo(BEFactura, be_voucher, be_kardex, det_flujo, Nothing, Nothing)
                    If resp > 0 Then
                        ' Stock entries for positive quantities come first, then exits for
                        ' negative quantities. Both run only when Nuevo returned a positive id.
                        movimientosAlmacen("E")
                        movimientosAlmacen("S")
                        AlertControl1.Show(Me, "Éxito", "Se generaron los documento.", "", My.Resources.accept)
                    End If


                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Posts, for each location of person 774 that has a warehouse, one kardex document in the
    ''' given direction with every row of that location. "E" takes rows with cantidad &gt; 0 and
    ''' uses document 008. "S" takes rows with cantidad &lt; 0 and uses document 007.
    ''' </summary>
    Public Sub movimientosAlmacen(ByVal entrada_salida As String)
        TBLocales = Persona_BL.traerLocales(774)
        Dim idalmacen As Integer
        Dim haberAlmacen As Boolean = False
        Dim bep As Persona_BE
        bep = Persona_BL.Obtener(774)
        '---------- 2 Movimientos de almacen . uno para tortevex y otras sucursales -------------
        For Each row As DataRow In TBLocales.Rows
            idalmacen = row("idalmacen")

            BEAlmacen = New Kardex_BE
            BEAlmacen = Nothing
            ' Locations with no warehouse are skipped.
            If idalmacen = 0 Then
                Continue For
            End If


            haberAlmacen = False
            ' Location rows are matched by their codigo against the sucursal_tortevex column of
            ' TB.
            Dim Filtro_Rip() As DataRow = TB.Select("cantidad" & IIf(entrada_salida = "E", ">", "<") & "0 and sucursal_tortevex='" & row("codigo") & "'")
            For Each row1 As DataRow In Filtro_Rip
                ' The first pass builds and saves a document with all matching rows and sets
                ' haberAlmacen. The second pass exits here, so each location and direction gets at
                ' most one document. With no matching rows, no document is saved.
                If haberAlmacen Then
                    haberAlmacen = False
                    Exit For
                End If
                BEAlmacen = New Kardex_BE
                BEAlmacen.IdKardex = 0

                BEAlmacen.Idliqconripley = Idliquidacion
                BEAlmacen.IdAlmacen = idalmacen
                BEAlmacen.Numero_Documento = 0
                BEAlmacen.Numero_Serie = 0
                BEAlmacen.IdAuditoria = 0
                BEAlmacen.Codigo_Documento = IIf(entrada_salida = "E", "008", "007")
                BEAlmacen.Fecha = Now
                BEAlmacen.Tipo_Cambio_Almacen = 0
                BEAlmacen.Tipo_Persona = 2
                BEAlmacen.IdPersona = bep.IdPersona
                BEAlmacen.Nombre = bep.Persona
                BEAlmacen.Glosa = ""
                ' The third argument is the opposite letter of entrada_salida: the E pass looks it
                ' up with "S" and the S pass with "E".
                BEAlmacen.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", IIf(entrada_salida = "E", "S", "E"))
                BEAlmacen.Direccion_entrega = ""
                BEAlmacen.Codigo_Moneda = "01"
                BEAlmacen.Idobra = 0
                BEAlmacen.Idsucursal_referencia = 0
                BEAlmacen.Codigo_Transportista = 0
                BEAlmacen.Modo_impresion = 1

                BEAlmacen.Idpersona_referencia = 0
                BEAlmacen.Codigo_Documento_Factura = ""
                BEAlmacen.Numero_Documento_Factura = ""
                Dim i As Integer = 0

                Dim detallesK As New List(Of Kardex_BE.DetalleBE)
                Dim filtro() As DataRow = TB.Select("cantidad" & IIf(entrada_salida = "E", ">", "<") & "0 and sucursal_tortevex='" & row("codigo") & "'")

                For Each row2 As DataRow In filtro

                    Dim detalle As New Kardex_BE.DetalleBE
                    i = i + 1
                    Dim cantidad As Decimal = Nothing
                    Dim precio As Decimal
                    cantidad = CDec(row2("cantidad"))
                    detalle.Secuencia = i
                    detalle.Codigo_Producto = CStr(row2("codigo_producto"))
                    detalle.Codigo_producto_conversion = ""
                    ' Quantities are stored as positive numbers in both passes. In the S pass, a
                    ' cantidad of -3 becomes 3, and the direction comes from the document and
                    ' movement codes.
                    cantidad = IIf(entrada_salida = "E", cantidad, cantidad * -1)
                    detalle.Cantidad = Format(cantidad, "n4")

                    precio = 0
                    detalle.Precio_Unitario = precio
                    detalle.Valor_manual = "N"


                    Select Case "01"
                        Case "01"
                            detalle.Costo_Movimiento = 0
                            detalle.Costo_MovimientoD = 0

                        Case "02"
                            detalle.Costo_Movimiento = 0
                            detalle.Costo_MovimientoD = 0

                    End Select

                    detalle.Codigo_UniMed = "01"
                    detalle.Precio_venta = 0
                    detalle.Idmaquinaria = 0
                    detalle.IdOrden = 0
                    detalle.Glosa_detalle = ""
                    detalle.Partida = ""
                    detalle.Cantidad_Atendida_Orden_Compra = 0
                    detalle.IdRequerimiento = 0
                    detalle.Cantidad_Atendida_Requerimiento = 0
                    detallesK.Add(detalle)

                Next


                BEAlmacen.Detalles = detallesK
                'por cada movimiento hacer un inventario
                If Not IsNothing(BEAlmacen) Then
                    Kardex_BL.Nuevo(BEAlmacen, Nothing, Nothing, Nothing, Nothing)
                    haberAlmacen = True
                End If
            Next

        Next
    End Sub
    ''' <summary>
    ''' Returns whether the document header dialog was confirmed.
    ''' </summary>
    Public Function facturacion() As Boolean


        ' Document code 001 is preset on the header dialog before it is shown.
        Dim cabecera As New CabeceraDocumento
        cabecera.Codigo_documento = "001"


        cabecera.ShowDialog()

        ' Only a confirmed dialog (Tag 1) fills BEFactura. Otherwise BEFactura keeps whatever it
        ' held before, and the caller stops on the False result.
        If cabecera.Tag = 1 Then

            '''''''''' guardar data cabecera
            Dim numero_serie As Integer
            Dim numero_documento As Integer
            Dim codigo_documento As String
            Dim fecha_vencimiento As Date
            Dim codigo_forpag As String
            Dim codigo_moneda As String
            Dim glosa As String
            Dim idpersona As Integer
            Dim razon_social As String
            Dim direccion As String
            Dim identidad As String
            Dim telefono As String
            Dim Tc As Decimal
            Dim fecha_emision As Date = cabecera.Fecha_emision

            ' The tax rate is read for the year and month of the emission date, not of the
            ' settlement period.
            igv = Parametro_BL.Obtener_Variable(fecha_emision.Year, fecha_emision.Month, "tasa_igv")

            Dim im As Decimal
            For Each row As DataRow In TB.Rows
                im = im + CDec(row("valor_venta"))
            Next

            ' The subtotal is the sum of valor_venta over all rows, negative ones included. For
            ' example, a subtotal of 1000 at a rate of 18 gives tax 180 and a total of 1180.
            Dim importe_subtotal As Decimal = im
            Dim importe_igv As Decimal = importe_subtotal * (igv / 100)
            Dim importe_total As Decimal = importe_subtotal + importe_igv

            Dim idalmacen As Integer = cabecera.Idalmacen
            idpersona = cabecera.Idpersona

            Tc = cabecera.Tc
            numero_serie = cabecera.Numero_serie
            numero_documento = cabecera.Numero_documento
            codigo_documento = cabecera.Codigo_documento
            fecha_vencimiento = cabecera.Fecha_vencimiento
            codigo_forpag = cabecera.Codigo_forpag
            codigo_moneda = cabecera.Codigo_moneda
            glosa = cabecera.Glosa
            idpersona = cabecera.Idpersona
            razon_social = cabecera.Nombre
            direccion = cabecera.Direccion
            identidad = cabecera.Numero_identidad
            telefono = cabecera.Telefono


            ' Links the invoice to the saved settlement id.
            BEFactura.Idliqconripley = Idliquidacion
            BEFactura.IdVoucher = 0
            BEFactura.Codigo_Documento = codigo_documento

            BEFactura.Numero_Serie = numero_serie
            BEFactura.Numero_Establecimiento = 0
            BEFactura.Numero_Punto_Emision = 0
            BEFactura.Autorizacion = ""
            BEFactura.Numero_Documento = numero_documento

            BEFactura.Fecha_Documento = fecha_emision

            BEFactura.Tipo_Persona = 1
            BEFactura.IdPersona = idpersona

            BEFactura.Fecha_Vencimiento = fecha_vencimiento
            BEFactura.Fecha_Entrega = fecha_vencimiento
            BEFactura.Codigo_ForPag = codigo_forpag
            BEFactura.Codigo_Moneda = codigo_moneda
            BEFactura.Glosa = txtObs.EditValue
            BEFactura.Importe_Descuento = 0
            BEFactura.FlagVentaInafecta = "N"
            BEFactura.FlagTransferenciaGratuita = "N"
            BEFactura.Flag_Precio_Imponible = "S"

            BEFactura.IdProyecto = 0


            BEFactura.Tipo_Cambio = Tc

            BEFactura.Porc_Impuesto = igv
            BEFactura.Importe_SubTotal = importe_subtotal
            BEFactura.Importe_Inafecto = 0
            BEFactura.Importe_IGV = importe_igv
            BEFactura.Importe_Total = importe_total
            BEFactura.Flag_Venta_Personal = "N"
            BEFactura.Flag_Pos = "N"

            BEFactura.Flag_Pos_Manual = "N"
            BEFactura.Codigo_Documento_Pos = ""
            BEFactura.Nombre = razon_social
            BEFactura.Identidad = identidad
            BEFactura.Telefono = telefono
            BEFactura.Correo_Electronico = ""
            BEFactura.Direccion = direccion
            BEFactura.Direccion_Entrega = ""

            ' The invoice does not affect inventory. Stock is moved separately by
            ' movimientosAlmacen.
            BEFactura.Flag_Afecta_Inventario = "N"
            BEFactura.IdAlmacen = 0
            BEFactura.Flag_IGV_Diferido = "N"

            BEFactura.Documento_Referencia = ""
            BEFactura.IdTransaccion_Origen = 0

            ''''''''''' DETALLE


            Dim TBQRY_PRODUCTO As New DataTable
            TBQRY_PRODUCTO.Columns.Add("codigo_producto", GetType(String))
            TBQRY_PRODUCTO.Columns.Add("precio_unitario", GetType(Decimal))
            TBQRY_PRODUCTO.Columns.Add("importe", GetType(Decimal))
            TBQRY_PRODUCTO.Columns.Add("cantidad", GetType(Integer))
            TBQRY_PRODUCTO.AcceptChanges()

            Dim rown As DataRow = Nothing


            For Each row As DataRow In TB.Rows

                Dim c As Integer = TBQRY_PRODUCTO.Compute("count(cantidad)", "codigo_producto='" & row("codigo_producto") & "'")
                If c > 0 Then
                    Continue For
                End If

                rown = TBQRY_PRODUCTO.NewRow
                rown("cantidad") = TB.Compute("sum(cantidad)", "codigo_producto='" & row("codigo_producto") & "'")
                rown("importe") = TB.Compute("sum(valor_venta)", "codigo_producto='" & row("codigo_producto") & "'")

                rown("codigo_producto") = row("codigo_producto")

                TBQRY_PRODUCTO.Rows.Add(rown)

            Next

            Dim secuencia As Integer = 0
            Dim Detalles As New List(Of Documento_Transaccion_BE.DetalleBE)
            Dim det_d As New Documento_Transaccion_BE.DetalleBE
            Dim agrego As Boolean = False

            Dim precio_unitario_calc As Decimal
            Dim cantidad As Decimal

            ' One invoice line is written per TB row, with no grouping by product, so the line
            ' count equals the row count.
            For Each row2 As DataRow In TB.Rows


                precio_unitario_calc = CDec(row2("valor_venta"))


                ' The fractional quantity kept in TB is used as is, so the invoice line matches
                ' the grid and the stock movement.
                cantidad = CDec(row2("cantidad"))
                Dim det As New Documento_Transaccion_BE.DetalleBE
                secuencia = secuencia + 1

                det.Secuencia = secuencia
                det.Codigo_Producto = Trim(CStr(row2("codigo_producto")))

                det.Cantidad = cantidad
                ' The unit price is derived from the line total, for example valor_venta 90 with
                ' cantidad 3 gives 30. A cantidad of 0 gives a unit price of 0.
                det.Precio_Unitario = If(cantidad = 0, 0D, precio_unitario_calc / cantidad)

                det.Porc_Descuento = 0
                det.Codigo_UniMed = "01"
                det.Flag_Inafecto = "N"


                det.Anio_Afiliado = 0

                det.Mes_Afiliado = 0
                det.Placa_Afiliado = ""
                det.Cuenta = ""
                det.Partida = ""
                det.Codigo_Concepto = 0
                det.Cantidad_Regalo = 0
                det.Cantidad_Reporte = cantidad
                det.Precio_Publico = det.Precio_Unitario
                det.Precio_Bruto = det.Precio_Unitario

                det.IdAlmacen = idalmacen
                det.Porc_Impuesto = igv

                ' Line amounts follow the header formula per row. For example, valor_venta 100 at
                ' 18 gives tax 18 and a total of 118.
                det.Importe_SubTotal = precio_unitario_calc
                det.Descuento = 0
                det.Importe_Impuesto = precio_unitario_calc * (igv / 100)
                det.Importe_Total = precio_unitario_calc + det.Importe_Impuesto
                det.Glosa = ""
                Detalles.Add(det)
            Next
            BEFactura.Detalles = Detalles

        End If
        ' True only when the header dialog was confirmed.
        Return cabecera.Tag = 1
    End Function
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Try
            ' validar returns True when input is invalid, so True stops the save.
            If validar() = True Then
                Exit Sub
            End If
            guardar()
            ' Only a settlement without an id is inserted. The id returned is kept so that
            ' Facturar is allowed afterwards.
            If _idliquidacion = 0 Then
                'ALTA
                _idliquidacion = BLConsignacion.nuevo(be)
                If _idliquidacion > 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se guadaron los datos con exito.", "", My.Resources.accept)
                    Text = Text & " - Nro " & txtNumero.EditValue
                End If
            Else
                'MODIFICAR
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub ConsignacionesTortevexEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Function validar() As Boolean
        ' Val reads leading digits, so an empty or non-numeric number gives 0 and is rejected.
        If Val(txtNumero.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el numero de Consignación", "", My.Resources.problema)
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Copies the form header and every TB row into be, mapping each row's location code to a local
    ''' id through the locations of person 774. TB must have every column read here, whether it came
    ''' from the import plus lookup or from the stored detail.
    ''' </summary>
    Public Sub guardar()
        be.FECHA_INICIO = deFechaInicio.EditValue
        be.FECHA_FINAL = deFechaFin.EditValue
        be.GLOSA = txtObs.EditValue
        be.NUMERO = txtNumero.EditValue
        TBLocales = Persona_BL.traerLocales(774)
        Dim det As ConsignacionTortevex_BE.DetalleBE
        Dim Detalles As New List(Of ConsignacionTortevex_BE.DetalleBE)
        For Each row As DataRow In TB.Rows
            Dim idlocal As Integer = 0
            det = New ConsignacionTortevex_BE.DetalleBE
            det.FECHA = row("fecha")
            det.SUCURSAL_TORTEVEX = row("sucursal_tortevex")
            det.SKU = row("sku")
            det.DESCRIPCION_TORTEVEX = row("descripcion_tortevex")
            det.CANTIDAD = row("cantidad")
            det.VENTA_TORTEVEX = row("venta_tortevex")
            det.DSCTO_ITEM_TORTEVEX = row("dscto_item_tortevex")
            det.DSCTO_TICKET_TORTEVEX = row("dscto_ticket_tortevex")
            det.DSCTO_TOTAL_TORTEVEX = row("dscto_total_tortevex")
            det.VALOR_VENTA = row("valor_venta")
            det.MARKUP = row("markup")
            det.TIPODOC_TORTEVEX = row("tipodoc_tortevex")
            det.CAJA_TORTEVEX = row("caja_tortevex")
            det.TICKET_TORTEVEX = row("ticket_tortevex")
            det.CODIGO_PRODUCTO = row("codigo_producto")
            det.VENDEDOR_TORTEVEX = row("vendedor_tortevex")
            Dim f_filtrolocal As DataRow()
            ' If several locations share the code, the last match wins. If none match, idlocal
            ' stays 0, because it is initialized on every row.
            f_filtrolocal = TBLocales.Select("codigo='" & row("sucursal_tortevex") & "'")
            For Each f_row As DataRow In f_filtrolocal
                idlocal = f_row("idlocal")
            Next

            det.Idlocal = idlocal
            det.CODIGO_MARCA = row("codigo_marca")
            Detalles.Add(det)
        Next
        be.Detalles = Detalles
    End Sub

    Private Sub btnExpotar2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpotar2.ItemClick
        Exportar()
    End Sub
    Public Sub Exportar()
        ' The name is the path of a new temporary file with a suffix appended, so the export goes
        ' to a separate file beside it.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName & "_Documento.xls"
        gvVentas.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the application associated with .xls.
        Process.Start(Archivo)
    End Sub

    ''' <summary>
    ''' Worker events split the lookup: DoWork does the data work off the UI thread, and
    ''' RunWorkerCompleted updates the form.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        buscarCodigo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        buscarCodigo_fin()
    End Sub
End Class
