' Turns the form's reviewed dispatch-guide lines into a sales document and saves it, either as a
' new record or as an update of the one being edited. Grabar_FAC checks the header, the accounting
' period, the detail lines and the uniqueness of the number, and asks for confirmation. Only then
' does it call Grabar_Venta, which fills the shared entity BE from the controls. Grabar_Venta in
' turn fills BE_Kardex through Grabar_Kardex_FAC and BEmovimiento through movimientoDocumentoFAC.
' These entities must be complete before Documento_Transaccion_BL.Nuevo or Actualiza is called.
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports System.Configuration
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Grabar_FAC()
        Dim _Id_Registro As Integer
        Dim IdExistente As Integer
        Dim IdNuevo As Integer

        Try
            txtObs.Focus()
            ' Moving focus first makes any editor still being typed in commit its value before the
            ' header is validated and read.
            If Validar_Cabecera() = False Then Exit Sub
            Dim FechaM As Date = deFechaEmision.EditValue
            ' The closed-period lookup uses the year and month of the emission date against the
            ' sales-book code from configuration; a result of "S" blocks saving.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(FechaM.Year, CDate(deFechaEmision.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_venta")) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If

            If TB_DTPedGR.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar el Doc. Venta", "error", My.Resources.problema)
                Exit Sub
            Else
                ' Every guide line needs a non-zero quantity and unit price, and the first failing
                ' line stops the save.
                For Each DRDTped As DataRow In TB_DTPedGR.Rows
                    If DRDTped!cantidad = 0 Then
                        AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                        Exit Sub
                    End If
                    If DRDTped!precio_unitario = 0 Then
                        AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                        Exit Sub
                    End If
                Next
            End If

            IdExistente = Documento_Transaccion_BL.Obener_Id_Transaccion(Me.busDocumento.Codigo, Me.cbSerie.EditValue, Me.txtNumero.EditValue)
            ' A new document (id 0) is rejected if the series and number already exist at all. An
            ' edited one is rejected only if they belong to another record. For example, editing
            ' id 57 passes when the lookup returns 57 and is rejected when it returns 60.
            If IdExistente > 0 Then
                If Me._Id_Registro_FAC = 0 Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    Me.txtNumero.Focus()
                    Exit Sub
                Else
                    If Me._Id_Registro_FAC <> IdExistente Then
                        AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                        Me.txtNumero.Focus()
                        Exit Sub
                    End If
                End If
            End If

            Using MMensajes As New Mensaje_Confirmacion
            MMensajes.Titulo = "Doc. Venta"
            MMensajes.Mensaje = "¿Desea Grabar el Doc. Venta?"
            MMensajes.ShowDialog()
            ' Tag "1" together with Respuesta True is the only path that builds and saves
            ' anything; any other dialog outcome leaves the database untouched.
            If MMensajes.Tag = "1" Then

                If MMensajes.Respuesta = True Then

                    ' BE, BE_Kardex and BEmovimiento must all be filled here before the
                    ' electronic-invoice check and the save, because those steps read them.
                    Grabar_Venta()

                    Dim EsDocFacturaElectronica As String = General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
                    ' Records, under the EsDocFactElect key, whether the chosen document code uses
                    ' electronic invoicing.
                    ConfigurationManager.AppSettings.Set("EsDocFactElect", EsDocFacturaElectronica)

                    If Me._Id_Registro_FAC = 0 Then
                        ' New documents are marked as sale type "C", and their channel is taken
                        ' from the first row of the selected customer's data.
                        BE.TipoVenta = "C"
                        Me.BE.idcanal = Me.busCliente.Tabla.Rows(0)("idcanal")
                        IdNuevo = Documento_Transaccion_BL.Nuevo(BE)
                        If IdNuevo > 0 Then
                            ' The guides' lines invoiced now leave their remaining quantity.
                            Kardex_BL.facturarGuias(BE, IdNuevo)
                            AlertControl1.Show(Me, "Nuevo Doc. Venta", "Se grabo el Doc. Venta", "Ok", My.Resources.ok)
                            ' After a successful insert, the new id is stored in lstDocumento.
                            ' _Id_Registro_FAC is then reset to 0, so the next save on this form
                            ' creates another document instead of updating this one.
                            Me._Id_Registro_FAC = IdNuevo
                            lstDocumento.Add(Me._Id_Registro_FAC)
                            Me._Id_Registro_FAC = 0
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el Doc. Venta", "error", My.Resources.problema)
                        End If
                    Else
                        ' The kardex entity is passed only when inventory is affected. Otherwise
                        ' Nothing is passed, which matches Grabar_Kardex_FAC leaving BE_Kardex
                        ' unfilled in that case.
                        If Documento_Transaccion_BL.Actualiza(Me.BE, Me.BE_Vou, IIf(Me.chAfectaInventario.EditValue = "S", Me.BE_Kardex, Nothing), Me.BEmovimiento) Then
                            AlertControl1.Show(Me, "Doc. Venta Actualizada", "Se actualizo el Doc. Venta", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el Doc. Venta", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
            End Using

        Catch ex As Exception
            ' When a kardex id is held, its header is read first to get the audit id and document
            ' code that the annulment call needs.
            If _Id_Registro > 0 Then
                Dim BE_Kardex As New Kardex_BE
                BE_Kardex = Kardex_BL.Obtener_Cabecera(_Id_Registro)
                Kardex_BL.Anula(_Id_Registro, BE_Kardex.IdAuditoria, BE_Kardex.Codigo_Documento, 0, 0)
            End If
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub
    ''' <summary>
    ''' Copies every header value from the form into BE, then builds the kardex, movement and detail
    ''' entities in that order. BE.IdTransaccion is taken from _Id_Registro_FAC, so 0 means a new
    ''' document.
    ''' </summary>
    Sub Grabar_Venta()
        BE.IdTransaccion = _Id_Registro_FAC
        BE.IdAuditoria = 0
        BE.IdVoucher = 0
        BE.Codigo_Documento = busDocumento.Codigo
        BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0)("codigo_sunat")
        BE.Numero_Serie = Me.cbSerie.EditValue
        BE.Numero_Establecimiento = 0
        BE.Numero_Punto_Emision = 0
        BE.Autorizacion = ""
        BE.Numero_Documento = CInt(Me.txtNumero.EditValue)
        BE.Fecha_Documento = CDate(deFechaEmision.EditValue)
        BE.Tipo_Persona = 1
        BE.IdPersona = busCliente.Codigo
        BE.Fecha_Vencimiento = Me.deFechaVencimiento.EditValue
        BE.Fecha_Entrega = Me.deFechaEmision.EditValue
        BE.Codigo_ForPag = Me.cbFormaPago.EditValue
        BE.Codigo_Moneda = Me.cbMoneda.EditValue
        Dim Drmone As DataRow = TBMonedas.Select("codigo_moneda='" & Me.cbMoneda.EditValue & "'").FirstOrDefault
        ' The SUNAT currency code is only overwritten when the currency row supplies one;
        ' otherwise BE keeps its previous value.
        If Drmone!codigo_sunat <> Nothing Then BE.Codigo_Moneda_SUNAT = Drmone!codigo_sunat
        BE.Glosa = Me.txtObs.EditValue
        BE.Importe_Descuento = 0
        BE.Flag_consignacion = "N"
        BE.FlagVentaInafecta = "N"
        BE.FlagTransferenciaGratuita = "N"
        BE.IdProyecto = 0
        BE.Codigo_motivo = Me.cboMotivo.EditValue
        BE.flag_contra_guia = Me.cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA")
        ' When the selected motive row gives no sale type, type 1 is used.
        BE.idtipoventa = IIf(Me.cboMotivo.GetColumnValue("IDTIPOVENTA") = Nothing, 1, Me.cboMotivo.GetColumnValue("IDTIPOVENTA"))

        BE.Idmovimiento = Me.cbMovimiento.EditValue
        BE.idpromocion = 0
        BE.IdSucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))
        BE.Tipo_Cambio = Me.txtTipoCambio.EditValue
        ' The tax rate is fixed at 18 here and on every line, while the header amounts are parsed
        ' from the total text boxes as they are displayed.
        BE.Porc_Impuesto = 18
        BE.Importe_SubTotal = CDec(Me.txtImporteNeto.Text)
        BE.Importe_Inafecto = 0
        BE.Importe_Descuento = 0
        BE.Importe_IGV = CDec(Me.txtImporteImpuesto.Text)
        BE.Importe_Total = CDec(Me.txtImporteTotal.Text)
        BE.Flag_Venta_Personal = "N"
        BE.Flag_Pos = "N"
        BE.Flag_Pos_Manual = "N"
        BE.Codigo_Documento_Pos = ""
        BE.Nombre = busCliente.Descripcion
        BE.Identidad = busCliente.Tabla.Rows(0)("numero_identidad")
        BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0)("codigo_sunat")
        BE.Telefono = busCliente.Tabla.Rows(0)("telefono")
        BE.Correo_Electronico = busCliente.Tabla.Rows(0)("email1")
        BE.Direccion = busCliente.Tabla.Rows(0)("direccion")
        BE.Direccion_Entrega = busCliente.Tabla.Rows(0)("direccion")
        BE.RucCliente = busCliente.Tabla.Rows(0)("numero_identidad")
        BE.Flag_Precio_Imponible = Me.chIncluyeIGV.EditValue
        BE.Flag_Afecta_Inventario = Me.chAfectaInventario.EditValue
        BE.modo_impresion = 0
        ' The warehouse is stored only for inventory-affecting sales, and is 0 otherwise.
        If Me.chAfectaInventario.EditValue = "S" Then
            BE.IdAlmacen = Me.busAlmacen.EditValue
        Else
            BE.IdAlmacen = 0
        End If
        BE.Flag_IGV_Diferido = "N"
        BE.porc_percepcion = 0
        BE.importe_percepcion = 0
        BE.Documento_Referencia = ""
        BE.IdTransaccion_Origen = 0
        BE.IdVendedor = Me.cboVendedor.Codigo

        Grabar_Kardex_FAC()
        ' The voucher is cleared, so Actualiza receives no voucher from this form.
        BE_Vou = Nothing
        movimientoDocumentoFAC()

        Dim I As Integer = 0
        Dim list As New List(Of Documento_Transaccion_BE.DetalleBE)
        ' Lines are numbered 1, 2, 3… in the grid table's row order.
        For Each DRDTped As DataRow In TB_DTPedGR.Rows
            Dim lindet As New Documento_Transaccion_BE.DetalleBE
            I = I + 1
            lindet.Secuencia = I
            lindet.Codigo_Producto = Trim(DRDTped!codigo_producto)
            lindet.Cantidad = Format(DRDTped!cantidad, "n4")
            lindet.Precio_Unitario = IIf(IsDBNull(DRDTped!precio_unitario) = True, 0, DRDTped!precio_unitario)
            lindet.Porc_Descuento = 0
            lindet.Codigo_UniMed = DRDTped!codigo_unimed
            lindet.Codigo_UniMed_SUNAT = DRDTped!codigo_unimed_sunat
            lindet.Producto = DRDTped!producto
            lindet.Flag_Inafecto = 0
            lindet.Anio_Afiliado = 0
            lindet.Mes_Afiliado = 0
            lindet.Placa_Afiliado = ""
            lindet.Cuenta = ""
            lindet.Partida = ""
            lindet.Codigo_Concepto = 0
            lindet.Cantidad_Regalo = 0
            lindet.Cantidad_Reporte = Format(DRDTped!cantidad, "n4")
            lindet.Precio_Publico = Format(DRDTped!precio_unitario, "n")
            lindet.Precio_Bruto = Format(DRDTped!precio_unitario, "n")
            ' Val turns an empty or non-numeric warehouse value into 0.
            lindet.IdAlmacen = (Val(Me.busAlmacen.EditValue))
            lindet.Porc_Impuesto = 18
            ' The subtotal uses the rounded display values. For example, quantity 2.5 and price
            ' 10.126 become "2.5000" and "10.13", giving 25.325.
            lindet.Importe_SubTotal = Convert.ToDecimal(Format(DRDTped!cantidad, "n4")) * Convert.ToDecimal(Format(DRDTped!precio_unitario, "n"))
            lindet.Descuento = 0
            lindet.Importe_Impuesto = 0
            ' The line total is copied from the row rather than recomputed, and the line tax stays
            ' 0.
            lindet.Importe_Total = Format(DRDTped!importe_total, "n")
            lindet.Glosa = "VENTA DE MERCADERIA"
            ' A null kardex id becomes 0, which keeps the line's link to its guide movement
            ' optional.
            lindet.idkardex = IIf(IsDBNull(DRDTped!idkardex) = True, 0, DRDTped!idkardex)
            ' The order the guide's line serves, which the invoice serves in its turn.
            lindet.idpedido = Val(DRDTped!idpedido.ToString)
            lindet.Flag_Titulo = "N"
            lindet.Precio_Titulo = 0
            lindet.flag_promocion = "N"
            list.Add(lindet)
        Next
        Me.BE.Detalles = list
    End Sub
    ''' <summary>
    ''' Fills BE_Kardex only when the sale affects inventory, using the warehouse document series
    ''' and number controls. Its lines come from the TB table, not from the guide lines used for the
    ''' sales detail.
    ''' </summary>
    Sub Grabar_Kardex_FAC()
        Dim DR As DataRow
        If Me.chAfectaInventario.EditValue = "S" Then
            Me.BE_Kardex.IdKardex = 0
            Me.BE_Kardex.IdAlmacen = CInt(Me.busAlmacen.EditValue)
            Me.BE_Kardex.IdAuditoria = 0
            Me.BE_Kardex.Codigo_Documento = Me.rgDocumentoAlmacen.EditValue
            Me.BE_Kardex.Numero_Documento = CInt(Me.txtNumero_documento.Text)
            Me.BE_Kardex.Numero_Serie = Me.cboSeries.EditValue
            Me.BE_Kardex.Fecha = Me.deFechaEmision.EditValue
            Me.BE_Kardex.Tipo_Cambio_Almacen = Me.txtTipoCambio.EditValue
            Me.BE_Kardex.Tipo_Persona = 1
            Me.BE_Kardex.IdPersona = CInt(busCliente.Codigo)
            Me.BE_Kardex.Nombre = ""
            Me.BE_Kardex.Glosa = Me.txtObs.EditValue
            Me.BE_Kardex.IdMovimiento = Me.cbMovimiento.EditValue
            Me.BE_Kardex.Codigo_Moneda = Me.cbMoneda.EditValue
            Me.BE_Kardex.Codigo_Documento_Factura = ""
            Me.BE_Kardex.Numero_Documento_Factura = ""
            Me.BE_Kardex.Codigo_Transportista = 0
            Me.BE_Kardex.Fecha_traslado = Me.deFechaEmision.EditValue
            Dim I As Integer = 0
            Dim list As New List(Of Kardex_BE.DetalleBE)
            ' Rows with an empty product code are left out of the inventory movement, and the
            ' remaining rows are numbered from 1.
            Dim DRS() As DataRow = TB.Select("codigo_producto<>''")
            For Each DR In DRS
                Dim linDet_Kardex As New Kardex_BE.DetalleBE
                I = I + 1
                linDet_Kardex.Secuencia = I
                linDet_Kardex.Codigo_Producto = DR!codigo_producto
                linDet_Kardex.Cantidad = Format(DR!cantidad, "n4")
                linDet_Kardex.Precio_Unitario = Format(DR!precio_unitario, "n")
                linDet_Kardex.Costo_Movimiento = 0
                linDet_Kardex.Codigo_UniMed = Trim(DR!codigo_unimed)
                linDet_Kardex.Partida = ""
                linDet_Kardex.IdOrden = 0
                linDet_Kardex.Cantidad_Atendida_Orden_Compra = 0
                linDet_Kardex.IdRequerimiento = 0
                linDet_Kardex.Cantidad_Atendida_Requerimiento = 0
                list.Add(linDet_Kardex)
            Next
            Me.BE_Kardex.Detalles = list
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds BEmovimiento from the payment rows in Tabla_FPV. When there are none, BEmovimiento
    ''' stays an empty list rather than keeping entries from an earlier save.
    ''' </summary>
    Sub movimientoDocumentoFAC()
        Dim movimientobe As New Documento_Transaccion_BE.MovimientoBE
        Dim list As New List(Of Documento_Transaccion_BE.MovimientoBE)
        Dim dr As DataRow
        Dim Item As Integer = 0
        BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
        If Tabla_FPV.Rows.Count > 0 Then
            Dim TB As New DataTable
            ' TB is an empty copy of the payment table's structure. It is cleared each time, so
            ' that it holds only the current row when the entity is filled from it.
            TB = Tabla_FPV.Clone
            For Each dr In Tabla_FPV.Rows
                movimientobe = New Documento_Transaccion_BE.MovimientoBE
                Item = Item + 1
                TB.Clear()
                ' Each payment row is stamped with the document id (0 for a new document), zeroed
                ' distribution and audit ids, and a 1-based movement number. These changes are
                ' written back into Tabla_FPV and accepted there.
                dr.Item("idtransaccion") = Me._Id_Registro_FAC
                dr.Item("iddistribucion") = 0
                dr.Item("idauditoria") = 0
                dr.Item("movimiento") = Item
                Me.Tabla_FPV.AcceptChanges()
                TB.ImportRow(dr)
                Util.llenaEntidad(movimientobe, TB)
                list.Add(movimientobe)
            Next
            Me.BEmovimiento = list
        End If


    End Sub

    ''' <summary>
    ''' The print button prints through ImprimirFT.
    ''' </summary>
    Private Sub btImprimirFT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimirFT.ItemClick
        ImprimirFT()
    End Sub
End Class
