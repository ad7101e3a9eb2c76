' Prints the sales document being edited by turning the form's detail table TB and its header
' controls into rows of the dataset from Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta, then
' previewing a report whose layout is stored as text in the selected series row of TB_Serie. When
' BE.Idliqconripley is positive, TB is first swapped for a one-line-per-brand summary, and the
' original is put back in the Finally block. The rgImpresion option picks between one report row
' per detail line and one row per parent product and color with quantities spread across sizes.
' Header values such as client, totals and amount in words are repeated on every report row.
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Reportes.Win
Imports DevExpress.XtraBars

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Procesos"

#Region "Imprimir"
    ''' <summary>
    ''' Does nothing unless the record has an id; every failure, including a missing template, ends
    ''' in an alert rather than an exception to the caller.
    ''' </summary>
    Sub Imprimir()
        ' Holds a copy of TB only while the brand summary replaces it, so Finally can restore the
        ' form's real detail lines even after an early Return or an exception.
        Dim tbdetalcopy As DataTable = Nothing
        Try
            Dim TB_Marca As New DataTable
            ' Only a record with a positive id is printed; otherwise the method falls through
            ' without any message.
            If _Id_Registro > 0 Then

                Dim Vdata As New DataSet
                Dim idcolumncont As Integer = 0

                Dim Bemoneda As New Moneda_BE
                Dim Blmoneda As New Moneda_BL
                Dim BEProducto As New Producto_BE


                ' Only Tables(0) of this dataset is filled below, and the report later binds it by
                ' the member name TB_DOCUMENTO_VENTA.
                Vdata = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta

                ' Its Moneda_reporte text is appended after every amount written in words.
                Bemoneda = Blmoneda.traerMonedaPorID(cbMoneda.EditValue)


                ' In this mode the item lines are collapsed into one line per brand before either
                ' print mode runs, so both modes read the summary instead of TB's own rows.
                If BE.Idliqconripley > 0 Then
                    TB_Marca = Marca_BL.Listar_Todos("")

                    Dim dtresult As New DataTable
                    dtresult.Columns.Add("codigo_producto", GetType(String))
                    dtresult.Columns.Add("codigo_unimed", GetType(String))
                    dtresult.Columns.Add("descripcion", GetType(String))
                    dtresult.Columns.Add("cantidad", GetType(String))
                    dtresult.Columns.Add("precio_unitario", GetType(String))
                    dtresult.Columns.Add("importe_subtotal_item", GetType(String))
                    dtresult.Columns.Add("importe_total", GetType(String))
                    dtresult.Columns.Add("producto", GetType(String))
                    ' The numeric columns default to 0 and the parent, color and size columns to
                    ' "", so Normal mode can format and read them without meeting DBNull on the
                    ' summary rows.
                    dtresult.Columns.Add("importe_impuesto", GetType(Decimal)).DefaultValue = 0D
                    dtresult.Columns.Add("descuento", GetType(Decimal)).DefaultValue = 0D
                    dtresult.Columns.Add("porc_descuento", GetType(Decimal)).DefaultValue = 0D
                    dtresult.Columns.Add("glosa", GetType(String))
                    dtresult.Columns.Add("unidad_medida", GetType(String))
                    dtresult.Columns.Add("numero_guia", GetType(String))
                    dtresult.Columns.Add("codigo_padre", GetType(String)).DefaultValue = ""
                    dtresult.Columns.Add("producto_padre", GetType(String)).DefaultValue = ""
                    dtresult.Columns.Add("producto2", GetType(String))
                    dtresult.Columns.Add("codigo_color", GetType(String)).DefaultValue = ""
                    dtresult.Columns.Add("color", GetType(String)).DefaultValue = ""
                    dtresult.Columns.Add("talla", GetType(String)).DefaultValue = ""
                    dtresult.AcceptChanges()

                    ' Brands with no detail lines produce no row, and the output order follows
                    ' TB_Marca, not the order of the lines in TB.
                    For Each r As DataRow In TB_Marca.Rows
                        ' The filter is built by concatenating the brand code, so a code
                        ' containing a quote would change the expression.
                        Dim fillrows() As DataRow = TB.Select("codigo_marca='" & r("codigo_marca") & "'")

                        For i As Integer = 0 To fillrows.Length - 1
                            Dim rowresult As DataRow = fillrows(i)
                            Dim drresult As DataRow = dtresult.NewRow
                            drresult.Item("codigo_producto") = ""
                            drresult.Item("codigo_unimed") = "01"
                            drresult.Item("descripcion") = r("marca") & " " & txtObs.EditValue
                            drresult.Item("producto") = r("marca") & " " & txtObs.EditValue
                            ' Example: two lines of one brand with cantidad 3 and 2 and subtotals
                            ' 30 and 20 give one row with cantidad 5 and importe_subtotal_item 50;
                            ' the description is the brand name plus the observation text.
                            drresult.Item("cantidad") = TB.Compute("sum(cantidad)", "codigo_marca='" & r("codigo_marca") & "'")
                            drresult.Item("importe_subtotal_item") = TB.Compute("sum(importe_subtotal_item)", "codigo_marca='" & r("codigo_marca") & "'")
                            ' Unit price and total are not summed, so the summary rows print 0.00
                            ' in those columns.
                            drresult.Item("importe_total") = 0
                            drresult.Item("precio_unitario") = 0
                            dtresult.Rows.Add(drresult)
                            ' Leaving after the first match is what limits the output to one row
                            ' per brand; the sums above already cover all of the brand's lines.
                            Exit For
                        Next
                    Next

                    dtresult.AcceptChanges()

                    ' The copy is taken before the swap so the Finally block has the full detail
                    ' to restore.
                    tbdetalcopy = TB.Copy

                    ' From here until Finally, TB refers to the summary table.
                    TB = dtresult
                End If


                ' Each case appends rows to Vdata.Tables(0); any other option value adds no rows,
                ' but the report is still shown.
                Select Case rgImpresion.EditValue
                    Case Definiciones.eModoImpresion.Normal

                        ' Normal mode writes one report row per TB row, in TB's order.
                        For Each r As DataRow In TB.Rows
                            Dim newRow As DataRow = Vdata.Tables(0).NewRow
                            newRow.Item("fecha") = deFechaEmision.EditValue
                            newRow.Item("cliente") = busCliente.Tabla.Rows(0).Item("persona")
                            newRow.Item("cliente_direccion") = busCliente.Tabla.Rows(0).Item("direccion")
                            newRow.Item("cliente_ruc") = busCliente.Tabla.Rows(0).Item("numero_identidad")
                            newRow.Item("cantidad") = r.Item("cantidad")
                            newRow.Item("descripcion") = r.Item("producto")
                            newRow.Item("codigo_producto") = r.Item("codigo_producto")
                            ' FormatNumber turns the amounts into two-decimal strings, so the
                            ' report receives text rather than numbers for these columns.
                            newRow.Item("pu") = FormatNumber(r.Item("precio_unitario"), 2)
                            newRow.Item("importe") = FormatNumber(r.Item("importe_total"), 2)
                            newRow.Item("importe_subtotal_item") = FormatNumber(r.Item("importe_subtotal_item"), 2)
                            newRow.Item("importe_impuesto_item") = FormatNumber(r.Item("importe_impuesto"), 2)
                            newRow.Item("importe_total_item") = FormatNumber(r.Item("importe_total"), 2)
                            newRow.Item("importe_descuento_item") = FormatNumber(r.Item("descuento"), 2)
                            newRow.Item("porc_dscto") = FormatNumber(r.Item("porc_descuento"), 2)

                            ' Document totals are copied into every row, so the report can show
                            ' them from any row.
                            newRow.Item("total_descuento") = FormatNumber(txtDescuento.EditValue, 2)
                            newRow.Item("total_inafecto") = FormatNumber(txtInafecto.EditValue, 2)
                            newRow.Item("total_afecto") = FormatNumber(txtSubTotal.EditValue, 2)
                            newRow.Item("total_igv") = FormatNumber(txtImpuesto.EditValue, 2)
                            newRow.Item("total") = FormatNumber(BE.Importe_Total, 2)

                            newRow.Item("porcentaje_percepcion") = txtPorcPercepcion.EditValue
                            newRow.Item("importe_percepcion") = txtImportePercepcion.EditValue


                            newRow.Item("glosa_det") = r.Item("glosa")
                            newRow.Item("unidad_medida") = r.Item("unidad_medida")
                            ' The amount is formatted with thousands separators, then the commas
                            ' are stripped before conversion to words; for example 1,234.50
                            ' becomes "1234.50", and the currency text follows the words.
                            newRow.Item("total_letras") = Definiciones.Numeros_Letras(Format(txtTotal.EditValue, "n").Replace(",", "")).ToUpper & " " & Bemoneda.Moneda_reporte
                            newRow.Item("subtotal_letras") = Definiciones.Numeros_Letras(Format(txtSubTotal.EditValue, "n").Replace(",", "")).ToUpper & " " & Bemoneda.Moneda_reporte
                            ' Zero-padding gives fixed widths: number 45 prints as "0000045", and
                            ' series 1 prints as "001".
                            newRow.Item("nro_documento") = Format(txtNumero.EditValue, "0000000")
                            newRow.Item("nro_serie") = Format(cbSerie.EditValue, "000")
                            newRow.Item("tipo_documento") = busDocumento.Tabla.Rows(0).Item("abreviado")
                            ' Fix drops the fraction, so a rate of 18.5 prints as "18%".
                            newRow.Item("porcentaje_igv") = Fix(cbIGV.EditValue).ToString & "%"
                            ' Currency code "01" gets "S/ " and any other code gets "US$".
                            newRow.Item("simbolo_moneda") = If(cbMoneda.EditValue = "01", "S/ ", "US$")
                            newRow.Item("glosa") = txtObs.EditValue
                            ' The reference description is printed only when a reference document
                            ' code is set.
                            newRow.Item("documento_referencia") = IIf(busDocRef.Codigo = Nothing, "", busDocRef.Descripcion)
                            newRow.Item("forma_pago") = cbFormaPago.Text
                            ' A guide number is kept only if it contains "GR"; a null or any other
                            ' value prints as an empty string.
                            newRow.Item("numero_guia_detalle") = IIf(InStr(IIf(IsDBNull(r.Item("numero_guia")), "", r.Item("numero_guia")), "GR") <> 0, r.Item("numero_guia"), "")
                            newRow.Item("codigo_padre") = IIf(IsDBNull(r.Item("codigo_padre")), "", r.Item("codigo_padre"))
                            ' When producto2 is null, the parent product name is used instead.
                            newRow.Item("producto2") = IIf(IsDBNull(r.Item("producto2")), r.Item("producto_padre"), r.Item("producto2"))
                            newRow.Item("codigo_color") = IIf(IsDBNull(r.Item("codigo_color")), "", r.Item("codigo_color"))
                            newRow.Item("talla") = IIf(IsDBNull(r.Item("talla")), "", r.Item("talla"))


                            ' The product is fetched by the line's code to get its brand code, and
                            ' the brand name is then looked up in TB_Marca.
                            If BE.Idliqconripley > 0 Then
                                BEProducto = Producto_BL.Obtener(r("codigo_producto"))

                                Dim fillrows() As DataRow = TB_Marca.Select("codigo_marca='" & BEProducto.Codigo_Marca & "'")

                                For i As Integer = 0 To fillrows.Length - 1
                                    Dim rowresult As DataRow = fillrows(i)

                                    ' If several brand rows match, the last one's name is kept;
                                    ' with no match, the marca column is left unset.
                                    newRow.Item("marca") = rowresult.Item("marca")
                                Next
                            End If


                            Vdata.Tables(0).Rows.Add(newRow)
                        Next

                    ' Detailed mode prints one row per parent product and color combination, with
                    ' a size-by-size quantity string; a heading row listing the sizes comes before
                    ' the first group.
                    Case Definiciones.eModoImpresion.Detallado

                        Dim xcodPadre As String = ""
                        Dim xtalla As String = ""
                        Dim xratioCantidad As Integer = 0
                        Dim xtipodecatalogo As Integer = 0

                        Dim xcolor As String = ""
                        Dim xcodigocolor As String = ""
                        Dim xtallaanterior As String = ""
                        Dim xcabecera As String = ""
                        Dim xcabecera2 As String = ""

                        ' Collects the distinct parent and color groups, with the price, discount,
                        ' unit and product code taken from the first detail line of each group.
                        Dim dtpadre As New DataTable("Padre")
                        dtpadre.Columns.Add("llave")
                        dtpadre.Columns.Add("codigo_padre")
                        dtpadre.Columns.Add("producto_padre")
                        dtpadre.Columns.Add("codigo_color")
                        dtpadre.Columns.Add("color")
                        dtpadre.Columns.Add("precio_unitario")
                        dtpadre.Columns.Add("porc_descuento")
                        dtpadre.Columns.Add("unidad_medida")
                        dtpadre.Columns.Add("codigo_producto")

                        TBCopia = TB
                        ' The distinct check below compares each row only with the previous key,
                        ' so it relies on the rows arriving ordered by codigo_padre and color.
                        TBCopia = SortedDataTable(TB, "codigo_padre ASC, color ASC")

                        For Each r As DataRow In TBCopia.Rows
                            Dim newRowpadre As DataRow = dtpadre.NewRow

                            ' The key is the parent code followed by the color; a new key starts a
                            ' group, and repeated keys are skipped.
                            If xcodigocolor <> r.Item("codigo_padre") & r.Item("color") Then
                                xcodigocolor = r.Item("codigo_padre") & r.Item("color")
                                newRowpadre.Item("llave") = r.Item("codigo_padre") & r.Item("color")
                                newRowpadre.Item("codigo_padre") = r.Item("codigo_padre")
                                newRowpadre.Item("producto_padre") = r.Item("producto_padre")
                                newRowpadre.Item("codigo_color") = r.Item("codigo_color")
                                newRowpadre.Item("color") = r.Item("color")
                                newRowpadre.Item("precio_unitario") = r.Item("precio_unitario")
                                newRowpadre.Item("porc_descuento") = r.Item("porc_descuento")
                                newRowpadre.Item("unidad_medida") = r.Item("unidad_medida")
                                newRowpadre.Item("codigo_producto") = r.Item("codigo_producto")

                                dtpadre.Rows.Add(newRowpadre)

                            End If
                        Next


                        ' The same previous-value check is used to collect distinct sizes, here
                        ' from rows ordered by talla; for example, sizes M, S, S yield the
                        ' headings M and S.
                        TBCopia = SortedDataTable(TB, "talla ASC")
                        Dim dttallacabecera As New DataTable("Tallas")
                        dttallacabecera.Columns.Add("talla")

                        For Each r As DataRow In TBCopia.Rows
                            ' The loop compares against xtallaanterior, which starts as "", so a
                            ' row with an empty size never adds a heading.
                            If r.Item("talla") <> xtallaanterior Then
                                Dim newRowtalla As DataRow = dttallacabecera.NewRow

                                xtallaanterior = r.Item("talla")

                                newRowtalla.Item("talla") = r.Item("talla")

                                dttallacabecera.Rows.Add(newRowtalla)
                            End If
                        Next


                        ' For each group, the loops below total its amounts and build two parallel
                        ' strings: the size headings and the quantity per size.
                        For Each r As DataRow In dtpadre.Rows
                            Dim cantidadtotal As Integer = 0
                            Dim cantidadtotal2 As String = ""
                            Dim detallesuma As Decimal = 0
                            Dim detallesuma2 As Decimal = 0
                            Dim detallesuma3 As Decimal = 0
                            Dim detallesuma4 As Decimal = 0

                            Dim detallegr As String = ""

                            Dim detallerowtallacant As Integer = 0

                            Dim procequal As Boolean = False

                            xtalla = ""

                            Dim newRow As DataRow = Vdata.Tables(0).NewRow


                            For Each r2 As DataRow In TB.Rows
                                ' Null colors are compared as "", so lines without a color group
                                ' together under the same parent.
                                If r.Item("codigo_padre") = r2.Item("codigo_padre") And IIf(IsDBNull(r.Item("color")), "", r.Item("color")) = IIf(IsDBNull(r2.Item("color")), "", r2.Item("color")) Then
                                    cantidadtotal = cantidadtotal + r2.Item("cantidad")
                                    detallesuma = detallesuma + r2.Item("importe_total")
                                    detallesuma2 = detallesuma2 + r2.Item("importe_subtotal_item")
                                    detallesuma3 = detallesuma3 + r2.Item("importe_impuesto")
                                    detallesuma4 = detallesuma4 + r2.Item("descuento")

                                    detallegr = detallegr & IIf(InStr(IIf(IsDBNull(r2.Item("numero_guia")), "", r2.Item("numero_guia")), "GR") <> 0, r2.Item("numero_guia"), "") & " - "
                                End If
                            Next

                            ' Only the first matching line is needed to enter the block; the Exit
                            ' For below stops the outer scan, so the size strings are built once
                            ' per group.
                            For Each rd As DataRow In TB.Rows
                                If r.Item("codigo_padre") & r.Item("color") = rd.Item("codigo_padre") & rd.Item("color") Then

                                    ' Every size heading is visited for every group, so the
                                    ' quantity string always has one slot per size, in heading
                                    ' order.
                                    For Each rt As DataRow In dttallacabecera.Rows
                                        xtalla = xtalla & "  " & rt.Item("talla") & " - "
                                        procequal = False

                                        For Each rdd As DataRow In TB.Rows
                                            If r.Item("codigo_padre") & r.Item("color") = rdd.Item("codigo_padre") & rdd.Item("color") Then
                                                If rt.Item("talla") = rdd.Item("talla") Then
                                                    ' Several lines of the same group and size add into
                                                    ' one count, which is reset after it is written.
                                                    detallerowtallacant = detallerowtallacant + CInt(rdd.Item("cantidad"))
                                                    procequal = True
                                                End If
                                            End If
                                        Next

                                        ' Counts are padded to three digits, and a size the group
                                        ' lacks prints as "000". Example: with sizes M and S and
                                        ' two S lines of 2 and 1, the string becomes " 000 -  003
                                        ' - ".
                                        If procequal = True Then
                                            cantidadtotal2 = cantidadtotal2 & " " & String.Format("{0:000}", detallerowtallacant) & " - "
                                            detallerowtallacant = 0
                                        ElseIf procequal = False Then
                                            cantidadtotal2 = cantidadtotal2 & " " & "000 - "
                                        End If
                                    Next
                                    Exit For
                                End If
                            Next

                            ' xcabecera starts empty, so the first group always writes a heading
                            ' row; a later group writes one only when its size string differs from
                            ' the last heading written.
                            If xtalla <> xcabecera Then
                                newRow.Item("fecha") = deFechaEmision.EditValue
                                newRow.Item("cliente") = busCliente.Tabla.Rows(0).Item("persona")
                                newRow.Item("cliente_direccion") = busCliente.Tabla.Rows(0).Item("direccion")
                                newRow.Item("cliente_ruc") = busCliente.Tabla.Rows(0).Item("numero_identidad")
                                newRow.Item("cantidad") = ""
                                newRow.Item("descripcion") = ""
                                newRow.Item("codigo_producto") = ""
                                newRow.Item("pu") = ""
                                newRow.Item("importe") = ""
                                newRow.Item("importe_subtotal_item") = ""
                                newRow.Item("importe_impuesto_item") = ""
                                newRow.Item("importe_total_item") = ""
                                newRow.Item("importe_descuento_item") = ""
                                newRow.Item("porc_dscto") = ""
                                ' Unlike the item rows, the heading row stores these totals as raw
                                ' values and does not pass them through FormatNumber.
                                newRow.Item("total_descuento") = txtDescuento.EditValue
                                newRow.Item("total_inafecto") = txtInafecto.EditValue
                                newRow.Item("total_afecto") = txtSubTotal.EditValue
                                newRow.Item("total_igv") = txtImpuesto.EditValue
                                newRow.Item("total") = BE.Importe_Total
                                newRow.Item("porcentaje_percepcion") = txtPorcPercepcion.EditValue
                                newRow.Item("importe_percepcion") = txtImportePercepcion.EditValue
                                newRow.Item("glosa_det") = ""
                                newRow.Item("unidad_medida") = ""
                                newRow.Item("total_letras") = Definiciones.Numeros_Letras(Format(txtTotal.EditValue, "n").Replace(",", "")).ToUpper & " " & Bemoneda.Moneda_reporte
                                newRow.Item("subtotal_letras") = Definiciones.Numeros_Letras(Format(txtSubTotal.EditValue, "n").Replace(",", "")).ToUpper & " " & Bemoneda.Moneda_reporte
                                newRow.Item("nro_documento") = Format(txtNumero.EditValue, "0000000")
                                newRow.Item("nro_serie") = Format(cbSerie.EditValue, "000")
                                newRow.Item("tipo_documento") = busDocumento.Tabla.Rows(0).Item("abreviado")
                                newRow.Item("porcentaje_igv") = Fix(cbIGV.EditValue).ToString & "%"
                                newRow.Item("simbolo_moneda") = If(cbMoneda.EditValue = "01", "S/ ", "US$")
                                newRow.Item("glosa") = txtObs.EditValue
                                newRow.Item("documento_referencia") = IIf(busDocRef.Codigo = Nothing, "", busDocRef.Descripcion)
                                newRow.Item("forma_pago") = cbFormaPago.Text
                                newRow.Item("numero_guia_detalle") = ""
                                newRow.Item("codigo_padre") = ""
                                newRow.Item("producto2") = ""
                                newRow.Item("codigo_color") = ""
                                newRow.Item("color") = ""
                                ' Cutting the last two characters drops the final "- " separator:
                                ' "  M -   S - " becomes "  M -   S ".
                                newRow.Item("talla") = xtalla.Substring(0, xtalla.Length - 2)
                                newRow.Item("marca") = ""

                                Vdata.Tables(0).Rows.Add(newRow)

                                ' A fresh row is needed because the heading row is already in the
                                ' table, and the group's own line follows it.
                                newRow = Vdata.Tables(0).NewRow

                                ' Remembering the heading that was written is what stops it from
                                ' repeating for later groups with the same sizes.
                                xcabecera = xtalla
                            End If

                            newRow.Item("fecha") = deFechaEmision.EditValue
                            newRow.Item("cliente") = busCliente.Tabla.Rows(0).Item("persona")
                            newRow.Item("cliente_direccion") = busCliente.Tabla.Rows(0).Item("direccion")
                            newRow.Item("cliente_ruc") = busCliente.Tabla.Rows(0).Item("numero_identidad")
                            ' The group line carries the total quantity and the summed amounts of
                            ' all its detail lines.
                            newRow.Item("cantidad") = cantidadtotal
                            newRow.Item("descripcion") = r.Item("producto_padre") & " - " & IIf(IsDBNull(r.Item("color")), "", r.Item("color"))
                            newRow.Item("codigo_producto") = r.Item("codigo_padre")
                            ' Unit price and discount percentage come from the first detail line
                            ' of the group, not from an average.
                            newRow.Item("pu") = FormatNumber(r.Item("precio_unitario"), 2)
                            newRow.Item("importe") = FormatNumber(detallesuma, 2)
                            newRow.Item("importe_subtotal_item") = FormatNumber(detallesuma2, 2)
                            newRow.Item("importe_impuesto_item") = FormatNumber(detallesuma3, 2)
                            newRow.Item("importe_total_item") = FormatNumber(detallesuma, 2)
                            newRow.Item("importe_descuento_item") = FormatNumber(detallesuma4, 2)
                            ' The discount percentage is copied unformatted here, while Normal
                            ' mode formats it to two decimals.
                            newRow.Item("porc_dscto") = r.Item("porc_descuento")

                            newRow.Item("total_descuento") = FormatNumber(txtDescuento.EditValue, 2)
                            newRow.Item("total_inafecto") = FormatNumber(txtInafecto.EditValue, 2)
                            newRow.Item("total_afecto") = FormatNumber(txtSubTotal.EditValue, 2)
                            newRow.Item("total_igv") = FormatNumber(txtImpuesto.EditValue, 2)
                            newRow.Item("total") = FormatNumber(BE.Importe_Total, 2)

                            newRow.Item("porcentaje_percepcion") = txtPorcPercepcion.EditValue
                            newRow.Item("importe_percepcion") = txtImportePercepcion.EditValue

                            newRow.Item("glosa_det") = ""
                            newRow.Item("unidad_medida") = r.Item("unidad_medida")
                            newRow.Item("total_letras") = Definiciones.Numeros_Letras(Format(txtTotal.EditValue, "n").Replace(",", "")).ToUpper & " " & Bemoneda.Moneda_reporte
                            newRow.Item("subtotal_letras") = Definiciones.Numeros_Letras(Format(txtSubTotal.EditValue, "n").Replace(",", "")).ToUpper & " " & Bemoneda.Moneda_reporte
                            newRow.Item("nro_documento") = Format(txtNumero.EditValue, "0000000")
                            newRow.Item("nro_serie") = Format(cbSerie.EditValue, "000")
                            newRow.Item("tipo_documento") = busDocumento.Tabla.Rows(0).Item("abreviado")
                            newRow.Item("porcentaje_igv") = Fix(cbIGV.EditValue).ToString & "%"
                            newRow.Item("simbolo_moneda") = If(cbMoneda.EditValue = "01", "S/ ", "US$")
                            newRow.Item("glosa") = txtObs.EditValue
                            newRow.Item("documento_referencia") = IIf(busDocRef.Codigo = Nothing, "", busDocRef.Descripcion)
                            newRow.Item("forma_pago") = cbFormaPago.Text

                            newRow.Item("codigo_padre") = IIf(IsDBNull(r.Item("codigo_padre")), "", r.Item("codigo_padre"))
                            newRow.Item("producto2") = r.Item("producto_padre") & " - " & r.Item("codigo_color")
                            newRow.Item("codigo_color") = IIf(IsDBNull(r.Item("codigo_color")), "", r.Item("codigo_color"))
                            newRow.Item("color") = IIf(IsDBNull(r.Item("color")), "", r.Item("color"))
                            ' Trimmed the same way as the headings, so the quantities line up
                            ' under the size list; for example " 000 -  003 - " becomes " 000 -
                            ' 003 ".
                            newRow.Item("talla") = cantidadtotal2.Substring(0, cantidadtotal2.Length - 2)

                            ' The brand is resolved from the product code stored for the group,
                            ' which is the first detail line's code.
                            If BE.Idliqconripley > 0 Then
                                BEProducto = Producto_BL.Obtener(r("codigo_producto"))

                                Dim fillrows() As DataRow = TB_Marca.Select("codigo_marca='" & BEProducto.Codigo_Marca & "'")

                                For i As Integer = 0 To fillrows.Length - 1
                                    Dim rowresult As DataRow = fillrows(i)

                                    newRow.Item("marca") = rowresult.Item("marca")
                                Next
                            End If


                            Vdata.Tables(0).Rows.Add(newRow)

                        Next

                End Select


                ' Marks the generated rows as unchanged before they are handed to the report.
                Vdata.Tables(0).AcceptChanges()

                ' The series row is located by the combo box's ItemIndex, so TB_Serie must be in
                ' the same order as the combo's items. This check runs after all rows are built; a
                ' null or empty layout stops printing, and Finally still restores TB.
                If IsDBNull(TB_Serie.Rows(cbSerie.ItemIndex)("archivo")) OrElse TB_Serie.Rows(cbSerie.ItemIndex)("archivo") = "" Then
                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                    Return
                End If


                Dim rptDocumento As New RptDocumentoVenta

                ' The layout is stored as text but is loaded from a file path, so it is written to
                ' a uniquely named temporary file first.
                Dim tempFileName As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
                System.IO.File.WriteAllText(tempFileName, TB_Serie.Rows(cbSerie.ItemIndex)("archivo"))
                rptDocumento.LoadLayout(tempFileName)
                ' The temporary file is no longer needed once the layout has been loaded into the
                ' report object.
                System.IO.File.Delete(tempFileName)


                ' The layout's SQL connection is pointed at the application's current connection
                ' before the generated dataset is attached.
                rptDocumento.SqlConnection1.ConnectionString = General.Conexion()
                rptDocumento.DataSource = Vdata
                ' The pivot grid inside the layout is bound to the same dataset by member name and
                ' is sized to its contents before the preview opens.
                rptDocumento.pgVentas.DataSource = Vdata
                rptDocumento.pgVentas.DataMember = "TB_DOCUMENTO_VENTA"
                rptDocumento.pgVentas.BestFit()
                ' Opens the report preview.
                rptDocumento.ShowPreview()
            End If


        Catch ex As Exception
            ' Any error, including a missing column in Vdata or an empty client or document lookup
            ' table, is shown as a support alert with the exception message and is not rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        Finally
            ' Runs on success, error and early return alike, so TB never stays replaced by the
            ' brand summary after printing.
            If tbdetalcopy IsNot Nothing Then
                TB = tbdetalcopy
                TB.AcceptChanges()
            End If
        End Try
    End Sub
#End Region

#End Region
End Class
