' Fills the sale form's stock (kardex), cash-register, bank-account and card-instalment entities
' from the sale header BE and the tables Tabla and Tabla_FPV, sends gift-card and interface
' payments to a central database, and builds a print preview of a saved sale. The kardex, cash,
' bank and instalment methods only populate shared form fields (BE_Kardex, BE_Mov_CajaVenta,
' BE_Mov_CuentaBanco, BE_Mov_CajaVenta_Cuotas) and call no save method themselves, so BE, Tabla
' and Tabla_FPV must be loaded before they run. Grabar_Movimiento_Central and
' Enviar_PagoGiftCard_Central do call business-logic save methods. preImpreso merges stored detail
' lines with the header and feeds them to a report layout loaded from a stored template.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI
Imports System.Configuration
Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the kardex header and one detail per Tabla row; nothing is saved here, the caller
    ''' works with BE_Kardex afterwards.
    ''' </summary>
    Public Sub Grabar_Kardex()
        BE_Kardex.IdAlmacen = ConfigurationManager.AppSettings("idalmacen")
        ' Document "003" or the configured credit-note ticket turns the movement into a stock
        ' entry ("E") for a return; every other document is a sale exit ("S") with its own
        ' configured document and movement codes.
        If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
            BE_Kardex.Codigo_Documento = "007"
            BE_Kardex.IdMovimiento = ConfigurationManager.AppSettings("mov_ing_dev_venta_pos")
            BE_Kardex.Glosa = "INGRESO POR DEVOLUCION "
            BE_Kardex.Tipo_movimiento = "E"
        Else
            BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_part_sal_pos")
            BE_Kardex.IdMovimiento = ConfigurationManager.AppSettings("mov_sal_venta_pos")
            BE_Kardex.Glosa = "SALIDA POR VENTA "
            BE_Kardex.Tipo_movimiento = "S"
        End If
        ' The header must be complete before the loop, because each detail copies IdMovimiento and
        ' Fecha from it.
        BE_Kardex.Fecha = BE.Fecha
        BE_Kardex.IdPersona = Aux_Codigo
        BE_Kardex.Codigo_Moneda = "01"

        Dim Contador As Integer = 0
        Dim List_Detalle As New List(Of Kardex_BE.DetalleBE)
        For Each row As DataRow In Tabla.Rows
            ' Rows marked "S" in flag_no_kardex produce no stock line, so items that carry no
            ' stock are still sold but leave the kardex untouched.
            If row("flag_no_kardex") <> "S" Then
                Dim BEDetalle As New Kardex_BE.DetalleBE
                BEDetalle.Secuencia = row("secuencia")
                BEDetalle.Idmovimiento = BE_Kardex.IdMovimiento
                BEDetalle.Fecha = BE_Kardex.Fecha
                BEDetalle.Codigo_UniMed = row("codigo_unimed")
                BEDetalle.Cantidad = row("cantidad")
                BEDetalle.Precio_Unitario = row("precio_unitario")
                BEDetalle.Codigo_Producto = row("codigo_producto")
                List_Detalle.Add(BEDetalle)
            End If

        Next

        ' The list replaces any earlier details, so calling this twice does not duplicate lines.
        BE_Kardex.Detalles = List_Detalle

    End Sub

    ''' <summary>
    ''' Fills the cash-register inflow for the sale; Grabar set to True marks the entity as one to
    ''' be written.
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta()
        BE_Mov_CajaVenta.Grabar = True
        BE_Mov_CajaVenta.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CajaVenta.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CajaVenta.Fecha = BE.Fecha
        BE_Mov_CajaVenta.Glosa = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CajaVenta.Codigo_Moneda = "01"
        BE_Mov_CajaVenta.Codigo_Tipo_MovimientoCaja = "001"
        BE_Mov_CajaVenta.Tipo_Cambio = Tipo_Cambio_Back
        BE_Mov_CajaVenta.Indicador = "1"
        ' Only the cash that stays in the register is recorded: 100 handed over with 15 of change
        ' gives 85.
        BE_Mov_CajaVenta.Importe = P_Efectivo - SCambio


    End Sub
    ''' <summary>
    ''' Fills the bank-account inflow with the same net cash amount as the register movement, as an
    ''' automatic, unreconciled, unposted income ("I").
    ''' </summary>
    Sub grabarMovimientoCuentaBanco()
        BE_Mov_CuentaBanco.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CuentaBanco.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CuentaBanco.Fecha = BE.Fecha
        BE_Mov_CuentaBanco.Descripcion = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CuentaBanco.Codigo_Concepto_Movimiento = 0
        BE_Mov_CuentaBanco.Codigo_Moneda = "01"
        BE_Mov_CuentaBanco.Codigo_Documento = ""
        BE_Mov_CuentaBanco.Flag_Conciliado = "N"
        BE_Mov_CuentaBanco.Flag_Contabilizado = "N"
        BE_Mov_CuentaBanco.Flag_Inicial = "N"
        BE_Mov_CuentaBanco.Automatico = "S"
        BE_Mov_CuentaBanco.Responsable = ""
        BE_Mov_CuentaBanco.IdVoucher = 0
        BE_Mov_CuentaBanco.IdProyecto = 0
        BE_Mov_CuentaBanco.Ingreso_Egreso = "I"
        ' The rate here comes from configuration, while the cash-register movement uses
        ' Tipo_Cambio_Back.
        BE_Mov_CuentaBanco.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
        BE_Mov_CuentaBanco.Importe = P_Efectivo - SCambio
    End Sub
    ''' <summary>
    ''' Rebuilds BE_Mov_CajaVenta_Cuotas from scratch, adding one entity per payment row of
    ''' Tabla_FPV that has card instalments; rows with zero instalments add nothing.
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta_Cuotas()
        BE_Mov_CajaVenta_Cuotas = New List(Of Movimiento_Caja_Venta_Cuotas_BE)
        For Each row_Forma_Pago As DataRow In Tabla_FPV.Rows
            If row_Forma_Pago("tarjeta_cuotas") > 0 Then
                ' This local BE hides the form's BE, which is why the sale date below is read
                ' through Me.BE.
                Dim BE As New Movimiento_Caja_Venta_Cuotas_BE
                BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
                BE.Importe_Total = row_Forma_Pago("importe")
                Dim Contador As Integer = 0
                Dim Dias As Integer = 0
                Dim importe_cuota As Decimal = 0
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' With redondea_igv_pos set to "S", each instalment is rounded to whole units
                    ' using Math.Round's default to-even rule. For example, 100 over 3 instalments
                    ' gives 33, 33 and, as the last takes the rest, 34.
                    importe_cuota = Math.Round(row_Forma_Pago("importe") / row_Forma_Pago("tarjeta_cuotas"))
                Else
                    ' Without rounding the share keeps its decimals, for example 100 / 3 =
                    ' 33.333...
                    importe_cuota = row_Forma_Pago("importe") / row_Forma_Pago("tarjeta_cuotas")
                End If

                Dim List_Detalle As New List(Of Movimiento_Caja_Venta_Cuotas_BE.DetalleBE)
                ' Instalments fall due every 30 days from the sale date: with 3 instalments, at
                ' +30, +60 and +90 days.
                For i As Integer = 0 To row_Forma_Pago("tarjeta_cuotas") - 1
                    Contador = Contador + 1
                    Dias = Dias + 30

                    Dim BE_Detalle As New Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
                    BE_Detalle.Cuota = Contador
                    BE_Detalle.Fecha = Me.BE.Fecha.AddDays(Dias)
                    BE_Detalle.Glosa = "PAGO POR TARJETA " & row_Forma_Pago("forma_pagoventa")
                    BE_Detalle.Codigo_Moneda = row_Forma_Pago("codigo_moneda")

                    BE_Detalle.Tipo_Cambio = Me.Tipo_Cambio_Back
                    ' Format with "n" cuts the share to the culture's decimal places (two in
                    ' common cultures) before it is stored back as a number, so 33.333... becomes
                    ' 33.33.
                    BE_Detalle.Importe = Format(importe_cuota, "n")
                    ' The last instalment takes whatever the earlier ones leave, so the parts add
                    ' up exactly to the row amount: 100 - 2 * 33.33 = 33.34.
                    If i = row_Forma_Pago("tarjeta_cuotas") - 1 Then BE_Detalle.Importe = row_Forma_Pago("importe") - (Contador - 1) * BE_Detalle.Importe
                    BE_Detalle.Codigo_Forma_PagoVenta = row_Forma_Pago("codigo_forma_pagoventa")
                    List_Detalle.Add(BE_Detalle)
                Next
                BE.Detalles = List_Detalle
                BE_Mov_CajaVenta_Cuotas.Add(BE)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Sends every payment not yet sent to the central gift-card record; any exception ends the
    ''' loop, so later rows wait for the next call.
    ''' </summary>
    Public Sub Enviar_PagoGiftCard_Central()

        Try


            Tb_PagoGiftCard = Documento_Caja_BL.ListarNoEnviados()
            If Tb_PagoGiftCard.Rows.Count > 0 Then
                For Each row As DataRow In Tb_PagoGiftCard.Rows
                    ' Me.BEGiftCard is reused for every row; its card and its Detalles are
                    ' overwritten on each pass.
                    Me.BEGiftCard.Gift_Card = row("gift_card")
                    Dim Lista_Detalles As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
                    Dim BE_Detalle As New Gift_Card_Sede_Central_BE.DetalleBE
                    BE_Detalle.Fecha = row("fecha")
                    BE_Detalle.Codigo_Gift = 0
                    BE_Detalle.Codigo_Punto_Emision = ConfigurationManager.AppSettings("punto_emision_central")
                    BE_Detalle.DocRefer = row("documento")
                    BE_Detalle.Beneficiario = row("auxiliar")
                    BE_Detalle.Codigo_Movimiento_Caja = row("codigo_movimiento_caja")
                    BE_Detalle.Codigo_Moneda = row("codigo_moneda")
                    BE_Detalle.Importe = row("importe_total")
                    ' Factor -1 makes the posted amount a deduction from the card balance, entered
                    ' as a single detail per row.
                    BE_Detalle.Factor = -1
                    BE_Detalle.Codigo_Estado = "12"
                    Lista_Detalles.Add(BE_Detalle)
                    Me.BEGiftCard.Detalles = Lista_Detalles
                    ' The details list holds only this row, so each call posts one movement.
                    Gift_Card_Sede_Central_BL.Nuevo_Detalle(Me.BEGiftCard, True)
                Next

            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Posts every interface payment of Tabla_FPV (rows with a transaction reference) to the
    ''' central database as a cancelling movement tied to document doc.
    ''' </summary>
    Public Sub Grabar_Movimiento_Central(doc As String)
        Dim row_FPV() As DataRow
        row_FPV = Tabla_FPV.Select("codigo_transaccion_ref>0")
        If row_FPV.Length > 0 Then
            For Each row As DataRow In row_FPV
                ' A row is skipped when importe_total is zero, while the posted amounts below come
                ' from the importe column.
                If row("importe_total") <> 0.0 Then
                    BE_Central.Codigo_Transaccion = row("codigo_transaccion_ref")

                    Dim Lista_Pagos As New List(Of Documento_Caja_Sede_Central_BE.MovimientoBE)
                    Dim oPagos As New Documento_Caja_Sede_Central_BE.MovimientoBE
                    oPagos.Movimiento = 1
                    oPagos.Fecha = Me.BE.Fecha
                    oPagos.Importe = row("importe")
                    oPagos.Importe_MN = row("importe")
                    ' The foreign-currency amount divides by the back-office rate: 350 at 3.5
                    ' gives 100.
                    oPagos.Importe_ME = row("importe") / Tipo_Cambio_Back
                    oPagos.Tipo_Cambio = Tipo_Cambio_Back
                    oPagos.Codigo_Transaccion_Ref = 0
                    ' The lookup is repeated for each row with the same arguments; only the first
                    ' row returned is read, and a non-positive code becomes 0.
                    Dim tbCodMovCaja As DataTable = Documento_Caja_BL.Listar_CodMovCaja(doc, Me.BE.Codigo_Documento, Me.BE.Flag_DocManual)
                    If tbCodMovCaja.Rows(0)("codigo_movimiento_caja") > 0 Then
                        oPagos.Codigo_Movimiento_Caja_Ref = tbCodMovCaja.Rows(0)("codigo_movimiento_caja")
                    Else
                        oPagos.Codigo_Movimiento_Caja_Ref = 0
                    End If

                    oPagos.Codigo_Moneda = row("codigo_moneda")
                    oPagos.Glosa = "CANCELACION POR INTERFASE"
                    oPagos.Codigo_Forma_PagoVenta = "006"
                    Lista_Pagos.Add(oPagos)

                    ' BE_Central and BECierreCaja are form fields shared by all rows and
                    ' overwritten on each pass before the save call.
                    BECierreCaja.Codigo_Punto_Emision = ConfigurationManager.AppSettings("punto_emision_central")
                    BECierreCaja.Fecha = Me.BE.Fecha

                    BE_Central.Movimientos = Lista_Pagos

                    If Documento_Caja_Sede_Central_BL.NuevoMovimiento_Venta(BE_Central, BECierreCaja, ConfigurationManager.AppSettings("conexion_central")) Then
                    End If
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Previews the document for the stored cash-movement code.
    ''' </summary>
    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        preImpreso(_Codigo_Movimiento_Caja)
    End Sub
    ''' <summary>
    ''' Builds a DataSet row per detail line of document id, with header values repeated on every
    ''' row, then shows it with the document series' template.
    ''' </summary>
    Sub preImpreso(ByVal id As Integer)
        Try
            Dim X_DS As New DataSet
            Dim Item As Integer = 0
            Dim X_Datarow As DataRow

            Dim BE_Unidad_Medida As New Unidad_Medida_BE

            ' The returned DataSet supplies the table schema that the new rows are added to.
            X_DS = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()
            Dim TbDetalle As New DataTable
            TbDetalle = DocumentoVenta_BL.Listar_Todos_Detalles(id)


            Dim ImporteImpuestoTotal As Decimal = 0
            Dim PorcentajeDescuento As Decimal
            For Each row2 As DataRow In TbDetalle.Rows
                X_Datarow = X_DS.Tables(0).NewRow

                X_Datarow("fecha") = Me.BE.Fecha

                X_Datarow("cliente") = Me.Aux_Desc
                X_Datarow("cliente_direccion") = Me.Aux_direccion
                X_Datarow("cliente_ruc") = Me.BE.Identidad

                X_Datarow("cantidad") = row2("cantidad")
                'Descripcion del producto
                X_Datarow("descripcion") = row2("producto")
                If IsDBNull(row2("codigo_unimed")) Then
                    X_Datarow("unidad_medida") = ""
                Else
                    ' The unit abbreviation is looked up once for each line that has a unit; lines
                    ' without one print blank.
                    BE_Unidad_Medida = Unidad_Medida_BL.Obetener(row2("codigo_unimed"))
                    X_Datarow("unidad_medida") = BE_Unidad_Medida.Abreviado
                End If

                X_Datarow("codigo_producto") = row2("codigo_producto")

                X_Datarow("pu") = row2("precio_unitario")


                PorcentajeDescuento = CDec(IIf(IsDBNull(row2("porc_descuento")), 0, row2("porc_descuento")))
                If PorcentajeDescuento > 0 Then
                    X_Datarow("porc_dscto") = Format(PorcentajeDescuento, "0.00") & " %"
                    X_Datarow("porc_dscto_negativo") = Format(PorcentajeDescuento * -1, "0.00") & " %"
                    ' The unit price after discount: 50 at 10% gives 45.
                    X_Datarow("pu_con_descuento") = row2("precio_unitario") - (row2("precio_unitario") * (PorcentajeDescuento / 100))
                Else

                End If

                ' The printed line amount is the stored total, a sale's line positive as its total.
                X_Datarow("importe") = row2("importe_total")

                If PorcentajeDescuento > 0 Then
                    ' Net line subtotal: 2 units at 50 with 10% discount give 100 - 10 = 90.
                    X_Datarow("importe_subtotal_item") = Format(row2("precio_unitario") * row2("cantidad") - (row2("precio_unitario") * (PorcentajeDescuento / 100) * row2("cantidad")), "0.00")
                Else
                    X_Datarow("importe_subtotal_item") = Format(row2("precio_unitario") * row2("cantidad"), "0.00")
                End If


                ' The tax is a running sum, so each row carries the tax of all lines up to itself
                ' and only the last row holds the document's full tax.
                ImporteImpuestoTotal = ImporteImpuestoTotal + row2("importe_impuesto")


                ' The number is padded to six digits: 123 prints as 000123.
                X_Datarow("nro_documento") = Format(Me.BE.Numero_Documento, "000000")

                ' Fix drops the decimals of the rate: 18.5 prints as 18%.
                X_Datarow("porcentaje_igv") = Fix(Me.BE.Porc_impuesto).ToString & "%"

                X_Datarow("simbolo_moneda") = IIf(Me.BE.Codigo_Moneda = "01", "S/ ", "US$")

                If Me.BE.Codigo_Moneda = "01" Then
                    X_Datarow("total_inafecto") = Me.BE.Importe_InAfecto
                    X_Datarow("total_afecto") = Me.BE.Importe_SubTotal
                    X_Datarow("total_igv") = ImporteImpuestoTotal
                    X_Datarow("total") = Me.BE.Importe_Total
                ElseIf Me.BE.Codigo_Moneda = "02" Then
                    ' In dollars, the document totals and the tax are divided by the configured
                    ' rate.
                    X_Datarow("total_inafecto") = Me.BE.Importe_InAfecto / ConfigurationManager.AppSettings("tipo_cambio")
                    X_Datarow("total_afecto") = Me.BE.Importe_SubTotal / ConfigurationManager.AppSettings("tipo_cambio")
                    X_Datarow("total_igv") = ImporteImpuestoTotal / ConfigurationManager.AppSettings("tipo_cambio")
                    X_Datarow("total") = Me.BE.Importe_Total / ConfigurationManager.AppSettings("tipo_cambio")
                End If
                ' Separators are stripped before converting to words: a "n" result of 1,234.50 is
                ' passed as 1234.50.
                X_Datarow("total_letras") = Definiciones.Numeros_Letras(Format(X_Datarow("total"), "n").Replace(",", "")) & " " & IIf(Me.BE.Codigo_Moneda = "01", "NUEVOS SOLES", "DOLARES AMERICANOS")

                ' ***** Detalle de la devolucion
                Dim tbDevolucion As New DataTable
                ' The return lookup runs for each line with the same id; a reference is printed
                ' only when the first returned row is document "005", as series-number, e.g.
                ' 001-000045.
                tbDevolucion = Kardex_BL.traerDetallePorDocVenta(id)
                If tbDevolucion.Rows.Count > 0 Then
                    If tbDevolucion.Rows(0)("codigo_documento") = "005" Then
                        X_Datarow("documento_referencia") = Format(tbDevolucion.Rows(0)("numero_serie"), "000") & "-" & Format(tbDevolucion.Rows(0)("numero_documento"), "000000")
                    End If
                Else
                    X_Datarow("documento_referencia") = ""
                End If
                X_DS.Tables(0).Rows.Add(X_Datarow)
            Next

            ' Committing the added rows leaves the table in an unchanged state before it is bound
            ' to the report.
            X_DS.Tables(0).AcceptChanges()

            Dim rpt As New Reportes.Win.RptDocumentoVenta()
            ' The layout is written to a random name in the temp folder plus "_repx".
            Dim TempFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
            Dim BE_Serie As New Documento_Serie_BE

            Dim Plantilla As New Plantilla_BE
            ' The template is chosen by the sale's document code and series; its stored layout
            ' text is written to the temporary file because LoadLayout is given a file path here.
            BE_Serie = Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)
            Plantilla = Plantilla_BL.Obtener(BE_Serie.Idplantilla)

            System.IO.File.WriteAllText(TempFile, Plantilla.Archivo)
            rpt.LoadLayout(TempFile)
            ' The temporary file is removed once the layout is loaded, so nothing stays in the
            ' temp folder on success.
            System.IO.File.Delete(TempFile)

            ' The report's own connection is pointed at the application's database before the
            ' DataSet is bound and previewed.
            rpt.SqlConnection1.ConnectionString = General.Conexion
            rpt.DataSource = X_DS
            rpt.ShowPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
End Class
