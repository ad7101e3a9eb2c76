' Builds dispatch guides (document code "005") from customer orders picked on this form, and can
' record a matching warehouse entry for transfers. A background worker loads pending orders into
' TB for gcPrincipal, and clicking an order loads its lines into TBDet through a second worker.
' generarGuias keeps the lines with a positive atender_ahora, checks stock when configured to,
' fills the shared BEGuia header from the form controls, and saves one guide per batch of lines.
' When the movement is a transfer, movimientoInverso builds BEMovInverso from each batch. The form
' fields TB, TBDet, msg_error, BEGuia and BEMovInverso carry data between workers and handlers, so
' each worker's start method must finish before its end method reads those fields.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports Utilitarios
Imports Reportes.Win


Partial Public Class GuiasPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub generarGuias()
        Try
            BEGuia = New Kardex_BE
            Dim Tabla As New DataTable
            Dim BEPersona As New Persona_BE
            Dim resultado As Integer
            Dim BLDespachos As New Despachos_BL
            Dim BESerie As New Documento_Serie_BE

            ' Clone copies only TBDet's schema, and ImportRow then adds just the lines the user
            ' chose to ship now. TB is reassigned rather than changed, so the table already bound
            ' to gcPrincipal is left as it was.
            TB = New DataTable
            TB = TBDet.Clone
            ' Every line starts at 0 in verDetalleInicio, so a line the user never edited is left
            ' out of the guides.
            For Each Fila As DataRow In TBDet.Select("atender_ahora>0")
                TB.ImportRow(Fila)
            Next
            TB.AcceptChanges()

            ' The check runs only when the setting is exactly "N". A missing setting skips it, so
            ' shipping can then exceed stock.
            If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                ' Stock is checked for every row shipped now. It compares the row's
                ' atender_ahora column, the quantity shipped now. The first shortfall stops the
                ' whole run before any guide is written.
                For Each fi As DataRow In TB.Rows
                    ' Stock is read for the warehouse in cbAlmacen, which verDetalle set from the
                    ' selected order.
                    Dim stock As Decimal = Kardex_BL.buscarStock(fi("codigo_producto"), cbAlmacen.EditValue)
                    If (stock < fi("atender_ahora")) Then
                        AlertControl1.Show(Me, "Denegado", "La cantidad del código: " & fi("codigo_producto") & " supero el stock disponible en el almacén.", "", My.Resources.problema)
                        Return
                    Else
                        stock = 0
                    End If
                Next
            End If

            ' The person is read from busAuxiliar's code, and the form assumes busAuxiliar.Tabla
            ' has at least one row for the name below.
            BEPersona = Persona_BL.Obtener(busAuxiliar.Codigo)

            BEGuia.IdPersona = busAuxiliar.Codigo
            BEGuia.Direccion_entrega = BEPersona.Direccion_entrega
            BEGuia.Nombre = busAuxiliar.Tabla.Rows(0)("persona")
            BEGuia.Codigo_Moneda = "01"
            BEGuia.Codigo_Estado = "09"

            ' The delivery address comes from the first row of the branch table when a branch is
            ' chosen. Otherwise it comes from the text box.
            If cboSucursal.Codigo <> Nothing Then
                BEGuia.Direccion_entrega = IIf(IsDBNull(cboSucursal.Tabla.Rows(0)("direccion_almacen")), "", cboSucursal.Tabla.Rows(0)("direccion_almacen"))
            Else
                BEGuia.Direccion_entrega = txtDireccionEntrega.EditValue
            End If

            BEGuia.idempresa = cboEmpresas.EditValue
            BEGuia.Codigo_Documento = "005"
            ' The series record gives NumeroItems, the most lines one guide may hold, and the
            ' batching loop below uses it.
            BESerie = Documento_Serie_BL.traerSerie("005", cboSeries.EditValue, 0)
            BEGuia.Numero_Serie = cboSeries.EditValue
            BEGuia.Numero_Documento = txtNumero_documento.EditValue
            BEGuia.IdMovimiento = busMovimiento.Codigo

            BEGuia.Tipo_Persona = rgTPersona.EditValue
            BEGuia.Flag_consignacion = "N"
            BEGuia.IdAlmacen = cbAlmacen.EditValue
            BEGuia.Fecha = deFechaEmision.EditValue
            BEGuia.Fecha_traslado = deFechaTraslado.EditValue
            ' Val returns 0 for an empty or non-numeric transporter code, so the header then gets
            ' 0 and no error is raised.
            BEGuia.Idtransaccion = Val(busTransportista.Codigo)
            BEGuia.Codigo_Transportista = Val(busTransportista.Codigo)
            BEGuia.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BEGuia.idlocal = cboEstablecimientos.Codigo
            BEGuia.Idsucursal_referencia = Val(cboSucursal.Codigo)
            If cboSucursal.Codigo <> Nothing Then
                ' A branch with a null emission point gets 0. With no branch chosen, the header
                ' keeps the default value of the new Kardex_BE.
                BEGuia.Codigo_punto_emision = IIf(IsDBNull(cboSucursal.Tabla.Rows(0)("codigo_punto_emision")), 0, cboSucursal.Tabla.Rows(0)("codigo_punto_emision"))
            End If
            BEGuia.Glosa = txtObs.EditValue
            BEGuia.Modo_impresion = Val(rgImpresion.EditValue)
            BEGuia.Idalmacen_destino = cboAlmacenDestino.Codigo

            Dim DetalleRequerimiento As Kardex_BE.DetalleBE
            Dim i As Integer = 0
            Dim Detalles As New List(Of Kardex_BE.DetalleBE)
            Dim contador As Integer = 0
            ' Lines are split into guides of NumeroItems each. With NumeroItems = 10 and 23 lines,
            ' three guides are saved with 10, 10 and 3 lines, numbered N, N+1 and N+2. If
            ' NumeroItems is 0, i never resets mid-run, so every line goes into one guide on the
            ' last row.
            For Each fila As DataRow In TB.Rows
                contador = contador + 1
                DetalleRequerimiento = New Kardex_BE.DetalleBE
                i = i + 1
                DetalleRequerimiento.Secuencia = i
                DetalleRequerimiento.Codigo_Producto = fila("codigo_producto")
                DetalleRequerimiento.Cantidad = fila("atender_ahora")
                DetalleRequerimiento.Porc_descuento = 0
                DetalleRequerimiento.Costo_Movimiento = 0
                ' A null unit code falls back to "01", and the value is trimmed because the column
                ' may be padded.
                DetalleRequerimiento.Codigo_UniMed = Trim(IIf(IsDBNull(fila("codigo_unimed")), "01", fila("codigo_unimed")))
                DetalleRequerimiento.Partida = ""
                DetalleRequerimiento.IdOrden = 0
                DetalleRequerimiento.Cantidad_Atendida_Orden_Compra = 0
                DetalleRequerimiento.IdRequerimiento = 0
                DetalleRequerimiento.Cantidad_Atendida_Requerimiento = 0

                DetalleRequerimiento.idpedido = fila("idpedido")
                Detalles.Add(DetalleRequerimiento)

                ' contador counts every row and i counts the current batch only. The second test
                ' flushes the final partial batch.
                If i = BESerie.NumeroItems Or contador = TB.Rows.Count Then
                    BEGuia.Detalles = Detalles
                    ' The transfer flag is read from the chosen movement's first row, and null
                    ' counts as not a transfer. The inverse entry is rebuilt from the current
                    ' batch only.
                    If IIf(IsDBNull(busMovimiento.Tabla.Rows(0)("flag_transferencia")), "", busMovimiento.Tabla.Rows(0)("flag_transferencia")) = "S" Then
                        movimientoInverso()
                    End If
                    ' resultado keeps only the value from the last save, so the success message
                    ' below depends on that last batch.
                    resultado = Kardex_BL.Nuevo(BEGuia, BEMovInverso, Nothing, Nothing, Nothing)
                    ' The next batch takes the following correlative, so consecutive guides get
                    ' consecutive numbers from the one entered on the form.
                    BEGuia.Numero_Documento = BEGuia.Numero_Documento + 1
                    i = 0
                    Detalles = New List(Of Kardex_BE.DetalleBE)
                End If

            Next

            ' If no line had a positive quantity, the loop never saves and resultado stays 0, so
            ' this message is shown.
            If resultado > 0 Then
                Dim mc As New Mensaje_Confirmacion
                mc.Titulo = "Guías Automaticas"
                mc.Mensaje = "Se crearon las guías con éxito, ¿Desea ver los documentos?"
                mc.ShowDialog()

                ' The guide list opens filtered to the source warehouse and to the emission date
                ' as both start and end.
                If mc.Respuesta = True Then
                    Dim frm As New GuiaRemision
                    frm.idalmacen2 = cbAlmacen.EditValue
                    frm.Fecha_inicio = deFechaEmision.EditValue
                    frm.Fecha_fin = deFechaEmision.EditValue
                    frm.MdiParent = Me.MdiParent
                    frm.Show()
                End If
                Me.Close()
            Else
                AlertControl1.Show(Me, "Denegado", "Todos los códigos tienen un N° Guía asociado.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub cboSeries_EditValueChanged(sender As Object, e As EventArgs)
        ' The next number is the highest saved number for this series plus one.
        txtNumero_documento.EditValue = Kardex_BL.maximoNroDocumento("005", cboSeries.EditValue, 0) + 1
    End Sub
    ''' <summary>
    ''' Choosing a branch copies its description, address and warehouse from the first row of its
    ''' table. Clearing it only empties the destination warehouse.
    ''' </summary>
    Private Sub cboSucursal_Actualizado(Valor As String)
        If cboSucursal.Codigo <> Nothing Then
            txtObs.EditValue = cboSucursal.Descripcion
            txtDireccionEntrega.EditValue = cboSucursal.Tabla.Rows(0)("direccion_almacen")
            cboAlmacenDestino.Codigo = cboSucursal.Tabla.Rows(0)("idalmacen")

        Else
            cboAlmacenDestino.Limpiar()
        End If
    End Sub
    ''' <summary>
    ''' Builds an entry document (code "007") in the destination warehouse that mirrors the lines of
    ''' the current guide batch. BEGuia.Detalles must be set before this runs.
    ''' </summary>
    Public Sub movimientoInverso()
        Dim bemovimiento As New Documento_BE
        BEMovInverso = New Kardex_BE
        BEMovInverso.IdAlmacen = cboAlmacenDestino.Codigo
        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0
        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = deFechaEmision.EditValue
        BEMovInverso.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BEMovInverso.Tipo_Persona = rgTPersona.EditValue
        BEMovInverso.IdPersona = busAuxiliar.Codigo
        BEMovInverso.Nombre = busAuxiliar.Tabla.Rows(0)("persona")
        BEMovInverso.Glosa = "INGRESO AUTOMATICO | ALM. : " + cbAlmacen.Text
        ' The movement type of the entry comes from the idmovimiento_inverso column of the chosen
        ' movement's configuration.
        BEMovInverso.IdMovimiento = busMovimiento.Tabla.Rows(0)("idmovimiento_inverso")
        BEMovInverso.Direccion_entrega = txtDireccionEntrega.EditValue
        BEMovInverso.Codigo_Moneda = "01"
        BEMovInverso.Codigo_Documento_Factura = ""
        BEMovInverso.Numero_Documento_Factura = ""
        BEMovInverso.Codigo_Transportista = 0
        ' The transfer date is the current time, not the date entered on the form.
        BEMovInverso.Fecha_traslado = Now()
        ' The origin warehouse links the entry back to the warehouse the guide ships from.
        BEMovInverso.idalmacen_origen = cbAlmacen.EditValue

        Dim i As Integer = 0

        Dim DetalleKardex As New Kardex_BE.DetalleBE
        Dim DetalleKardexInverso As Kardex_BE.DetalleBE
        Dim DetallesInversos As New List(Of Kardex_BE.DetalleBE)

        Dim CantidadNueva As Decimal

        For Each DetalleKardex In BEGuia.Detalles
            DetalleKardexInverso = New Kardex_BE.DetalleBE
            i = i + 1
            CantidadNueva = Nothing
            CantidadNueva = DetalleKardex.Cantidad
            DetalleKardexInverso.Secuencia = i
            DetalleKardexInverso.Codigo_Producto = DetalleKardex.Codigo_Producto
            ' Formatting with "n4" rounds to four decimals before the value is converted back, so
            ' 1.23456 becomes 1.2346.
            DetalleKardexInverso.Cantidad = Format(CantidadNueva, "n4")
            DetalleKardexInverso.Precio_Unitario = DetalleKardex.Precio_Unitario
            DetalleKardexInverso.Valor_manual = "N"
            DetalleKardexInverso.Costo_Movimiento = 0
            DetalleKardexInverso.Costo_MovimientoD = 0
            DetalleKardexInverso.Codigo_UniMed = DetalleKardex.Codigo_UniMed
            DetalleKardexInverso.Precio_venta = 0
            DetalleKardexInverso.Idmaquinaria = 0
            DetalleKardexInverso.IdOrden = 0
            DetalleKardexInverso.Partida = ""
            DetalleKardexInverso.Cantidad_Atendida_Orden_Compra = 0
            DetalleKardexInverso.IdRequerimiento = 0
            DetalleKardexInverso.Cantidad_Atendida_Requerimiento = 0
            DetallesInversos.Add(DetalleKardexInverso)
        Next
        BEMovInverso.Detalles = DetallesInversos
    End Sub
    Private Sub cboEstablecimientos_Actualizado(Valor As String)
        If cboEstablecimientos.Codigo <> Nothing Then
            txtDireccionEntrega.EditValue = cboEstablecimientos.Tabla.Rows(0)("direccion")
        End If
    End Sub
    Private Sub rgTPersona_EditValueChanged(sender As Object, e As EventArgs)
        ' The filter limits the auxiliary lookup to people of the chosen type, for example
        ' "a.tipo_persona=1".
        busAuxiliar.Filtro = "a.tipo_persona=" & rgTPersona.EditValue
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        btnGenerar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' If the worker is already busy, no new load starts. The controls stay disabled until the
        ' running load completes and actualizar_fin re-enables them.
        If hiloDatos.IsBusy = True Then
        Else
            hiloDatos.RunWorkerAsync()
        End If
    End Sub


    Public Sub actualizar_inicio()
        Try
            ' Loads orders in states '25' or '37'. When a client is chosen, the list is narrowed
            ' to that person id.
            TB = BL.traerPedidos(Nothing, Nothing, " a.codigo_estado in ('25','37')  " & IIf(busCliente2.Codigo = Nothing, "", " and a.idpersona=" & Val(busCliente2.Codigo)))

        Catch ex As Exception
            ' This runs on the worker thread, so the error is stored and shown later by
            ' actualizar_fin on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()

        btnGenerar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' The stored error is cleared after it is shown, so the next load starts with no message.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    ''' <summary>
    ''' Sets up the form from the chosen movement's first row. Null flags count as "N", so each
    ''' optional section stays disabled or hidden unless its flag is "S".
    ''' </summary>
    Public Sub configuraMovimiento()
        If Val(busMovimiento.Codigo) > 0 Then
            If busMovimiento.Tabla.Rows.Count > 0 Then
                TBconfigMov = busMovimiento.Tabla

                If IIf(IsDBNull(TBconfigMov.Rows(0)("flag_sucursal")), "N", TBconfigMov.Rows(0)("flag_sucursal")) = "S" Then
                    lblSucursal.Enabled = True
                    cboSucursal.Enabled = True
                Else
                    lblSucursal.Enabled = False
                    cboSucursal.Enabled = False
                End If

                If IIf(IsDBNull(TBconfigMov.Rows(0)("flag_auxiliar")), "N", TBconfigMov.Rows(0)("flag_auxiliar")) = "S" Then
                    lblRazonSocial.Visible = True
                    busAuxiliar.Visible = True
                    rgTPersona.Visible = True
                    If IsNumeric(TBconfigMov.Rows(0)("tipo_persona")) Then
                        rgTPersona.EditValue = TBconfigMov.Rows(0)("tipo_persona")
                        ' Person type 1 selects the first option of the radio group, and any other
                        ' numeric type selects the second.
                        If rgTPersona.EditValue = 1 Then
                            rgTPersona.SelectedIndex = 0
                        Else
                            rgTPersona.SelectedIndex = 1
                        End If
                        busAuxiliar.Filtro = "a.tipo_persona=" & rgTPersona.EditValue
                    End If
                End If

                If IIf(IsDBNull(TBconfigMov.Rows(0)("flag_establecimiento")), "N", TBconfigMov.Rows(0)("flag_establecimiento")) = "S" Then
                    lblEstablecimientos.Enabled = True
                    cboEstablecimientos.Enabled = True
                Else
                    lblEstablecimientos.Enabled = False
                    cboEstablecimientos.Enabled = False
                End If

            End If

        End If
    End Sub
    Private Sub busMovimiento_Actualizado(Valor As String) Handles busMovimiento.Actualizado
        configuraMovimiento()
    End Sub
    Public Sub buscaCorrelativo()
        TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("005", cboSeries.EditValue, cboEmpresas.EditValue)
        ' When no correlative exists for this series and company, the number is set to 0 and the
        ' series list is emptied.
        If TBDocumento.Rows.Count > 0 Then
            txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1

        Else
            txtNumero_documento.EditValue = 0
            cboSeries.Properties.DataSource = Nothing
        End If
    End Sub
    Private Sub cboSeries_DockChanged(sender As Object, e As EventArgs)
        buscaCorrelativo()
    End Sub

    Private Sub btnGenerar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerar.ItemClick
        ' Guides are generated only when validar returns False, meaning no validation problem was
        ' found.
        If validar() Then
            Return
        Else
            generarGuias()
        End If
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub


    Private Sub gcPrincipal_Click_1(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        verDetalle()
    End Sub
    Public Sub verDetalle()

        ' If no order row has focus, nothing is loaded.
        If gvPrincipal.GetFocusedRowCellValue("idpedido") = Nothing Then
            Return
        End If

        btnGenerar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' The warehouse is taken from the order before its lines load, so the stock check and the
        ' guides use that warehouse.
        cbAlmacen.EditValue = gvPrincipal.GetFocusedRowCellValue("idalmacen")
        gcPrincipal.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Public Sub verDetalleInicio()

        Try
            TBDet = BL.traerDetallePorId(gvPrincipal.GetFocusedRowCellValue("idpedido"))
            ' The added atender_ahora column holds the quantity to ship now. It starts at 0 for
            ' every line, and AcceptChanges marks the lines as unchanged.
            TBDet.Columns.Add("atender_ahora", GetType(System.Decimal))


            For Each ri As DataRow In TBDet.Rows
                ri("atender_ahora") = 0

            Next
            TBDet.AcceptChanges()

        Catch ex As Exception
            msg_error = ex.Message
        End Try


    End Sub
    Public Sub verdetalleFin()

        btnGenerar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True
        ' On success, the detail grid is bound to the freshly loaded lines, which the user then
        ' edits before generating.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

End Class
