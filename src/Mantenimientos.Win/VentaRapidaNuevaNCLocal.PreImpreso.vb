' Prepares a credit note for saving and printing, working on the form's shared fields BE,
' BE_Kardex, Tabla and BE_Mov_CuentaBanco. ventaRapida normalizes the header amounts and flags in
' BE, rewrites each sale detail through modificaDetalle, and then fills the kardex header and
' details from the matching rows of Tabla. Both preImpreso overloads turn Tabla rows plus BE
' header data into rows of the report dataset. They load the layout of the template linked to the
' document series through a temporary file, then preview or print depending on flagPreImpreso.
' grabarMovimientoCuentaBanco fills the bank movement as an income, taking its date from BE.Fecha,
' so it belongs after ventaRapida.
Imports Newtonsoft.Json.Linq

Imports System.Configuration
Imports System.IO
Imports System.Drawing.Printing

Imports DevExpress.XtraReports.UI

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports Utilitarios.Keys
Imports Utilitarios.Log
Imports Utilitarios.JSON
Imports TelviZo.BusinessEntities.Definiciones


Imports Utilitarios

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA DE CREDITO

    Public Sub ventaRapida()
        BE.Codigo_Documento = Codigo_Doc

        BE.Codigo_Estado = "12"
        ' The three amounts are forced non-negative, so a header built with negative values, such
        ' as -118, is stored as 118 before any flag or detail is set.
        BE.Importe_Total = IIf(BE.Importe_Total < 0, BE.Importe_Total * -1, BE.Importe_Total)
        BE.Importe_Impuesto = IIf(BE.Importe_Impuesto < 0, BE.Importe_Impuesto * -1, BE.Importe_Impuesto)
        BE.Importe_SubTotal = IIf(BE.Importe_SubTotal < 0, BE.Importe_SubTotal * -1, BE.Importe_SubTotal)


        BE.Motivo_Sunat = Descripcion_Motivo

        ' The first app setting equal to Codigo_Doc decides the flag. Ticket and comprobante codes
        ' give "N", while manual invoice, manual boleta and nota de venta give "S". The flag later
        ' decides whether series and number come from the typed manual document.
        Select Case Codigo_Doc
            Case ConfigurationManager.AppSettings("doc_ticket_factura")
                BE.Flag_pos_manual = "N"
            Case ConfigurationManager.AppSettings("doc_ticket_boleta")
                BE.Flag_pos_manual = "N"
            Case ConfigurationManager.AppSettings("doc_ticket_notacredito")
                BE.Flag_pos_manual = "N"
            Case ConfigurationManager.AppSettings("doc_factura_manual")
                BE.Flag_pos_manual = "S"
            Case ConfigurationManager.AppSettings("doc_boleta_manual")
                BE.Flag_pos_manual = "S"
            Case ConfigurationManager.AppSettings("doc_notaventa")
                BE.Flag_pos_manual = "S"
            Case ConfigurationManager.AppSettings("doc_comprobante_factura")
                BE.Flag_pos_manual = "N"
            Case ConfigurationManager.AppSettings("doc_comprobante_boleta")
                BE.Flag_pos_manual = "N"
            Case ConfigurationManager.AppSettings("doc_comprobante_notacredito")
                BE.Flag_pos_manual = "N"
            Case Else
                BE.Flag_pos_manual = "S" 'si no se encuentra ningun documento se graba como manual
        End Select


        BE.Flag_notacredito = "N"

        BE.Codigo_documento_pos = Codigo_Doc
        ' Importe_Total is already non-negative after the earlier normalization, so the sign test
        ' here never flips it and the amount on account equals the total.
        BE.Importe_ACuenta = IIf(BE.Importe_Total < 0, BE.Importe_Total * -1, BE.Importe_Total)
        BE.Fecha_Cancelacion = Now.Date
        BE.tipo_notacredito = 0
        BE.Idtransaccion_referencia = 0
        ' Manual documents take the typed date and a number in "serie-numero" form. For example
        ' "001-345" gives series 1 and number 345 through Val. A text without a dash makes
        ' partes(1) throw, and Val returns 0 for a part that starts with a letter.
        If BE.Flag_pos_manual = "S" Then

            BE.Fecha = Fecha_DocManual.Date
            BE.Documento = Documento_Manual

            Dim partes() As String = Documento_Manual.Split("-")

            BE.Numero_Serie = Val(partes(0))
            BE.Numero_Documento = Val(partes(1))

        Else
            ' Non-manual documents keep series and number at zero and an empty document text here.
            ' preImpreso later looks up the template using that zero series.
            BE.Fecha = Now.Date
            BE.Numero_Serie = 0
            BE.Numero_Documento = 0
            BE.Documento = String.Empty
        End If
        'ACTUALIZACION DE DETALLES
        For Each det As DocumentoVenta_BE.DetalleBE In BE.Detalles
            ' Each detail is handed over by its product code. modificaDetalle only rewrites
            ' details whose Secuencia is still 0, so a detail already replaced in an earlier pass
            ' is not rewritten again.
            modificaDetalle(det.Codigo_Producto)
        Next
        'KARDEX
        BE_Kardex.Codigo_Documento = "008"
        BE_Kardex.Tipo_Cambio_Almacen = ConfigurationManager.AppSettings("tipo_cambio")
        BE_Kardex.Codigo_Moneda = "01"
        BE_Kardex.IdMovimiento = 3
        BE_Kardex.Glosa = "SALIDA POR VENTA "
        BE_Kardex.Nombre = BE.Nombre
        For Each det As Kardex_BE.DetalleBE In BE_Kardex.Detalles
            ' Each kardex detail is matched to Tabla by its current product code. row(0) assumes
            ' at least one match; an empty result throws. The code is then swapped for
            ' codigo_producto_new, and prices, costs, sequence and consignment flag come from the
            ' same row.
            Dim row() As DataRow = Tabla.Select("codigo_producto ='" & det.Codigo_Producto & "'")
            Dim newrow() As DataRow = Tabla.Select("codigo_producto ='" & row(0)("codigo_producto_new") & "'")

            det.Codigo_Producto = row(0)("codigo_producto_new")
            det.Idmovimiento = 3
            det.Precio_Unitario = CDec(row(0)("precio_unitario"))
            det.Costo_Movimiento = CDec(row(0)("costo_unitario"))
            det.Costo_MovimientoD = CDec(row(0)("costo_unitariod"))
            det.Secuencia = CInt(row(0)("secuencia"))
            det.flag_consignacion = CStr(row(0)("flag_consignacion"))
        Next

        ' Starts the bank amount at zero; grabarMovimientoCuentaBanco later sets it to Total.
        BE_Mov_CuentaBanco.Importe = 0D  'monto de la operacion en la moneda del banco.
    End Sub

    ''' <summary>
    ''' Builds one report row per Tabla row, with no quantity filter. Header totals are repeated on
    ''' every row, and the running tax sum means the last row holds the full tax.
    ''' </summary>
    Public Sub preImpreso(id As Integer)
        Try
            Dim dsRpt As New DataSet
            ' The dataset returned here supplies the column layout of table 0, and rows are
            ' appended to it.
            dsRpt = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()
            Dim fila As DataRow
            Dim item As Integer = 0
            Dim totalIGV As Decimal = 0
            Dim Unidad_medida As New Unidad_Medida_BE
            Dim porc_descuento As Decimal = 0

            For Each row As DataRow In Tabla.Rows

                fila = dsRpt.Tables(0).NewRow()
                fila("fecha") = BE.Fecha
                fila("cliente") = Aux_Desc
                fila("cliente_direccion") = Aux_direccion
                fila("cliente_ruc") = BE.Identidad
                fila("cantidad") = row("cantidad")

                fila("descripcion") = row("producto")
                ' A null unit code prints a blank unit. Otherwise the abbreviation is fetched once
                ' for each row.
                If IsDBNull(row("codigo_unimed")) Then
                    fila("unidad_medida") = ""
                Else
                    Unidad_medida = Unidad_Medida_BL.Obetener(row("codigo_unimed"))
                    fila("unidad_medida") = Unidad_medida.Abreviado
                End If
                fila("codigo_producto") = row("codigo_producto")


                fila("pu") = row("precio_unitario")

                'AQUI APLICA LOS DESCUENTOS


                porc_descuento = IIf(IsDBNull(row("porc_descuento")), 0, row("porc_descuento"))

                ' A null discount counts as 0. The discount columns are filled only when it is
                ' positive. For example, price 50 with 10% gives pu_con_descuento 45 and the
                ' labels "10.00 %" and "-10.00 %".
                If porc_descuento > 0 Then


                    fila("porc_dscto") = Format(porc_descuento, "0.00") & " %"
                    fila("porc_dscto_negativo") = Format(porc_descuento * -1, "0.00") & " %"
                    fila("pu_con_descuento") = row("precio_unitario") - (row("precio_unitario") * (porc_descuento / 100))

                Else

                End If

                fila("importe") = row("importe_total")

                If porc_descuento > 0 Then


                    ' Stored as text with two decimals. Price 50, quantity 2 and 10% give 100 - 10
                    ' = "90.00"; without a discount it is simply price times quantity.
                    fila("importe_subtotal_item") = Format((row("precio_unitario") * row("cantidad")) - ((row("precio_unitario") * (porc_descuento / 100)) * row("cantidad")), "0.00")

                Else

                    fila("importe_subtotal_item") = Format((row("precio_unitario") * row("cantidad")), "0.00")

                End If

                ' totalIGV accumulates across rows, so row n carries the tax of rows 1..n.
                totalIGV = totalIGV + row("importe_impuesto")
                fila("nro_documento") = Format(BE.Numero_Documento, "000000")

                fila("porcentaje_igv") = Fix(BE.Porc_impuesto).ToString() & "%"
                fila("simbolo_moneda") = IIf(BE.Codigo_Moneda = "01", "S/ ", "US$")
                ' For currency "02" the header amounts are divided by the tipo_cambio setting. For
                ' example, a total of 370 with rate 3.70 gives 100. Any other currency code leaves
                ' the four total columns unset.
                If BE.Codigo_Moneda = "01" Then
                    fila("total_inafecto") = BE.Importe_InAfecto
                    fila("total_afecto") = BE.Importe_SubTotal
                    fila("total_igv") = totalIGV
                    fila("total") = BE.Importe_Total
                ElseIf BE.Codigo_Moneda = "02" Then
                    fila("total_inafecto") = Convert.ToDouble(BE.Importe_InAfecto) / ConfigurationManager.AppSettings("tipo_cambio")
                    fila("total_afecto") = Convert.ToDouble(BE.Importe_SubTotal) / ConfigurationManager.AppSettings("tipo_cambio")
                    fila("total_igv") = Convert.ToDouble(totalIGV) / ConfigurationManager.AppSettings("tipo_cambio")
                    fila("total") = Convert.ToDouble(BE.Importe_Total) / ConfigurationManager.AppSettings("tipo_cambio")
                End If


                ' Format "n" adds group separators, such as "1,234.50" under a culture with comma
                ' grouping. The commas are stripped to "1234.50" before Numeros_Letras, and the
                ' currency name follows the code.
                fila("total_letras") = Numeros_Letras(Format(fila("total"), "n").Replace(",", "")) & " " & IIf(BE.Codigo_Moneda = "01", "NUEVOS SOLES", "DOLARES AMERICANOS")

                dsRpt.Tables(0).Rows.Add(fila)

            Next
            ' Marks the appended rows as unchanged before the dataset is bound to the report.
            dsRpt.Tables(0).AcceptChanges()
            'SETEO DEL REPORTE
            Dim report As New Reportes.Win.RptDocumentoVenta
            ' LoadLayout reads from a file, so the stored template text is written to a random
            ' temp path and deleted right after loading.
            Dim ArchivoRepx As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_repx"

            Dim serie As New Documento_Serie_BE
            Dim ObjPlantilla As New Plantilla_BE
            ' The template comes from the series of this document code and number series. An
            ' Idplantilla of 0 means none is configured; the user is warned and nothing is
            ' printed.
            serie = Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)
            If serie.Idplantilla = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro una plantilla de impresión para este documento.", "", My.Resources.warning)
                Exit Sub
            End If
            ObjPlantilla = Plantilla_BL.Obtener(serie.Idplantilla)
            File.WriteAllText(ArchivoRepx, ObjPlantilla.Archivo)

            report.LoadLayout(ArchivoRepx)
            report.SqlConnection1.ConnectionString = General.Conexion
            report.DataSource = dsRpt
            ' The delete is reached only when writing and loading succeed. An exception before it
            ' goes to the Catch and leaves the temp file behind.
            File.Delete(ArchivoRepx)


            ' When flagPreImpreso is true the report opens in preview. Otherwise it goes straight
            ' to the printer with the margins warning turned off.
            If flagPreImpreso = True Then
                report.ShowPreview()
            Else
                report.ShowPrintMarginsWarning = False
                report.Print()
            End If
        Catch ex As Exception
            ' Any failure above ends here as an alert showing the exception message; nothing is
            ' rethrown to the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites, in place, every detail with this product code and Secuencia 0 from the first Tabla
    ''' row with that code. The detail takes the new code, product name, price, quantities, sequence
    ''' and amounts. A missing Tabla row makes row_item(0) throw.
    ''' </summary>
    Public Sub modificaDetalle(codigo_producto As String)

        For Each row As DocumentoVenta_BE.DetalleBE In BE.Detalles
            If codigo_producto = row.Codigo_Producto And row.Secuencia = 0 Then
                Dim row_item() As DataRow = Tabla.Select("codigo_producto ='" & codigo_producto & "'")
                Dim newrow() As DataRow = Tabla.Select("codigo_producto ='" & row_item(0)("codigo_producto_new") & "'")
                row.Codigo_Producto = row_item(0)("codigo_producto_new")
                row.Precio_Unitario = CDec(row_item(0)("precio_unitario"))
                ' The subtotal is importe_subtotal minus importe_impuesto, so 118 and 18 give 100.
                ' Math.Round uses banker's rounding at two decimals.
                row.Importe_SubTotal = Math.Round((row_item(0)("importe_subtotal") - row_item(0)("importe_impuesto")), 2)
                row.Importe_Impuesto = Math.Round(row_item(0)("importe_impuesto"), 2)
                row.Importe_Total = CDec(row_item(0)("importe_total"))
                row.Cantidad = CDec(row_item(0)("cantidad_new"))
                row.Secuencia = CInt(row_item(0)("secuencia"))
                row.Cantidad_Regalo = CDec(row_item(0)("cantidad_regalo"))
                row.Producto = CStr(row_item(0)("producto_new"))

            End If
        Next

    End Sub
    ''' <summary>
    ''' Works like the overload with an id, but skips zero-quantity rows, applies no discount or
    ''' currency conversion, and leaves the printer margins warning on. The total column is a
    ''' running sum of item subtotals, not BE.Importe_Total.
    ''' </summary>
    Public Sub preImpreso()
        Try
            Dim dsRpt As New DataSet
            Dim fila As DataRow
            Dim item As Integer = 0
            Dim totalIGV As Decimal = 0
            Dim Unidad_medida As New Unidad_Medida_BE

            dsRpt = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()
            Dim porc_descuento As Decimal = 0
            Dim total_neot As Decimal = 0
            Dim dtt As DataRow()
            Dim i As Integer

            ' Rows with zero quantity are left out. The amounts below divide by cantidad, and that
            ' division would fail on zero.
            dtt = Tabla.Select("cantidad<>0")

            For i = 0 To dtt.Length - 1

                Dim row As DataRow = dtt(i)


                fila = dsRpt.Tables(0).NewRow()
                fila("fecha") = BE.Fecha
                fila("cliente") = Aux_Desc
                fila("cliente_direccion") = Aux_direccion
                fila("cliente_ruc") = BE.Identidad
                fila("cantidad") = row("cantidad")

                fila("descripcion") = row("producto")
                If IsDBNull(row("codigo_unimed")) Then
                    fila("unidad_medida") = ""
                Else
                    Unidad_medida = Unidad_Medida_BL.Obetener(row("codigo_unimed"))
                    fila("unidad_medida") = Unidad_medida.Abreviado
                End If
                fila("codigo_producto") = row("codigo_producto")
                fila("pu") = row("precio_unitario")

                ' Dividing by the quantity and multiplying back returns the row total, apart from
                ' rounding in the division.
                fila("importe") = (row("importe_total") / row("cantidad")) * row("cantidad")


                fila("importe_subtotal_item") = (row("importe_subtotal") / row("cantidad")) * row("cantidad")

                fila("total_inafecto") = BE.Importe_InAfecto
                fila("total_afecto") = BE.Importe_SubTotal
                totalIGV = totalIGV + row("importe_impuesto")
                fila("total_igv") = totalIGV

                ' Each row shows the subtotal accumulated so far. Subtotals of 100 and 50 give 100
                ' on the first row and 150 on the second, and the words line follows that running
                ' value.
                total_neot = total_neot + ((row("importe_subtotal") / row("cantidad")) * row("cantidad"))
                fila("total") = total_neot


                fila("total_letras") = Numeros_Letras(Format(fila("total"), "n").Replace(",", "")) & " " & IIf(BE.Codigo_Moneda = "01", "NUEVOS SOLES", "DOLARES AMERICANOS")
                fila("nro_documento") = Format(BE.Numero_Documento, "000000")

                fila("porcentaje_igv") = Fix(BE.Porc_impuesto).ToString() & "%"
                fila("simbolo_moneda") = IIf(BE.Codigo_Moneda = "01", "S/ ", "US$")
                dsRpt.Tables(0).Rows.Add(fila)

            Next
            dsRpt.Tables(0).AcceptChanges()
            'SETEO DEL REPORTE
            Dim report As New Reportes.Win.RptDocumentoVenta
            Dim ArchivoRepx As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_repx"

            Dim serie As New Documento_Serie_BE
            Dim ObjPlantilla As New Plantilla_BE
            ' Same template lookup as the other overload; without a template the user is alerted
            ' and nothing is printed.
            serie = Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)
            If serie.Idplantilla = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro una plantilla para el documento, no se enviará la impresión.", "", My.Resources.problema)
                Exit Sub
            End If
            ObjPlantilla = Plantilla_BL.Obtener(serie.Idplantilla)
            File.WriteAllText(ArchivoRepx, ObjPlantilla.Archivo)

            report.LoadLayout(ArchivoRepx)
            report.SqlConnection1.ConnectionString = General.Conexion
            report.DataSource = dsRpt
            File.Delete(ArchivoRepx)
            If flagPreImpreso = True Then
                report.ShowPreview()
            Else
                report.Print()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the bank movement as an automatic income ("I") in currency "01". Bank, account and
    ''' exchange rate come from app settings, the date from BE.Fecha, and the amount from the form's
    ''' Total.
    ''' </summary>
    Public Sub grabarMovimientoCuentaBanco()
        '*************************************************************
        ' Ingreso por Devolucion
        '*************************************************************
        BE_Mov_CuentaBanco.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CuentaBanco.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CuentaBanco.Fecha = BE.Fecha
        BE_Mov_CuentaBanco.Descripcion = "INGRESO DEVOLUCION DE VENTA"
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
        BE_Mov_CuentaBanco.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
        BE_Mov_CuentaBanco.Importe = Total

    End Sub

End Class
