' Builds and previews the liquidation reports for the distribution order selected on the
' LiquidacionesTalratro form. The single method imprimir starts from the DataSet returned by
' OrdenDistribucion_BL.RPTliquidacionVenta and appends one row for each line a business-layer
' query returns. It then hands the DataSet to a late-bound report object for preview. When reparto
' is "S", the user picks in the ImpresionReparto dialog between a consolidated ("C") and a
' detailed ("D") delivery report; any other value prints the sales liquidation, filtered by
' reparto and carrying the order's total collections. Quantities are split into whole boxes and
' leftover units using the conversion factors of the product's unit-of-measure presentations,
' except for unit code "04", whose quantities are copied as they are.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Speech.Synthesis
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars

Partial Public Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' reparto selects the report: "S" leads to the delivery report dialog, and any other value is
    ''' passed to liquidacionVentaPrint as a filter. Header data comes from cboOrdenDistribucion
    ''' (its Codigo and the first row of its Tabla) and from cboVendedores, so both must hold a
    ''' selection before this is called.
    ''' </summary>
    Public Sub imprimir(reparto As String)
        Try
            Dim tablaDatosImpresion As New DataSet
            Dim drp_reporte As DataRow = Nothing
            ' Sum of importe_soles over the order's movements; only the sales branch fills it.
            Dim total_cobranza As Decimal
            ' Despite its name this accumulates money amounts: in the delivery branches each row's
            ' three importes, and in the sales branch only CONTADO totals.
            Dim total_Cajas As Decimal
            Dim total_botellas As Decimal

            Dim TBLIQ As New DataTable
            Dim TBREPARTO As New DataTable
            Dim rept As Integer = 0
            Dim imprime_repar As Boolean = False
            Dim frmimprepar As ImpresionReparto

            ' Supplies the DataSet whose first table gives the column layout; rows are created
            ' with NewRow, appended to it, and the whole DataSet becomes the report's DataSource.
            tablaDatosImpresion = OrdenDistribucion_BL.RPTliquidacionVenta()


            If reparto = "S" Then

                frmimprepar = New ImpresionReparto
                ' Modal: execution waits here until the user closes the dialog, which reports its
                ' outcome through Tag and TipoImpresion.
                frmimprepar.ShowDialog()

                ' Only a Tag of 1 prints a report; any other value skips printing, but the dialog
                ' is still disposed afterwards.
                If frmimprepar.Tag = 1 Then

                    If frmimprepar.TipoImpresion = "C" Then

                        ' Rows carry quantities and amounts split into contado, credito and
                        ' promocion, which the loop below copies and converts.
                        TBLIQ = OrdenDistribucion_BL.liquidacionReparto(cboOrdenDistribucion.Codigo)


                        For Each dr As DataRow In TBLIQ.Rows
                            drp_reporte = tablaDatosImpresion.Tables(0).NewRow

                            ' The company header and tax id are read from appSettings for each
                            ' row, so every report row carries its own copy.
                            drp_reporte("empresa_rs") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                            drp_reporte("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                            drp_reporte("iddistribucion") = cboOrdenDistribucion.Codigo
                            drp_reporte("fecha_distribucion") = cboOrdenDistribucion.Tabla.Rows(0)("fecha_emision")
                            drp_reporte("vendedor") = cboVendedores.Descripcion
                            drp_reporte("codigo_producto") = dr("codigo_producto")
                            drp_reporte("producto") = dr("producto2")
                            drp_reporte("unidad_medida") = dr("unidad_medida")
                            drp_reporte("importe_contado") = dr("importe_contado")
                            drp_reporte("importe_credito") = dr("importe_credito")
                            drp_reporte("importe_promocion") = dr("importe_promocion")
                            ' Running total: total_liquidacion on each row is the sum of all
                            ' importes up to and including that row. With row amounts 10 and 5,
                            ' the rows show 10 and 15, and the last row holds the grand total.
                            total_Cajas = total_Cajas + dr("importe_contado") + dr("importe_credito") + dr("importe_promocion")
                            drp_reporte("total_liquidacion") = total_Cajas

                            drp_reporte("observacion") = cboOrdenDistribucion.Tabla.Rows(0)("observaciones")
                            drp_reporte("zona") = cboOrdenDistribucion.Tabla.Rows(0)("zona")

                            ' C, D and e collect fractional boxes for contado, credito and
                            ' promocion, and bc, bd and be hold the leftover units. They are
                            ' declared inside the loop, so each product row starts from zero.
                            Dim C As Decimal = 0
                            Dim D As Decimal = 0
                            Dim e As Decimal = 0
                            Dim bc As Decimal = 0
                            Dim bd As Decimal = 0
                            Dim be As Decimal = 0
                            Dim global_total_liquidada_cajas As Decimal = 0
                            Dim total_liquidado_Cajas As Decimal = 0
                            Dim total_liquidado_botellas As Decimal = 0

                            If dr("codigo_unimed") <> "04" Then

                                ' TBPresentaciones is not local, so each lookup here replaces the
                                ' table held by the form.
                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))

                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each drPresentaciones As DataRow In TBPresentaciones.Rows

                                        ' Non-default presentations supply the box factor; the
                                        ' default one (flag "S") is the loose unit and is not used
                                        ' for the split.
                                        If drPresentaciones("flag_predeterminado") <> "S" Then


                                            ' Example: cantidad_contado 27 with factor 12 adds
                                            ' 2.25 to C and leaves a remainder of 3, so the row
                                            ' shows 2 boxes and 3 units. The Val checks skip zero
                                            ' quantities, leaving the accumulators at 0.
                                            If Val(dr("cantidad_contado")) <> 0 Then
                                                C = C + (dr("cantidad_contado") / drPresentaciones("factor_alm_multiplica_por"))
                                                bc = dr("cantidad_contado") Mod drPresentaciones("factor_alm_multiplica_por")
                                            End If
                                            If Val(dr("cantidad_credito")) <> 0 Then
                                                D = D + (dr("cantidad_credito") / drPresentaciones("factor_alm_multiplica_por"))
                                                bd = dr("cantidad_credito") Mod drPresentaciones("factor_alm_multiplica_por")
                                            End If
                                            If Val(dr("cantidad_promocion")) <> 0 Then
                                                e = e + (dr("cantidad_promocion") / drPresentaciones("factor_alm_multiplica_por"))
                                                be = dr("cantidad_promocion") Mod drPresentaciones("factor_alm_multiplica_por")
                                            End If
                                        End If
                                    Next
                                    ' Fix truncates toward zero, dropping the fractional box that
                                    ' the remainder already represents.
                                    drp_reporte("cajas_contado") = Fix(C)
                                    drp_reporte("botellas_contado") = bc
                                    drp_reporte("cajas_credito") = Fix(D)
                                    drp_reporte("botellas_credito") = bd
                                    drp_reporte("cajas_promocion") = Fix(e)
                                    drp_reporte("botellas_promocion") = be
                                End If

                            Else 'DEBIDO A QUE EL UNIDAD MEDIDA "BOTELLAS" NO TIENE PRESENTACIONES

                                ' These quantities need no conversion, so they go straight into
                                ' the box columns with zero loose units.
                                drp_reporte("cajas_contado") = dr("cantidad_contado")
                                drp_reporte("botellas_contado") = 0
                                drp_reporte("cajas_credito") = dr("cantidad_credito")
                                drp_reporte("botellas_credito") = 0
                                drp_reporte("cajas_promocion") = dr("cantidad_promocion")
                                drp_reporte("botellas_promocion") = 0

                            End If

                            'CALCULO DE LIQUIDADO

                            total_liquidado_Cajas = total_liquidado_Cajas + (drp_reporte("cajas_contado") + drp_reporte("cajas_credito") + drp_reporte("cajas_promocion"))
                            ' Sums the three channels for this row only, since both totals were
                            ' set to zero when the row began.
                            total_liquidado_botellas = total_liquidado_botellas + (drp_reporte("botellas_contado") + drp_reporte("botellas_credito") + drp_reporte("botellas_promocion"))

                            ' Regroups the totals into base units so that loose units adding up to
                            ' a full box move into the box count. Example with factor 12: 3 boxes
                            ' and 13 units give 13 + 36 = 49 base units, which the split below
                            ' turns into 4 boxes and 1 unit.
                            If dr("codigo_unimed") <> "04" Then

                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))

                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each drPresentaciones As DataRow In TBPresentaciones.Rows

                                        If drPresentaciones("flag_predeterminado") = "S" Then

                                            ' For the default presentation, the loose units are
                                            ' added as they are.
                                            global_total_liquidada_cajas = global_total_liquidada_cajas + total_liquidado_botellas
                                        Else

                                            ' Boxes are converted back to base units; Format with
                                            ' 0 renders the product as a whole number in text, and
                                            ' the addition converts it back to Decimal.
                                            global_total_liquidada_cajas = global_total_liquidada_cajas + Format(total_liquidado_Cajas * drPresentaciones("factor_alm_multiplica_por"), 0)

                                        End If
                                    Next

                                End If

                            Else

                                ' Unit 04 has no conversion, so the summed quantity is already the
                                ' final count.
                                global_total_liquidada_cajas = total_liquidado_Cajas

                            End If

                            ' Reset so these variables can hold the regrouped boxes and units.
                            total_liquidado_Cajas = 0
                            total_liquidado_botellas = 0

                            If dr("codigo_unimed") <> "04" Then

                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))

                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each drPresentaciones As DataRow In TBPresentaciones.Rows

                                        If drPresentaciones("flag_predeterminado") <> "S" Then
                                            ' A zero base-unit total skips the split, and both
                                            ' results stay 0.
                                            If Val(global_total_liquidada_cajas) <> 0 Then
                                                ' Division and Mod split the base-unit total; 49
                                                ' with factor 12 gives about 4.08 boxes, printed as
                                                ' 4 after Fix, and 1 unit.
                                                total_liquidado_Cajas = total_liquidado_Cajas + (global_total_liquidada_cajas / drPresentaciones("factor_alm_multiplica_por"))
                                                total_liquidado_botellas = total_liquidado_botellas + (global_total_liquidada_cajas Mod drPresentaciones("factor_alm_multiplica_por"))
                                            End If
                                        End If
                                    Next

                                End If

                                drp_reporte("cajas") = Fix(total_liquidado_Cajas)
                                drp_reporte("botellas") = total_liquidado_botellas

                            Else

                                ' For unit 04 the total is printed as boxes, with no loose units.
                                drp_reporte("cajas") = global_total_liquidada_cajas
                                drp_reporte("botellas") = 0

                            End If

                            ' The row is added to the table only after all its columns are set.
                            tablaDatosImpresion.Tables(0).Rows.Add(drp_reporte)

                        Next

                        ' Declared as Object, so SqlConnection1, DataSource and ShowPreview are
                        ' resolved at run time; a member the report lacks fails only when called
                        ' and lands in the Catch below.
                        Dim objRptLiquidacionRepartoConsolidado As Object = New Reportes.Win.RptLiquidacionRepartoConsolidado
                        ' The report's own connection gets the application connection string,
                        ' while its rows come from the filled DataSet.
                        objRptLiquidacionRepartoConsolidado.SqlConnection1.ConnectionString = General.Conexion
                        objRptLiquidacionRepartoConsolidado.DataSource = tablaDatosImpresion
                        objRptLiquidacionRepartoConsolidado.ShowPreview()

                    ElseIf frmimprepar.TipoImpresion = "D" Then

                        ' Detailed rows supply producto rather than producto2, and this branch
                        ' copies no observacion.
                        TBLIQ = OrdenDistribucion_BL.liquidacionRepartoDetallado(cboOrdenDistribucion.Codigo)

                        For Each dr As DataRow In TBLIQ.Rows

                            drp_reporte = tablaDatosImpresion.Tables(0).NewRow

                            drp_reporte("empresa_rs") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                            drp_reporte("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                            drp_reporte("iddistribucion") = cboOrdenDistribucion.Codigo
                            drp_reporte("fecha_distribucion") = cboOrdenDistribucion.Tabla.Rows(0)("fecha_emision")
                            drp_reporte("vendedor") = cboVendedores.Descripcion
                            drp_reporte("codigo_producto") = dr("codigo_producto")
                            drp_reporte("producto") = dr("producto")
                            drp_reporte("unidad_medida") = dr("unidad_medida")
                            drp_reporte("importe_contado") = dr("importe_contado")
                            drp_reporte("importe_credito") = dr("importe_credito")
                            drp_reporte("importe_promocion") = dr("importe_promocion")
                            total_Cajas = total_Cajas + dr("importe_contado") + dr("importe_credito") + dr("importe_promocion")
                            drp_reporte("total_liquidacion") = total_Cajas

                            drp_reporte("zona") = cboOrdenDistribucion.Tabla.Rows(0)("zona")

                            Dim C As Decimal = 0
                            Dim D As Decimal = 0
                            Dim e As Decimal = 0
                            Dim bc As Decimal = 0
                            Dim bd As Decimal = 0
                            Dim be As Decimal = 0

                            If dr("codigo_unimed") <> "04" Then

                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))

                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each drPresentaciones As DataRow In TBPresentaciones.Rows

                                        If drPresentaciones("flag_predeterminado") <> "S" Then

                                            If Val(dr("cantidad_contado")) <> 0 Then
                                                C = C + (dr("cantidad_contado") / drPresentaciones("factor_alm_multiplica_por"))
                                                bc = dr("cantidad_contado") Mod drPresentaciones("factor_alm_multiplica_por")
                                            End If
                                            If Val(dr("cantidad_credito")) <> 0 Then
                                                D = D + (dr("cantidad_credito") / drPresentaciones("factor_alm_multiplica_por"))
                                                bd = dr("cantidad_credito") Mod drPresentaciones("factor_alm_multiplica_por")
                                            End If
                                            If Val(dr("cantidad_promocion")) <> 0 Then
                                                e = e + (dr("cantidad_promocion") / drPresentaciones("factor_alm_multiplica_por"))
                                                be = dr("cantidad_promocion") Mod drPresentaciones("factor_alm_multiplica_por")
                                            End If

                                        End If

                                    Next
                                    drp_reporte("cajas_contado") = Fix(C)
                                    drp_reporte("botellas_contado") = bc
                                    drp_reporte("cajas_credito") = Fix(D)
                                    drp_reporte("botellas_credito") = bd
                                    drp_reporte("cajas_promocion") = Fix(e)
                                    drp_reporte("botellas_promocion") = be
                                End If
                            Else 'DEBIDO A QUE EL UNIDAD MEDIDA "BOTELLAS" NO TIENE PRESENTACIONES

                                drp_reporte("cajas_contado") = dr("cantidad_contado")
                                drp_reporte("botellas_contado") = 0
                                drp_reporte("cajas_credito") = dr("cantidad_credito")
                                drp_reporte("botellas_credito") = 0
                                drp_reporte("cajas_promocion") = dr("cantidad_promocion")
                                drp_reporte("botellas_promocion") = 0

                            End If

                            ' Unlike the consolidated report, loose units are summed without
                            ' regrouping into boxes: 2 boxes 3 units plus 1 box 10 units prints as
                            ' 3 boxes and 13 units.
                            drp_reporte("cajas") = drp_reporte("cajas_contado") + drp_reporte("cajas_credito") + drp_reporte("cajas_promocion")
                            drp_reporte("botellas") = drp_reporte("botellas_contado") + drp_reporte("botellas_credito") + drp_reporte("botellas_promocion")

                            tablaDatosImpresion.Tables(0).Rows.Add(drp_reporte)

                        Next

                        ' Same late-bound setup as the consolidated report, with the detailed
                        ' layout.
                        Dim objRptLiquidacionReparto As Object = New Reportes.Win.RPTLiquidacionReparto
                        objRptLiquidacionReparto.SqlConnection1.ConnectionString = General.Conexion
                        objRptLiquidacionReparto.DataSource = tablaDatosImpresion
                        objRptLiquidacionReparto.ShowPreview()
                    End If
                End If
                ' Disposed whatever the dialog's outcome, because a form closed after ShowDialog
                ' is hidden rather than disposed.
                frmimprepar.Dispose()
            Else

                ' Sales lines of the order, filtered by the reparto value.
                TBLIQ = OrdenDistribucion_BL.liquidacionVentaPrint(cboOrdenDistribucion.Codigo, reparto)

                ' The order's movements are read only to total their importe_soles, and that total
                ' is repeated on every row.
                TBREPARTO = Documento_Transaccion_BL.ListaTodosMovimientosPorOD(cboOrdenDistribucion.Codigo)

                For Each dr As DataRow In TBREPARTO.Rows
                    total_cobranza = total_cobranza + dr("importe_soles")
                Next


                For Each dr As DataRow In TBLIQ.Rows


                    drp_reporte = tablaDatosImpresion.Tables(0).NewRow

                    drp_reporte("empresa_rs") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    drp_reporte("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")

                    drp_reporte("iddistribucion") = cboOrdenDistribucion.Codigo
                    drp_reporte("fecha_distribucion") = cboOrdenDistribucion.Tabla.Rows(0)("fecha_emision")


                    drp_reporte("observacion") = cboOrdenDistribucion.Tabla.Rows(0)("observaciones")

                    drp_reporte("vendedor") = cboVendedores.Descripcion
                    ' Each row describes one product line of a sales document, with its customer,
                    ' document, payment form and unit price.
                    drp_reporte("persona") = dr("nombre")
                    drp_reporte("tipo_documento") = dr("tipo_documento")
                    drp_reporte("fecha_emision") = dr("fecha_emision")
                    drp_reporte("numero_documento") = dr("numero_documento")
                    drp_reporte("codigo_producto") = dr("codigo_producto")
                    drp_reporte("producto") = dr("producto2")
                    drp_reporte("forma_pago") = dr("forma_pago")
                    drp_reporte("unidad_medida") = dr("unidad_medida")
                    drp_reporte("precio_unitario") = dr("precio_unitario")
                    drp_reporte("categoria") = dr("categoria")
                    drp_reporte("zona") = cboOrdenDistribucion.Tabla.Rows(0)("zona")

                    ' A accumulates boxes and B holds the remainder, as in the delivery branches,
                    ' but for the single cantidad column.
                    Dim A As Decimal = 0
                    Dim B As Decimal = 0

                    If dr("codigo_unimed") <> "04" Then

                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))

                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each drPresentaciones As DataRow In TBPresentaciones.Rows

                                If drPresentaciones("flag_predeterminado") <> "S" Then

                                    A = A + (dr("cantidad") / drPresentaciones("factor_alm_multiplica_por"))
                                    B = dr("cantidad") Mod drPresentaciones("factor_alm_multiplica_por")

                                End If
                            Next
                            drp_reporte("cajas") = Fix(A)
                            drp_reporte("botellas") = B
                        End If
                    Else

                        ' Unit 04 quantities are printed as boxes, with no loose units.
                        drp_reporte("cajas") = dr("cantidad")
                        drp_reporte("botellas") = 0

                    End If

                    drp_reporte("total_cobranza") = total_cobranza

                    ' Amounts are routed by forma_pago. CONTADO and CREDITO fill their own columns
                    ' and zero the other set, and PROMOCION zeroes only its total. Any other value
                    ' leaves these columns unassigned, and only CONTADO totals feed total_Cajas.
                    If dr("forma_pago") = "CONTADO" Then

                        drp_reporte("contado_importe_subtotal_item") = dr("importe_subtotal")
                        drp_reporte("contado_importe_impuesto_item") = dr("importe_impuesto")
                        drp_reporte("contado_importe_total_item") = dr("importe_total")

                        drp_reporte("credito_importe_subtotal_item") = 0
                        drp_reporte("credito_importe_impuesto_item") = 0
                        drp_reporte("credito_importe_total_item") = 0
                        drp_reporte("promocion_importe_total_item") = 0

                        ' The box split is also copied into the channel columns that match the
                        ' payment form.
                        drp_reporte("cajas_contado") = drp_reporte("cajas")
                        drp_reporte("botellas_contado") = drp_reporte("botellas")

                        total_Cajas = total_Cajas + dr("importe_total")

                    ElseIf dr("forma_pago") = "CREDITO" Then

                        drp_reporte("credito_importe_subtotal_item") = dr("importe_subtotal")
                        drp_reporte("credito_importe_impuesto_item") = dr("importe_impuesto")
                        drp_reporte("credito_importe_total_item") = dr("importe_total")

                        drp_reporte("contado_importe_subtotal_item") = 0
                        drp_reporte("contado_importe_impuesto_item") = 0
                        drp_reporte("contado_importe_total_item") = 0
                        drp_reporte("promocion_importe_total_item") = 0

                        drp_reporte("cajas_credito") = drp_reporte("cajas")
                        drp_reporte("botellas_credito") = drp_reporte("botellas")

                    ElseIf dr("forma_pago") = "PROMOCION" Then

                        drp_reporte("promocion_importe_total_item") = 0

                        drp_reporte("cajas_promocion") = drp_reporte("cajas")
                        drp_reporte("botellas_promocion") = drp_reporte("botellas")

                    End If

                    ' Collection amount and sales document number are copied per line, whatever
                    ' the payment form.
                    drp_reporte("importe_cobranza") = dr("importe_cobranza")
                    drp_reporte("numero_documento_venta") = dr("numero_documento_venta")
                    total_botellas = total_botellas + dr("importe_total")

                    tablaDatosImpresion.Tables(0).Rows.Add(drp_reporte)

                Next

                ' drp_reporte still references the last row added, which is already in the table,
                ' so only that row receives the CONTADO grand total. If no lines came back it is
                ' still Nothing, and the exception goes to the Catch handler.
                drp_reporte("total_liquidacion") = total_Cajas


                ' Marks the appended rows as Unchanged before the DataSet is handed to the report.
                tablaDatosImpresion.Tables(0).AcceptChanges()

                Dim objRptLiquidacionVenta As Object = New Reportes.Win.RPTLiquidacionVenta
                objRptLiquidacionVenta.SqlConnection1.ConnectionString = General.Conexion
                objRptLiquidacionVenta.DataSource = tablaDatosImpresion
                objRptLiquidacionVenta.ShowPreview()
            End If

        Catch ex As Exception
            ' Any failure in the queries, conversions or preview is shown in the form's alert
            ' control with the exception message instead of propagating to the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
