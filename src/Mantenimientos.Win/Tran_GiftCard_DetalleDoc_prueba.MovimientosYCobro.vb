' Part of a gift card sale form, these methods turn the form's state into business-entity objects
' for saving, and they send gift card records to the central store. Grabar_Movimiento,
' Grabar_Detalle_caja_banco and Grabar_Movimiento_Caja_Venta_Cuotas read the payment-method table
' TablA_FPV. Grabar_Kardex reads the product table TablA, and the rest read form controls and
' shared fields such as Aux_Codigo, Vend_Codigo, P_Efectivo and SCambio. Each Grabar_ method
' stamps its records with BE.Fecha, so that date has to be set before they run. Grabar_Gift_POS
' fills BEGiftPos, which Enviar_GiftCard_Central then sends. Cobrar starts checkout by choosing
' the document type and handing over to Forma_Pago_Venta.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient
Imports System.Speech.Synthesis
Imports Utilitarios
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports Reportes.Win
Imports Mantenimientos.Win.Letras
Imports TelviZo.SEGURIDAD
Imports DevExpress.XtraGrid.Views.Grid
Imports Ionic.Zip
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports DevExpress.XtraBars.Helpers

Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Turns each payment row with a non-zero importe_total into a movement record and replaces
    ''' BE.Movimientos with the result. Secuencia_Movimiento counts only the rows kept, so if the
    ''' second of three rows is zero the movements are numbered 1 and 2 with no gap.
    ''' </summary>
    Public Sub Grabar_Movimiento()
        Dim Sec_Det As Integer = 0
        Dim det As DocumentoVenta_BE.MovimientoBE
        Dim Lista As New List(Of DocumentoVenta_BE.MovimientoBE)

        For Each row As DataRow In TablA_FPV.Rows
            If row.Item("importe_total") <> 0.0 Then
                det = New DocumentoVenta_BE.MovimientoBE
                Sec_Det = Sec_Det + 1
                det.Secuencia_Movimiento = Sec_Det
                det.Fecha = BE.Fecha
                det.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
                det.Codigo_Forma_PagoVenta = row.Item("codigo_forma_pagoventa")
                det.Codigo_Moneda = row.Item("codigo_moneda")
                det.Importe_Total = row.Item("importe")
                det.NC_Documento = row.Item("nc_documento")
                ' A missing date arrives as DBNull and is mapped to Nothing, because CDate would
                ' throw on DBNull.
                If row.Item("nc_fecha") Is DBNull.Value Then
                    det.NC_Fecha = Nothing
                Else
                    det.NC_Fecha = CDate(row.Item("nc_fecha"))
                End If
                det.NC_Saldo = row.Item("nc_diferencia")
                det.NC_Origen = row.Item("nc_origen")
                det.Codigo_Movimiento_Caja_Ref = row.Item("codigo_movimiento_caja_ref")
                det.Codigo_Transaccion_Ref = row.Item("codigo_transaccion_ref")
                det.Flag_NC_Otro_Pos = row.Item("flag_nc_otro_pos")
                det.Gift_Card = row.Item("gift_card")
                det.Gift_Saldo = row.Item("gift_diferencia")
                det.Codigo_AP = row("Codigo_AP").ToString()
                det.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
                det.importe_mn = row.Item("importe")
                ' The foreign-currency amount is the local amount divided by the tipo_cambio_pos
                ' setting, so an importe of 370 at a rate of 3.70 gives 100.
                det.importe_me = CType(row.Item("importe") / ConfigurationManager.AppSettings("tipo_cambio_pos"), Decimal)
                If row.Item("gift_fecha") Is DBNull.Value Then
                    det.Gift_Fecha = Nothing
                Else
                    det.Gift_Fecha = CDate(row.Item("gift_fecha"))
                End If
                det.Tarjeta_Cuotas = row.Item("tarjeta_cuotas")
                Lista.Add(det)
            End If
        Next
        BE.Movimientos = Lista
    End Sub

    ''' <summary>
    ''' Fills the kardex header for an outbound movement from app settings and the customer fields,
    ''' then adds one detail line per product row.
    ''' </summary>
    Public Sub Grabar_Kardex()
        BE_Kardex.IdAlmacen = ConfigurationManager.AppSettings("idalmacen")
        BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_part_sal_pos")
        BE_Kardex.Fecha = BE.Fecha
        BE_Kardex.IdPersona = Aux_Codigo
        BE_Kardex.Nombre = Aux_Desc
        BE_Kardex.Glosa = "SALIDA POR VENTA "
        BE_Kardex.IdMovimiento = ConfigurationManager.AppSettings("mov_sal_venta_pos")
        BE_Kardex.Tipo_movimiento = "S"

        Dim Sec_Det As Integer = 0
        Dim det_kar As Kardex_BE.DetalleBE
        Dim Lista As New List(Of Kardex_BE.DetalleBE)

        For Each row As DataRow In TablA.Rows
            ' Rows flagged flag_no_kardex = "S" produce no stock line. Each kept line copies the
            ' header's IdMovimiento and Fecha, which is why the header is filled before the loop.
            If row.Item("flag_no_kardex") <> "S" Then
                det_kar = New Kardex_BE.DetalleBE
                det_kar.Idmovimiento = BE_Kardex.IdMovimiento
                det_kar.Fecha = BE_Kardex.Fecha
                det_kar.Codigo_UniMed = row.Item("codigo_unimed")
                det_kar.Cantidad = row.Item("cantidad")
                det_kar.Precio_Unitario = CType(row.Item("precio_unitario"), Decimal)
                det_kar.Codigo_Producto = row.Item("codigo_producto")
                Lista.Add(det_kar)
            End If
        Next
        BE_Kardex.Detalles = Lista
    End Sub

    ''' <summary>
    ''' Builds the cash/bank entry for the sale. The header amount is the cash received less the
    ''' change given, so P_Efectivo 100 with SCambio 20 records 80.
    ''' </summary>
    Public Sub Grabar_Detalle_caja_banco()
        BEDetalleCajaVenta.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BEDetalleCajaVenta.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BEDetalleCajaVenta.Fecha = BE.Fecha
        BEDetalleCajaVenta.Glosa = "INGRESO DE DINERO POR VENTA"
        BEDetalleCajaVenta.Codigo_Moneda = cbMoneda.EditValue
        BEDetalleCajaVenta.IdVoucher = 0
        BEDetalleCajaVenta.IdProyecto = 0
        BEDetalleCajaVenta.idvendedor = 0
        BEDetalleCajaVenta.Tipo_Persona = 1
        BEDetalleCajaVenta.IdPersona = Aux_Codigo
        BEDetalleCajaVenta.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
        BEDetalleCajaVenta.Importe = P_Efectivo - SCambio

        Dim det As Detalle_Caja_Banco_BE.DetalleBE
        Dim Lista As New List(Of Detalle_Caja_Banco_BE.DetalleBE)

        ' DataTable.Select with this filter skips payment rows whose method code is 000, so only
        ' the other methods get a detail line, each posted with DH = H.
        For Each row As DataRow In TablA_FPV.Select("codigo_forma_pagoventa<>'000'")
            det = New Detalle_Caja_Banco_BE.DetalleBE
            ' Account and cost centre are looked up again for every row. The account uses the
            ' current calendar year, not the year of BE.Fecha.
            det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("OTRO COMPROBANTE POR COBRAR-VALE DE INGRESO", Now.Year)
            det.Analitico_Contable = Aux_Identidad
            det.Codigo_Concepto = CInt("05")
            det.Glosa = row.Item("forma_pagoventa")
            det.IdPersona = Aux_Codigo
            det.Partida = ""
            det.Centro_Costo = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal")).centro_costo
            det.Codigo_Moneda = cbMoneda.EditValue
            det.Fecha_Emision = Now
            det.Tipo_Persona = 1
            det.Codigo_Documento = "009"
            det.DH = "H"
            det.Importe_Soles = row.Item("importe")
            det.Importe_Dolares = CType(row.Item("importe") / ConfigurationManager.AppSettings("tipo_cambio_pos"), Decimal)
            det.codigo_forma_pagoventa = row.Item("codigo_forma_pagoventa")
            Lista.Add(det)
        Next
        BEDetalleCajaVenta.Detalles = Lista
    End Sub

    ''' <summary>
    ''' Builds the cash-movement header for the sale and a single detail line for the gift card,
    ''' whose glosa carries the card code from txtGiftCard.
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta()
        BE_Mov_CajaVenta.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CajaVenta.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CajaVenta.Fecha = BE.Fecha
        BE_Mov_CajaVenta.Descripcion = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CajaVenta.Codigo_Concepto_Movimiento = "05"
        BE_Mov_CajaVenta.Codigo_Moneda = cbMoneda.EditValue
        BE_Mov_CajaVenta.Codigo_Documento = ""
        BE_Mov_CajaVenta.Flag_Conciliado = "N"
        BE_Mov_CajaVenta.Flag_Contabilizado = "N"
        BE_Mov_CajaVenta.Flag_Inicial = "N"
        BE_Mov_CajaVenta.Automatico = "S"
        BE_Mov_CajaVenta.Responsable = ""
        BE_Mov_CajaVenta.IdVoucher = 0
        BE_Mov_CajaVenta.IdProyecto = 0
        BE_Mov_CajaVenta.Ingreso_Egreso = "I"
        ' This header reads the tipo_cambio setting, while the other builders here read
        ' tipo_cambio_pos.
        BE_Mov_CajaVenta.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
        BE_Mov_CajaVenta.Importe = P_Efectivo - SCambio


        ' Only one detail line is built, whatever the number of payment rows. Its amounts end up
        ' as S_Total and D_Total, the values assigned last below.
        Dim det As New Movimiento_Cuenta_Banco_BE.DetalleBE
        Dim Lista As New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)
        det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("OTRO COMPROBANTE POR COBRAR-VALE DE INGRESO", Now.Year)
        det.Analitico_Contable = Aux_Identidad
        det.Codigo_Concepto = CInt("05")
        det.Glosa = "VENTA DE GIFT CARD | " & Me.txtGiftCard.EditValue
        det.IdPersona = Aux_Codigo
        det.Importe_Soles = S_Total
        det.Importe_Soles = D_Total
        det.Partida = ""
        det.Centro_Costo = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal")).centro_costo
        det.Codigo_Moneda = cbMoneda.EditValue
        det.Fecha_Emision = Now
        det.Tipo_Persona = 1
        det.Codigo_Documento = "009"
        det.DH = "H"
        det.Importe_Soles = S_Total
        det.Importe_Dolares = D_Total

        Lista.Add(det)

        BE_Mov_CajaVenta.Detalles = Lista
    End Sub

    ''' <summary>
    ''' Creates one instalment plan per payment row with tarjeta_cuotas above zero. Each plan holds
    ''' that many instalments, due every 30 days after BE.Fecha.
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta_Cuotas()
        Dim det As Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
        Dim Lista As List(Of Movimiento_Caja_Venta_Cuotas_BE.DetalleBE)
        Dim Nro_Cuota As Integer
        Dim Dias As Integer
        Dim Monto_Cuota As Decimal
        ' BE_Mov_CajaVenta_Cuotas is replaced on each call, so calling this twice does not
        ' duplicate plans. With no instalment rows it ends empty.
        BE_Mov_CajaVenta_Cuotas = New List(Of Movimiento_Caja_Venta_Cuotas_BE)
        Dim det_Cuotas As Movimiento_Caja_Venta_Cuotas_BE

        For Each row As DataRow In TablA_FPV.Rows
            If row.Item("tarjeta_cuotas") > 0 Then
                det_Cuotas = New Movimiento_Caja_Venta_Cuotas_BE
                det_Cuotas.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                det_Cuotas.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
                det_Cuotas.Importe_Total = row.Item("importe")
                Nro_Cuota = 0
                Dias = 0
                Monto_Cuota = Nothing
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' Math.Round with no digits rounds to a whole amount, sending halves to the
                    ' even neighbour, so 250.5 becomes 250.
                    Monto_Cuota = Math.Round(row.Item("importe") / row.Item("tarjeta_cuotas"))
                Else
                    Monto_Cuota = row.Item("importe") / row.Item("tarjeta_cuotas")
                End If
                ' A new list per row keeps each plan's instalments separate from the other plans.
                Lista = New List(Of Movimiento_Caja_Venta_Cuotas_BE.DetalleBE)
                For i As Integer = 0 To row.Item("tarjeta_cuotas") - 1
                    Nro_Cuota = Nro_Cuota + 1
                    ' Dias grows by 30 per instalment, so three instalments fall due 30, 60 and 90
                    ' days after BE.Fecha.
                    Dias = Dias + 30
                    det = New Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
                    det.Cuota = Nro_Cuota
                    det.Fecha = BE.Fecha.AddDays(Dias)
                    det.Glosa = "PAGO POR TARJETA " & row.Item("forma_pagoventa")
                    det.Codigo_Moneda = row.Item("codigo_moneda")
                    det.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
                    ' Format "n" trims the amount to the culture's number format, usually two
                    ' decimals, before it turns back into a Decimal. The last instalment takes
                    ' whatever remains, so 1000 / 3 gives 333.33, 333.33 and 333.34. With
                    ' redondea_igv_pos = "S" the instalments are 333, 333 and 334.
                    det.Importe = CType(Format(Monto_Cuota, "n"), Decimal)
                    If i = row.Item("tarjeta_cuotas") - 1 Then det.Importe = row.Item("importe") - (Nro_Cuota - 1) * det.Importe
                    det.Codigo_Forma_PagoVenta = row.Item("codigo_forma_pagoventa")
                    Lista.Add(det)
                Next
                det_Cuotas.Detalles = Lista
                BE_Mov_CajaVenta_Cuotas.Add(det_Cuotas)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills the gift card POS record from the form and attaches one detail with Secuencia 1 and
    ''' Factor 1, both in state 01. The header amount comes from txtImporteTotal, while the detail
    ''' amount comes from BE.Importe_Total.
    ''' </summary>
    Public Sub Grabar_Gift_POS()
        BEGiftPos.Codigo_Moneda = cbMoneda.EditValue
        BEGiftPos.Fecha = BE.Fecha
        BEGiftPos.Importe = txtImporteTotal.EditValue
        BEGiftPos.Nombre = txtBeneficiario.EditValue
        BEGiftPos.idvendedor = Vend_Codigo
        BEGiftPos.Gift_Card = txtGiftCard.EditValue
        BEGiftPos.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
        BEGiftPos.Codigo_Estado = "01"
        BEGiftPos.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))

        Dim detalle As Gift_Pos_BE.DetalleBE
        Dim lista As New List(Of Gift_Pos_BE.DetalleBE)

        detalle = New Gift_Pos_BE.DetalleBE
        detalle.Secuencia = 1
        detalle.Fecha = BE.Fecha
        detalle.Codigo_Gift = txtGiftCard.EditValue
        detalle.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))
        detalle.DocRefer = ""
        detalle.Beneficiario = txtBeneficiario.EditValue
        detalle.Codigo_Movimiento_Caja = 0
        detalle.Codigo_Moneda = cbMoneda.EditValue
        detalle.Importe = BE.Importe_Total
        detalle.Factor = 1
        detalle.Codigo_Estado = "01"
        detalle.idtransaccion = 0
        lista.Add(detalle)

        BEGiftPos.detalles = lista
    End Sub

    ''' <summary>
    ''' Sends the gift card to the central store. When BEGiftPos is in state 05 it sends BEGiftCard
    ''' through Gift_Card_Sede_Central_BL; otherwise it sends BEGiftPos through Gift_Pos_BL.Nuevo.
    ''' </summary>
    Public Sub Enviar_GiftCard_Central()
        Try
            If BEGiftPos.Codigo_Estado = "05" Then
                Gift_Card_Sede_Central_BL.Nuevo_Detalle(BEGiftCard, True)
            Else
                ' The document id passed is 0 when Codigo_Documento is 000, as set in Cobrar, and
                ' the form's ID otherwise.
                If Not Gift_Pos_BL.Nuevo(BEGiftPos, IIf(Codigo_Documento = "000", 0, ID), Nothing) Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Errors are shown in an alert and not rethrown, so the caller carries on as if the
            ' send had finished.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Sends each gift card listed in Tb_PagoGiftCard to the central store as a detail with Factor
    ''' -1 and state 12, making one Nuevo_Detalle call per row.
    ''' </summary>
    Public Sub Enviar_PagoGiftCard_Central()
        Try
            If Tb_PagoGiftCard.Rows.Count > 0 Then
                For Each row As DataRow In Tb_PagoGiftCard.Rows
                    ' The same BEGiftCard object is reused for every row. Its card, seller, state
                    ' and Detalles are overwritten each time, so it ends holding the last row's
                    ' values.
                    BEGiftCard.Gift_Card = row.Item("gift_card")
                    BEGiftCard.idvendedor = Vend_Codigo
                    BEGiftCard.Codigo_Estado = "01"
                    Dim detalles As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
                    Dim detalle As New Gift_Card_Sede_Central_BE.DetalleBE
                    detalle.Fecha = row.Item("fecha")
                    detalle.Codigo_Gift = row.Item("gift_card")
                    detalle.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))
                    detalle.DocRefer = ""
                    detalle.Beneficiario = txtBeneficiario.EditValue
                    detalle.Codigo_Movimiento_Caja = 0
                    detalle.Codigo_Moneda = row.Item("codigo_moneda")
                    detalle.Importe = row.Item("importe_total")
                    ' Factor -1 here has the opposite sign of the Factor 1 used in
                    ' Grabar_Gift_POS.
                    detalle.Factor = -1
                    detalle.Codigo_Estado = "12"
                    detalles.Add(detalle)
                    BEGiftCard.Detalles = detalles
                    Gift_Card_Sede_Central_BL.Nuevo_Detalle(BEGiftCard, True)
                Next
            End If
        Catch ex As Exception
            ' The Try surrounds the whole loop, so an error on one row stops the remaining rows
            ' from being sent.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Entry point of checkout. Once Validar passes, it either goes straight to payment or asks for
    ''' the document type first.
    ''' </summary>
    Public Sub Cobrar()
        If Not Validar() Then
            Exit Sub
        End If
        ' With flag_gift_card_no_bv_ft_pos = S no document dialog appears, and Codigo_Documento
        ' keeps whatever value it already had.
        If ConfigurationManager.AppSettings("flag_gift_card_no_bv_ft_pos") = "S" Then
            Forma_Pago_Venta("000")
        Else
            Using FM As New FacturaBoletaDocManual
            FM.ShowDialog()
            ' Tag "1" marks a confirmed dialog. Any other value returns to the product panel
            ' through Validar_Panel_Producto(False, 0), and the Using block disposes the dialog
            ' either way.
            If FM.Tag = "1" Then
                Codigo_Documento = FM.Codigo_Documento
                ' Code 000 is validated and paid with an empty string, while 001 and 002 are
                ' passed as they are, and any other code does nothing. Codigo_Documento stays set
                ' for Enviar_GiftCard_Central to read.
                If Codigo_Documento = "000" Then
                    If Not Validar_Documento("") Then Exit Sub
                    Forma_Pago_Venta("")
                ElseIf Codigo_Documento = "001" Then
                    If Not Validar_Documento("001") Then Exit Sub
                    Forma_Pago_Venta("001")
                ElseIf Codigo_Documento = "002" Then
                    If Not Validar_Documento("002") Then Exit Sub
                    Forma_Pago_Venta("002")
                End If
            Else
                Validar_Panel_Producto(False, 0)
            End If
            End Using
        End If
    End Sub

End Class
