' Handles printing and the follow-up documents of a consignment (goods sent to a client on
' consignment): the printable report, the linked accounting entry, a payment movement and the
' remission guides (shipping documents). The form's detail table `Me.TB` feeds both the report and
' the guides. The client read from row 0 of `busCliente.Tabla` also feeds both. Printing, viewing
' the entry and generating guides all act only after the record is saved, shown by a positive
' `_Id_Registro` or `Id_Registro`. Guide generation splits the detail rows that have no guide yet
' into batches sized by the document series' item limit, saving one kardex (stock movement)
' document per batch.
Imports DevExpress.XtraEditors
Imports System.IO
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Imports Reportes.Win

Partial Public Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds one report row per detail row, repeating header values (company, document number,
    ''' warehouse, client) on every row. Inside this method, unqualified `TB` is the local DataSet
    ''' while `Me.TB` is the form's detail table.
    ''' </summary>
    Sub Imprimir()
        Dim existeRegistro As Boolean
        Try
            existeRegistro = If(_Id_Registro > 0, True, False)
            If existeRegistro Then
                Dim TB As DataSet = New DataSet
                Dim item As Integer = 0
                Dim Neg_Producto As Producto_BE = New Producto_BE
                Dim Neg_FamiliaLinea As Familia_Linea_BE = New Familia_Linea_BE
                ' The report's column schema comes from the DataSet returned here, and rows are
                ' appended to its first table.
                TB = Rpt_Logistica_BL.Listar_Parte
                For Each r As DataRow In Me.TB.Rows
                    Dim rp As DataRow = TB.Tables(0).NewRow()
                    rp("item") = r.Item("secuencia")
                    rp("empresa") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    rp("ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                    rp("movimiento") = "SALIDA POR CONSIGNACION"
                    ' Pads the document number to six digits, so 123 prints as "000123".
                    rp("documento") = Format(Me.txtNumero.EditValue, "000000")
                    rp("serie") = 0
                    rp("almacen") = Me.busAlmacen.Text
                    rp("fecha") = Me.deFechaEmision.EditValue
                    rp("glosa") = Me.txtObs.EditValue
                    rp("usuario_referencia") = ""
                    rp("codigo_producto") = r.Item("codigo_producto")
                    rp("producto") = r.Item("producto")
                    ' Each detail row triggers a product lookup followed by a family/line lookup
                    ' using that product's category and line ids.
                    Neg_Producto = Producto_BL.Obtener(r.Item("codigo_producto"))
                    Neg_FamiliaLinea = FamiliaLinea_BL.Obtener(Neg_Producto.Idcategoria, Neg_Producto.Idlinea, False)
                    rp("linea") = Neg_FamiliaLinea.Linea
                    rp("codigo_referencia") = Neg_Producto.Codigo_Barras
                    rp("cantidad") = r.Item("cantidad")
                    rp("um") = r.Item("codigo_unimed")
                    rp("tipo_cambio") = Me.txtTipoCambio.EditValue
                    rp("moneda") = Me.cbMoneda.Text
                    ' Needs a client loaded in `busCliente`; with an empty `Tabla`, reading row 0
                    ' throws and the Catch below shows the error alert.
                    rp("razon_social") = Me.busCliente.Tabla.Rows(0).Item("persona")
                    rp("ruc_auxiliar") = Me.busCliente.Tabla.Rows(0).Item("numero_identidad")
                    rp("precio_unitario") = r.Item("precio_unitario")
                    rp("importe_total") = r.Item("importe_total")

                    rp("porc_descuento") = r.Item("porc_descuento")
                    rp("importe_subtotal_item") = r.Item("importe_subtotal")
                    rp("importe_total_item") = r.Item("importe_total")

                    rp("entregado") = "V° B° ALMACEN"
                    rp("recibido") = "V° B° RECEPCIÓN"

                    TB.Tables(0).Rows.Add(rp)
                Next
                TB.Tables(0).AcceptChanges()

                Dim rpt As New RptDocumentoVenta
                ' `GetTempFileName` creates an empty file on disk, which is why `archivoTemporal`
                ' is deleted on both branches. The template itself is written to a sibling path
                ' ending in "_repx".
                Dim archivoTemporal As String = My.Computer.FileSystem.GetTempFileName
                Dim plantillaReporte As String = archivoTemporal & "_repx"
                Dim dt As DataTable = New DataTable

                dt = Plantilla_BL.Lista_CB(5028, "S")
                ' Without a stored template row, printing stops after removing the temp file and
                ' warning the user.
                If IsNothing(dt) Or dt.Rows.Count = 0 Then
                    System.IO.File.Delete(archivoTemporal)
                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                    Exit Sub
                Else
                    ' The template text in column "archivo" is written to disk so that
                    ' `LoadLayout` can read it from a file. The connection string and data source
                    ' are set afterwards, so the loaded layout does not replace them.
                    System.IO.File.WriteAllText(plantillaReporte, dt.Rows(0).Item("archivo"))
                    rpt.LoadLayout(plantillaReporte)
                    System.IO.File.Delete(plantillaReporte)
                    System.IO.File.Delete(archivoTemporal)
                    rpt.SqlConnection1.ConnectionString = Conexion()
                    rpt.DataSource = TB
                    rpt.ShowPreview()
                End If
            End If
        Catch ex As Exception
            ' Any failure in the build, lookup or preview steps ends here, with the exception
            ' message shown as the alert's detail.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the accounting entry linked through `IdVoucher`, reusing an already open MDI window
    ''' when possible.
    ''' </summary>
    Sub Ver_Asiento()
        If Me._Id_Registro > 0 And IdVoucher > 0 Then
            For Each _Form As Form In Me.MdiParent.MdiChildren
                If _Form.Tag = "ASIENTO-" + CStr(IdVoucher) Then
                    _Form.Focus()
                    Exit Sub
                End If
            Next
            Dim BE_voucher_Edit As New Tran_Voucher_Edit
            BE_voucher_Edit.Id_Registro = IdVoucher
            ' The accounting year and month are taken from the emission date, not from the current
            ' date.
            BE_voucher_Edit.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            BE_voucher_Edit.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            BE_voucher_Edit.Codigo_Libro = System.Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")
            BE_voucher_Edit.Tag = "ASIENTO-" + CStr(IdVoucher)
            BE_voucher_Edit.MdiParent = Me.MdiParent
            BE_voucher_Edit.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens client creation modally; a positive `Id_Registro` after closing means a client was
    ''' saved, so it is selected and focus moves on to currency.
    ''' </summary>
    Sub Cliente()
        Dim frm As New ClienteEdit
        frm.ShowDialog()
        If frm.Id_Registro > 0 Then
            Me.busCliente.Codigo = frm.Id_Registro
            Me.cbMoneda.Focus()
        Else
            Me.busCliente.Focus()
        End If
    End Sub

    ''' <summary>
    ''' For that one credential only, quantity is replaced by boxes and bottles columns. Matching
    ''' Int32 columns are added to `Me.TB`, and adding a name that already exists throws, so this
    ''' must run once per table.
    ''' </summary>
    Public Sub personaliza_grilla()
        Dim col As DataColumn
        If CredencialSistema = eCredencial.CARNI_GARRORA_ADM_QUANEVAN Then
            Me.ColCantidad.Visible = False

            Me.ColCajas.Visible = True
            Me.ColBotellas.Visible = True
            col = New DataColumn
            col.DataType = System.Type.GetType("System.Int32")
            col.ColumnName = "cajas"
            Me.TB.Columns.Add(col)
            Me.TB.AcceptChanges()

            col = New DataColumn
            col.DataType = System.Type.GetType("System.Int32")
            col.ColumnName = "botellas"
            Me.TB.Columns.Add(col)
            Me.TB.AcceptChanges()
        End If
    End Sub


    ''' <summary>
    ''' Builds a single payment movement and appends it to `BEmovimiento`. Fields are filled only
    ''' when the selected payment method is flagged as the default; otherwise an unfilled
    ''' `MovimientoBE` is still added.
    ''' </summary>
    Public Sub movimientoDocumento()
        Dim Neg_Documento_MovimientoBE As Documento_Transaccion_BE.MovimientoBE = New Documento_Transaccion_BE.MovimientoBE
        Dim codigoFormaPagoDefecto As String = ""
        ' The filter keeps only the selected method when it is also marked default, so the loop
        ' leaves its code or nothing.
        Dim listaFormaPago = Me.TBFormaPago.Select("flag_predeterminado='S' and codigo_forpag='" & Me.cbFormaPago.EditValue & "'")
        For Each rw As DataRow In listaFormaPago
            codigoFormaPagoDefecto = rw.Item("codigo_forpag")
        Next
        If Me.cbFormaPago.EditValue = codigoFormaPagoDefecto Then
            Neg_Documento_MovimientoBE.codigo_banco = ""
            Neg_Documento_MovimientoBE.codigo_moneda = Me.cbMoneda.EditValue
            Neg_Documento_MovimientoBE.cuenta_banco = ""
            Neg_Documento_MovimientoBE.importe = Me.txtTotal.EditValue
            Neg_Documento_MovimientoBE.iddistribucion = Me.busProyecto.Codigo
            Neg_Documento_MovimientoBE.fecha = Now.Date
            Neg_Documento_MovimientoBE.idtransaccion = Id_Registro
            Neg_Documento_MovimientoBE.tipo_cambio = Me.txtTipoCambio.EditValue
            Neg_Documento_MovimientoBE.codigo_estado = "01"
            Neg_Documento_MovimientoBE.flag_cancelacion_auto = "S"
            Neg_Documento_MovimientoBE.flag_pos = "N"
            Neg_Documento_MovimientoBE.idauditoria = Me.IdAuditoria
            Neg_Documento_MovimientoBE.importe_mn = Me.txtTotal.EditValue
            ' The foreign-currency amount is the total divided by the exchange rate; for example,
            ' 370 / 3.70 gives 100. `importe_mn` just above keeps the total unchanged.
            Neg_Documento_MovimientoBE.importe_me = Me.txtTotal.EditValue / Me.txtTipoCambio.EditValue
            Neg_Documento_MovimientoBE.codigo_forma_pagoventa = Me.cbFormaPago.EditValue
            Neg_Documento_MovimientoBE.flag_predeterminado = "S"
        End If

        BEmovimiento.Add(Neg_Documento_MovimientoBE)
    End Sub

    ''' <summary>
    ''' Setting the flag before calling `productos` makes product entry repeat instead of running
    ''' once.
    ''' </summary>
    Private Sub btnAgregarVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
        Me.agregarVarios = True
        productos()
    End Sub


    ''' <summary>
    ''' Runs only for a positive client code. It loads the client's channel link and then the
    ''' channel itself into the form fields `BECanalCliente` and `BECanal`.
    ''' </summary>
    Private Sub busCliente_Actualizado(ByVal Valor As String) Handles busCliente.Actualizado
        If Val(Me.busCliente.Codigo) > 0 Then
            'verificar si el cliente pertenece a un canal
            BECanalCliente = Persona_BL.traerCanalCliente(Me.busCliente.Codigo)
            BECanal = Me.bl.traerCanalPoriD(BECanalCliente.Idcanal)

        End If
    End Sub


    ''' <summary>
    ''' The header is validated only before the first row is added; once `Me.TB` has rows, products
    ''' are added without revalidating. While `agregarVarios` stays True the method calls itself
    ''' after each `No_Registrado`, so the flag must be cleared for the loop to end.
    ''' </summary>
    Public Sub productos()

        If Me.TB.Rows.Count = 0 Then
            If Validar_Cabecera() Then
                No_Registrado(False)
                If Me.agregarVarios = True Then
                    productos()
                End If
            End If
        Else
            No_Registrado(False)
            If Me.agregarVarios = True Then
                productos()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Totals labels are recomputed whenever the global discount or any grid cell changes.
    ''' </summary>
    Private Sub txtDescuentoGlobal_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescuentoGlobal.EditValueChanged
        Actualizar_Labels()
    End Sub

    Private Sub GridView2_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
        Actualizar_Labels()
    End Sub

    Private Sub busAlmacen_Actualizado(ByVal Valor As String)

        buscaCorrelativo()

    End Sub

    ''' <summary>
    ''' Guides are generated only if the user confirms the dialog.
    ''' </summary>
    Private Sub btnGeneraGuias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGeneraGuias.ItemClick
        Dim msg As Mensaje_Confirmacion = New Mensaje_Confirmacion
        msg.Titulo = "Consignación"
        msg.Mensaje = "¿Esta seguro de generar la(s) guia(s) de remisión para esta consignación ahora?"
        msg.ShowDialog()
        If msg.Respuesta Then
            generarGuias()
        End If
    End Sub

    Sub generarGuias()


        ' Guides reference the consignment by id, so an unsaved record is refused.
        If Me.Id_Registro = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe guardar el documento antes de generar guias de remisión", "", My.Resources.problema)
        Else

            Dim Neg_Kardex As Kardex_BE = New Kardex_BE
            Dim TBserie As DataTable = New DataTable
            Dim Neg_Persona As Persona_BE = New Persona_BE

            Dim rpta As Boolean
            Dim idkardex As Integer = 0

            ' One kardex header is filled once and reused for every batch; only `Detalles` changes
            ' between saves.
            Neg_Persona = Persona_BL.Obtener(Me.busCliente.Codigo)
            Neg_Kardex.IdPersona = Me.busCliente.Codigo
            Neg_Kardex.Direccion_entrega = Neg_Persona.Direccion_entrega
            Neg_Kardex.Idvendedor = Me.cboVendedor.Codigo
            Neg_Kardex.Nombre = Me.busCliente.Tabla.Rows(0).Item("persona")
            Neg_Kardex.Codigo_Moneda = Me.cbMoneda.EditValue
            ' This replaces the delivery address set from `Persona_BE` above with the client
            ' grid's value, using "" when that value is DBNull.
            Neg_Kardex.Direccion_entrega = IIf(IsDBNull(Me.busCliente.Tabla.Rows(0).Item("direccion_entrega_cliente")), "", Me.busCliente.Tabla.Rows(0).Item("direccion_entrega_cliente"))
            Neg_Kardex.Codigo_Documento = "005"
            ' Picks the default series of document "005" for the configured branch. Row 0 is read
            ' without a check, so such a series must exist; it supplies both the series number and
            ' the per-guide item limit `numero_items`.
            TBserie = Documento_Serie_BL.Lista_CB(Neg_Kardex.Codigo_Documento, "a.flag_predeterminado='S' and a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            Neg_Kardex.Numero_Serie = TBserie.Rows(0).Item("numero_serie")
            Neg_Kardex.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", "S")
            Neg_Kardex.Tipo_Persona = "01"
            Neg_Kardex.Flag_consignacion = "S"
            Neg_Kardex.IdAlmacen = Me.busAlmacen.EditValue
            Neg_Kardex.Fecha = Now
            Neg_Kardex.Fecha_traslado = Now
            Neg_Kardex.Idkardex_consignacion = Me.Id_Registro
            Neg_Kardex.Modo_impresion = 1
            Neg_Kardex.Tipo_Cambio_Almacen = Me.txtTipoCambio.EditValue
            Neg_Kardex.Glosa = "SALIDA AUTOMANTICO DESDE LA CONSIGNACIÓN " & Me.BE_Kardex.Numero_Documento

            Dim secuencia As Integer = 0
            Dim listaDetalle As List(Of Kardex_BE.DetalleBE) = New List(Of Kardex_BE.DetalleBE)
            Dim contadorBlanco As Integer = 0
            ' Only detail rows whose `guia_remision` is null or empty are turned into guides.
            Dim listaSinGuia = Me.TB.Select("isnull(guia_remision,'')=''")
            For Each rw As DataRow In listaSinGuia
                contadorBlanco = contadorBlanco + 1
                Dim Neg_DetalleKardex As Kardex_BE.DetalleBE = New Kardex_BE.DetalleBE
                secuencia = secuencia + 1
                Neg_DetalleKardex.Secuencia = secuencia
                Neg_DetalleKardex.Codigo_Producto = rw.Item("codigo_producto")
                Neg_DetalleKardex.Cantidad = Format(rw.Item("cantidad"), "n5")
                Neg_DetalleKardex.Precio_Unitario = Format(rw.Item("precio_unitario"), "n5")
                Neg_DetalleKardex.Porc_descuento = rw.Item("porc_descuento")
                Neg_DetalleKardex.Importe_subtotal = rw.Item("importe_subtotal")
                Neg_DetalleKardex.Importe_impuesto = rw.Item("importe_impuesto")
                Neg_DetalleKardex.Importe_total = rw.Item("importe_total")

                Neg_DetalleKardex.Flag_inafecto = rw.Item("flag_inafecto")
                Neg_DetalleKardex.Costo_Movimiento = 0
                Neg_DetalleKardex.Codigo_UniMed = Trim(rw.Item("codigo_unimed"))
                Neg_DetalleKardex.Partida = ""
                Neg_DetalleKardex.IdOrden = 0
                Neg_DetalleKardex.Cantidad_Atendida_Orden_Compra = 0
                Neg_DetalleKardex.IdRequerimiento = 0
                Neg_DetalleKardex.Cantidad_Atendida_Requerimiento = 0
                listaDetalle.Add(Neg_DetalleKardex)

                ' A batch is saved when it reaches the series item limit or when the last unguided
                ' row is reached. With 25 rows and a limit of 10, rows 10 and 20 close full
                ' batches and row 25 closes a batch of 5, giving three guides.
                If secuencia = TBserie.Rows(0).Item("numero_items") Or contadorBlanco = listaSinGuia.Length Then
                    Neg_Kardex.Detalles = listaDetalle
                    ' `NuevaConsignacion` returns the new kardex id, then `eliminaDetalles` runs
                    ' on it. Only when that returns True are `secuencia` and the list reset;
                    ' otherwise later rows join the same growing list.
                    idkardex = Kardex_BL.NuevaConsignacion(Neg_Kardex)
                    Dim resp = Kardex_BL.eliminaDetalles(idkardex)

                    If resp Then
                        secuencia = 0
                        listaDetalle = New List(Of Kardex_BE.DetalleBE)

                        '---/--- Actualizar Referencia de la consignacion en el Kardex del Detalle de la consignacion ---/---
                        Dim tablaKardex As DataTable = New DataTable
                        ' One mapping row per detail in the saved batch, holding the consignment
                        ' id, new guide id and product code, is sent so the consignment detail can
                        ' reference its guide.
                        tablaKardex.Columns.Add("idkardex", GetType(Integer))
                        tablaKardex.Columns.Add("idguia", GetType(Integer))
                        tablaKardex.Columns.Add("codigo_producto", GetType(String))
                        tablaKardex.AcceptChanges()
                        Dim toKardex As Kardex_BE.DetalleBE = New Kardex_BE.DetalleBE
                        For Each toKardex In Neg_Kardex.Detalles
                            Dim rwkardex As DataRow = tablaKardex.NewRow
                            rwkardex("idkardex") = Me.Id_Registro
                            rwkardex("idguia") = idkardex
                            rwkardex("codigo_producto") = toKardex.Codigo_Producto
                            tablaKardex.Rows.Add(rwkardex)
                        Next
                        rpta = Kardex_BL.actualizaReferenciaConsignacion(tablaKardex)
                    End If

                End If

            Next

            ' `Inicio` is called once, after all batches have been processed.
            Inicio()

            ' `idkardex` keeps its initial 0 when no row lacked a guide, which is why the else
            ' message says every code already has one.
            If idkardex > 0 Then
                AlertControl1.Show(Me, "Éxito", "Se crearon las guías.", "", My.Resources.accept)
            Else
                AlertControl1.Show(Me, "Proceso denegado", "Todos los códigos tienen un N° Guía asociado.", "", My.Resources.problema)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Every warehouse change calls `buscaCorrelativo`.
    ''' </summary>
    Private Sub busAlmacen_EditValueChanged(sender As Object, e As EventArgs) Handles busAlmacen.EditValueChanged
        buscaCorrelativo()
    End Sub



End Class
