' Fills the form's shared sale entities from the header in BE, the item grid Tabla, the payment
' grid Tabla_FPV and app settings. The stock movement (BE_Kardex), cash movement, bank account
' movement and card instalment schedules are only populated here, never saved, so whatever saves
' them must run after these routines. Two routines push data to a central site: gift card payments
' listed as not yet sent, and payment rows that carry a transaction reference. preImpreso rebuilds
' the stored document's details into a report dataset and previews it with a layout taken from a
' database template.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports System.Windows.Forms
Imports System.Data
Imports System.Collections.Generic

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Overwrites the header and detail list of the shared BE_Kardex on every call, so calling it
    ''' twice leaves only the second result. The movement type depends on the document code. CInt
    ''' throws if the idalmacen setting is missing or not numeric.
    ''' </summary>
    Sub Grabar_Kardex()

        BE_Kardex.IdAlmacen = CInt(ConfigurationManager.AppSettings("idalmacen"))

        ' Document "003" or the configured credit-note ticket code is recorded as an entry ("E")
        ' under document "007". Every other document is recorded as an exit ("S") under the
        ' configured POS document code.
        If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
            BE_Kardex.Codigo_Documento = "007"
            BE_Kardex.IdMovimiento = CInt(ConfigurationManager.AppSettings("mov_ing_dev_venta_pos"))
            BE_Kardex.Glosa = "INGRESO POR DEVOLUCION "
            BE_Kardex.Tipo_movimiento = "E"
        Else
            BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_part_sal_pos")
            BE_Kardex.IdMovimiento = CInt(ConfigurationManager.AppSettings("mov_sal_venta_pos"))
            BE_Kardex.Glosa = "SALIDA POR VENTA "
            BE_Kardex.Tipo_movimiento = "S"
        End If


        BE_Kardex.Fecha = BE.Fecha
        BE_Kardex.IdPersona = Aux_Codigo
        BE_Kardex.Codigo_Moneda = "01"

        ' Declared but never read in this routine.
        Dim i As Integer = 0
        Dim Lista_Kardex As New List(Of Kardex_BE.DetalleBE)

        Dim be_detalle_kardex As Kardex_BE.DetalleBE

        '-Si existe mas de un producto hacemos un un lazo repetitivo
        For Each Fila As DataRow In Me.Tabla.Rows
            ' Rows flagged "S" in flag_no_kardex are left out, so they produce no stock line at
            ' all.
            If Not Fila("flag_no_kardex") = "S" Then
                be_detalle_kardex = New Kardex_BE.DetalleBE
                be_detalle_kardex.Secuencia = CInt(Fila("secuencia"))
                ' Each detail line copies the movement id and date that were already set on the
                ' header above, so the header must be filled first.
                be_detalle_kardex.Idmovimiento = BE_Kardex.IdMovimiento
                be_detalle_kardex.Fecha = BE_Kardex.Fecha
                be_detalle_kardex.Codigo_UniMed = CStr(Fila("codigo_unimed"))
                be_detalle_kardex.Cantidad = CDec(Fila("cantidad"))

                be_detalle_kardex.Precio_Unitario = CDec(Fila("precio_unitario"))


                be_detalle_kardex.Codigo_Producto = CStr(Fila("codigo_producto"))
                Lista_Kardex.Add(be_detalle_kardex)


            End If
        Next

        ' Replaces any earlier detail list. If every row is flagged, the header still gets an
        ' empty list.
        BE_Kardex.Detalles = Lista_Kardex
    End Sub
    ''' <summary>
    ''' Sets up an incoming cash movement for the shared bank and account codes. The amount is
    ''' P_Efectivo minus SCambio, for example 50.00 − 12.50 = 37.50.
    ''' </summary>
    Sub Grabar_Movimiento_Caja_Venta()

        BE_Mov_CajaVenta.Grabar = True
        BE_Mov_CajaVenta.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CajaVenta.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CajaVenta.Fecha = BE.Fecha
        BE_Mov_CajaVenta.Glosa = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CajaVenta.Codigo_Moneda = "01"
        BE_Mov_CajaVenta.Codigo_Tipo_MovimientoCaja = "001"
        ' The cash movement uses the form's Tipo_Cambio_Back rate, while the bank movement below
        ' reads its rate from the tipo_cambio setting. The two can therefore differ.
        BE_Mov_CajaVenta.Tipo_Cambio = Tipo_Cambio_Back
        BE_Mov_CajaVenta.Indicador = "1"
        BE_Mov_CajaVenta.Importe = P_Efectivo - SCambio

    End Sub

    ''' <summary>
    ''' Builds the matching bank account entry as an automatic income ("I") that is neither
    ''' reconciled nor posted. It uses the same amount formula as the cash movement.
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
        BE_Mov_CuentaBanco.Tipo_Cambio = CDec(ConfigurationManager.AppSettings("tipo_cambio"))

        BE_Mov_CuentaBanco.Importe = P_Efectivo - SCambio
    End Sub

    ''' <summary>
    ''' Rebuilds BE_Mov_CajaVenta_Cuotas from scratch on each call. One entry is added per payment
    ''' row whose tarjeta_cuotas is above zero, and each entry holds one detail line per instalment.
    ''' </summary>
    Sub Grabar_Movimiento_Caja_Venta_Cuotas()


        BE_Mov_CajaVenta_Cuotas = New List(Of Movimiento_Caja_Venta_Cuotas_BE)
        Dim BE_Mov_CajaVenta_Cuotas_Add As Movimiento_Caja_Venta_Cuotas_BE
        For Each fila As DataRow In Tabla_FPV.Rows

            If fila("tarjeta_cuotas") > 0 Then
                BE_Mov_CajaVenta_Cuotas_Add = New Movimiento_Caja_Venta_Cuotas_BE

                BE_Mov_CajaVenta_Cuotas_Add.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                BE_Mov_CajaVenta_Cuotas_Add.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")

                BE_Mov_CajaVenta_Cuotas_Add.Importe_Total = CDec(fila("importe"))
                Dim numeroCuota As Integer = 0
                Dim dias As Integer = 0
                Dim Monto_Cuota As Decimal = 0

                ' With rounding on, Math.Round rounds to a whole unit, halves to even: 100.00 in 3
                ' instalments gives 33, 33 and, as the last takes the rest, 34.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Monto_Cuota = Math.Round(fila("importe") / fila("tarjeta_cuotas"))
                Else
                    Monto_Cuota = fila("importe") / fila("tarjeta_cuotas")
                End If


                Dim detalleCuota As Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
                Dim detallesCuotas As New List(Of Movimiento_Caja_Venta_Cuotas_BE.DetalleBE)


                For k As Integer = 0 To fila("tarjeta_cuotas") - 1
                    numeroCuota = numeroCuota + 1
                    ' Due dates step by 30 days from the sale date: 30, 60, 90 and so on, whatever
                    ' the length of each month.
                    dias = dias + 30
                    detalleCuota = New Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
                    detalleCuota.Cuota = numeroCuota
                    detalleCuota.Fecha = BE.Fecha.AddDays(dias)
                    detalleCuota.Glosa = "PAGO POR TARJETA " & fila("forma_pagoventa")
                    detalleCuota.Codigo_Moneda = fila("codigo_moneda")
                    detalleCuota.Tipo_Cambio = Tipo_Cambio_Back
                    ' Format "n" produces text with two decimals in the current culture, and that
                    ' text is converted back into Importe. Without rounding, 33.333… becomes
                    ' 33.33.
                    detalleCuota.Importe = Format(Monto_Cuota, "n")
                    ' The last instalment takes whatever the earlier ones leave. Without rounding,
                    ' 100.00 in 3 gives 33.33, 33.33 and 100 − 2 × 33.33 = 33.34, so the
                    ' instalments always add up to the row's importe.
                    If k = fila("tarjeta_cuotas") - 1 Then detalleCuota.Importe = fila("importe") - (numeroCuota - 1) * detalleCuota.Importe
                    detalleCuota.Codigo_Forma_PagoVenta = fila("codigo_forma_pagoventa")

                    detallesCuotas.Add(detalleCuota)
                Next



                BE_Mov_CajaVenta_Cuotas_Add.Detalles = detallesCuotas

                BE_Mov_CajaVenta_Cuotas.Add(BE_Mov_CajaVenta_Cuotas_Add)
            End If


        Next

    End Sub

    ''' <summary>
    ''' For each unsent gift card payment, the shared BEGiftCard is given that card's number and a
    ''' single-line detail list, then sent. An exception stops the loop, so the remaining rows are
    ''' not sent and only an alert is shown.
    ''' </summary>
    Sub Enviar_PagoGiftCard_Central()

        Try
            Tb_PagoGiftCard = TelviZo.BusinessLogic.Documento_Caja_BL.ListarNoEnviados
            If Tb_PagoGiftCard.Rows.Count > 0 Then
                For Each fila As DataRow In Tb_PagoGiftCard.Rows
                    BEGiftCard.Gift_Card = CStr(fila("gift_card"))
                    Dim LISTA As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)

                    Dim detalle_gift_card As New Gift_Card_Sede_Central_BE.DetalleBE
                    detalle_gift_card.Fecha = CDate(fila("fecha"))
                    detalle_gift_card.Codigo_Gift = CStr(0)
                    detalle_gift_card.Codigo_Punto_Emision = CInt(ConfigurationManager.AppSettings("punto_emision_central"))
                    detalle_gift_card.DocRefer = CStr(fila("documento"))
                    detalle_gift_card.Beneficiario = CStr(fila("auxiliar"))
                    detalle_gift_card.Codigo_Movimiento_Caja = CInt(fila("codigo_movimiento_caja"))
                    detalle_gift_card.Codigo_Moneda = CStr(fila("codigo_moneda"))
                    detalle_gift_card.Importe = CDec(fila("importe_total"))
                    ' Every line is sent with factor −1 and state "12", and the gift code is set
                    ' to the text "0", whatever the row contains.
                    detalle_gift_card.Factor = -1
                    detalle_gift_card.Codigo_Estado = "12"
                    LISTA.Add(detalle_gift_card)
                    BEGiftCard.Detalles = LISTA

                    Gift_Card_Sede_Central_BL.Nuevo_Detalle(BEGiftCard, True)
                Next
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Sends each payment row that has a transaction reference to the central database. The shared
    ''' BE_Central and BECierreCaja are reused for each row, each time with a single movement line.
    ''' </summary>
    Sub Grabar_Movimiento_Central(ByVal doc As String)

        ' The filter keeps only rows whose codigo_transaccion_ref is greater than zero.
        Dim Lista_Pago_Grouped_Mov() As DataRow = Tabla_FPV.Select("codigo_transaccion_ref>0")

        If Lista_Pago_Grouped_Mov.Length > 0 Then
            For Each Fila As DataRow In Lista_Pago_Grouped_Mov
                ' Rows are skipped when importe_total is zero. The amounts sent below, however,
                ' come from importe, not importe_total.
                If Not Fila("importe_total") = 0.0 Then


                    BE_Central.Codigo_Transaccion = CInt(Fila("codigo_transaccion_ref"))


                    Dim ListaFila As New List(Of Documento_Caja_Sede_Central_BE.MovimientoBE)

                    Dim DetalleFila As New Documento_Caja_Sede_Central_BE.MovimientoBE
                    DetalleFila.Movimiento = 1
                    DetalleFila.Fecha = BE.Fecha
                    DetalleFila.Importe = CDec(Fila("importe"))
                    DetalleFila.Importe_MN = CDec(Fila("importe"))
                    ' The foreign-currency amount is the local amount divided by Tipo_Cambio_Back.
                    ' For example, 370.00 at 3.70 gives 100.00.
                    DetalleFila.Importe_ME = CDec(Fila("importe") / Tipo_Cambio_Back)
                    DetalleFila.Tipo_Cambio = Tipo_Cambio_Back
                    DetalleFila.Codigo_Transaccion_Ref = 0

                    ' This lookup runs again for every row, with the same arguments each time.
                    ' Rows(0) assumes the query returns at least one row, and a non-positive code
                    ' is stored as 0.
                    Dim Tb_Cod_Mov_Caja As DataTable = TelviZo.BusinessLogic.Documento_Caja_BL.Listar_CodMovCaja(doc, Me.BE.Codigo_Documento, Me.BE.Flag_DocManual)
                    If Tb_Cod_Mov_Caja.Rows(0)("codigo_movimiento_caja") > 0 Then
                        DetalleFila.Codigo_Movimiento_Caja_Ref = CInt(Tb_Cod_Mov_Caja.Rows(0)("codigo_movimiento_caja"))
                    Else
                        DetalleFila.Codigo_Movimiento_Caja_Ref = 0
                    End If
                    DetalleFila.Codigo_Moneda = CStr(Fila("codigo_moneda"))
                    DetalleFila.Glosa = "CANCELACION POR INTERFASE"
                    DetalleFila.Codigo_Forma_PagoVenta = "006"
                    ListaFila.Add(DetalleFila)

                    BECierreCaja.Codigo_Punto_Emision = CInt(ConfigurationManager.AppSettings("punto_emision_central"))
                    BECierreCaja.Fecha = BE.Fecha
                    BE_Central.Movimientos = ListaFila

                    ' Both branches are empty, so whether the central insert succeeds does not
                    ' change what happens next.
                    If Documento_Caja_Sede_Central_BL.NuevoMovimiento_Venta(BE_Central, BECierreCaja, ConfigurationManager.AppSettings("conexion_central")) Then

                    Else

                    End If

                End If
            Next

        End If

    End Sub
    Private Sub btnVistaPrevia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        ' The preview uses _Codigo_Movimiento_Caja as the document id.
        Me.preImpreso(_Codigo_Movimiento_Caja)
    End Sub
    ''' <summary>
    ''' Adds one report row per stored detail line of document id to the first table returned by
    ''' Listar_Documento_Venta. The header fields from BE are repeated on every row. The filled
    ''' dataset is then bound to a layout loaded from the document series' template and shown as a
    ''' preview.
    ''' </summary>
    Sub preImpreso(ByVal id As Integer)
        Try
            Dim i As Integer
            Dim Ds As New DataSet
            Dim I1 As Integer = 0
            Dim Tabla As DataRow

            Dim BE_Tipo_Cambio As Tipo_Cambio_BE

            Dim BE_Unidad_Medida As New Unidad_Medida_BE
            Ds = TelviZo.BusinessLogic.Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()

            Dim Tabla_Detalles As New DataTable
            Tabla_Detalles = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Detalles(id)

            Dim Total_Impuesto As Decimal = 0
            For Each fila As DataRow In Tabla_Detalles.Rows
                Dim porc_dscto As Decimal
                Tabla = Ds.Tables(0).NewRow

                Tabla("fecha") = Me.BE.Fecha
                Tabla("cliente") = Aux_Desc
                Tabla("cliente_direccion") = Aux_direccion
                Tabla("cliente_ruc") = Me.BE.Identidad
                Tabla("cantidad") = fila("cantidad")
                Tabla("descripcion") = fila("producto")

                If IsDBNull(fila("codigo_unimed")) Then
                    Tabla("unidad_medida") = ""
                Else
                    BE_Unidad_Medida = TelviZo.BusinessLogic.Unidad_Medida_BL.Obetener(CStr(fila("codigo_unimed")))
                    Tabla("unidad_medida") = BE_Unidad_Medida.Abreviado
                End If
                Tabla("codigo_producto") = fila("codigo_producto")
                Tabla("pu") = fila("precio_unitario")
                ' A null discount counts as 0, so neither discount column is filled for that row.
                porc_dscto = CDec(IIf(IsDBNull(fila("porc_descuento")), 0, fila("porc_descuento")))
                If porc_dscto > 0 Then
                    Tabla("porc_dscto") = Format(porc_dscto, "0.00") & " %"
                    Tabla("porc_dscto_negativo") = Format(porc_dscto * -1, "0.00") & " %"

                    ' The unit price after the discount. For example, 10.00 with 15% gives 10 −
                    ' 1.50 = 8.50.
                    Tabla("pu_con_descuento") = fila("precio_unitario") - (fila("precio_unitario") * (porc_dscto / 100))
                Else
                End If
                ' The stored detail total is printed as it is, a sale's line positive as its total.
                Tabla("importe") = fila("importe_total")
                If porc_dscto > 0 Then
                    ' The line subtotal after the discount. For example, 3 units at 10.00 with 15%
                    ' gives 30.00 − 4.50 = 25.50, written as "25.50".
                    Tabla("importe_subtotal_item") = Format((fila("precio_unitario") * fila("cantidad")) - ((fila("precio_unitario") * (porc_dscto / 100)) * fila("cantidad")), "0.00")
                Else
                    Tabla("importe_subtotal_item") = Format((fila("precio_unitario") * fila("cantidad")), "0.00")
                End If
                ' Total_Impuesto accumulates row by row, so each row's total_igv holds the running
                ' sum up to that line and only the last row holds the full tax.
                Total_Impuesto = Total_Impuesto + fila("importe_impuesto")

                ' The document number is zero-padded to six digits, for example 123 becomes
                ' "000123".
                Tabla("nro_documento") = Format(Me.BE.Numero_Documento, "000000")
                ' Fix drops any decimals, so a rate of 18.5 prints as "18%".
                Tabla("porcentaje_igv") = Fix(Me.BE.Porc_impuesto).ToString + "%"

                Tabla("simbolo_moneda") = IIf(Me.BE.Codigo_Moneda = "01", "S/", "US$")
                If Me.BE.Codigo_Moneda = "01" Then
                    Tabla("total_inafecto") = Me.BE.Importe_InAfecto
                    Tabla("total_afecto") = Me.BE.Importe_SubTotal
                    Tabla("total_igv") = Total_Impuesto
                    Tabla("total") = Me.BE.Importe_Total
                ElseIf Me.BE.Codigo_Moneda = "02" Then
                    ' For currency "02" every total is divided by the configured tipo_cambio rate.
                    ' For any code other than "01" or "02" the total columns are left unset.
                    Tabla("total_inafecto") = Me.BE.Importe_InAfecto / CDbl(ConfigurationManager.AppSettings("tipo_cambio"))
                    Tabla("total_afecto") = Me.BE.Importe_SubTotal / CDbl(ConfigurationManager.AppSettings("tipo_cambio"))
                    Tabla("total_igv") = Total_Impuesto / CDbl(ConfigurationManager.AppSettings("tipo_cambio"))
                    Tabla("total") = Me.BE.Importe_Total / CDbl(ConfigurationManager.AppSettings("tipo_cambio"))
                End If
                ' The total is formatted with "n" and the commas are stripped before it is turned
                ' into words. For example, 1,234.50 becomes "1234.50", and the currency name is
                ' then appended.
                Tabla("total_letras") = Numeros_Letras(Format(Tabla("total"), "n").Replace(",", "")) + " " & IIf(Me.BE.Codigo_Moneda = "01", "NUEVOS SOLES", "DOLARES AMERICANOS")
                Dim Tabla_Referencia As New DataTable
                ' This query runs again for every detail row. A reference is filled only when the
                ' first returned row is document "005"; a first row of any other document leaves
                ' the column unset.
                Tabla_Referencia = TelviZo.BusinessLogic.Kardex_BL.traerDetallePorDocVenta(id)
                If Tabla_Referencia.Rows.Count > 0 Then
                    If Tabla_Referencia.Rows(0)("codigo_documento") = "005" Then
                        ' The series is padded to three digits and the number to six, for example
                        ' "001-000045".
                        Tabla("documento_referencia") = Format(Tabla_Referencia.Rows(0)("numero_serie"), "000") & "-" & Format(Tabla_Referencia.Rows(0)("numero_documento"), "000000")
                    End If

                Else
                    Tabla("documento_referencia") = ""
                End If


                Ds.Tables(0).Rows.Add(Tabla)
            Next
            ' Accepts the added rows so the dataset holds them as unchanged data before it is
            ' bound to the report.
            Ds.Tables(0).AcceptChanges()

            Dim Rp1 As New Reportes.Win.RptDocumentoVenta

            Dim templateFile As String

            ' The template is written to a random name in the temp folder plus "_repx".
            templateFile = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
            Dim BESerie As New Documento_Serie_BE
            Dim BE_Plantilla As New Plantilla_BE
            ' The document's series selects which template id holds the print layout.
            BESerie = TelviZo.BusinessLogic.Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)
            BE_Plantilla = TelviZo.BusinessLogic.Plantilla_BL.Obtener(BESerie.Idplantilla)
            ' The stored layout text is written to disk because LoadLayout reads from a file path.
            ' The file is deleted as soon as the layout has loaded.
            IO.File.WriteAllText(templateFile, BE_Plantilla.Archivo)

            Rp1.LoadLayout(templateFile)
            IO.File.Delete(templateFile)

            Rp1.SqlConnection1.ConnectionString = Conexion
            Rp1.DataSource = Ds

            Rp1.ShowPreview()

        Catch ex As Exception
            ' Any failure while building the data or loading the layout shows an alert instead of
            ' the preview.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
