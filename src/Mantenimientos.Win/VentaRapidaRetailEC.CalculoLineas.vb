' Recalculates the money columns of a sale line in the form's grid tables after a product's
' quantity, price or discount changes. Actualizar works on Tabla and stops at the first row with
' the given product code, while ActualizarUnitarias works on TablaUnitaria and updates every
' matching row. Both choose which discount percentage applies from porc_descuento_editado,
' cbConvenios, rgPagaCon, the promotion selection and the row's flags. They then derive the
' subtotal, the tax inside it, the taxable base after the header discount, and the remaining
' stock. The appSetting redondea_igv_pos switches between two-decimal rounding and unrounded
' values.
Imports System.Data.SqlClient
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports Utilitarios
Imports DevExpress.Data.Lite
Imports System.ComponentModel
Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Recomputes the first Tabla row whose codigo_producto matches, writing the results back into
    ''' the row so the bound grid shows them. It also sets the form-level stockFinal flag.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)

        'Actualizar Grilla
        For Each row As DataRow In Tabla.Rows

            'Buscamos la línea en Tabla
            If row("codigo_producto") = codigo_producto Then

                ' A negative edited discount or a selected agreement hands the row to
                ' ProcesaCodigoProducto2 and then ProcesaCodigoProducto, with
                ' EstadoCalcularPromocionMxN raised first.
                If porc_descuento_editado < 0 Or cbConvenios.EditValue <> 0 Then
                    EstadoCalcularPromocionMxN = True
                    ProcesaCodigoProducto2(row)
                    ProcesaCodigoProducto(row)
                ElseIf row("flag_donacion") = "N" Or row("flag_dscto") = "S" Then
                    row("precio_unitario") = row("Precio")
                    row("precio_unitario_real") = row("Precio")
                    row("porc_descuento") = row("porc_descuento1")
                    row("descuento1") = row("porc_descuento1") / 100 * row("Precio")
                    row("ImporteDscto") = row("porc_descuento1") / 100 * row("Precio")
                    row("glosa_descuento1") = ""
                Else
                    ' Any other row sells at list price with every discount cleared and labelled
                    ' as having no discount.
                    row("precio_unitario") = row("Precio")
                    row("precio_unitario_real") = row("Precio")
                    row("porc_descuento") = 0
                    row("descuento1") = 0
                    row("ImporteDscto") = 0
                    row("glosa_descuento1") = "PRODUCTO SIN SCTO"
                    row("glosa_descuento") = "PRODUCTO SIN SCTO"
                End If


                ' In rounding mode the subtotal always uses porc_descuento1, rounded to two
                ' decimals away from zero. Example: 3 × (9.99 − 15% of 9.99) = 25.4745, which
                ' becomes 25.47.
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    'se puso para el caso retail
                    row("importe_subtotal") = Math.Round(row("cantidad") * (row("precio_unitario") - ((row("porc_descuento1") / 100) * row("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                Else
                    ' When the payment choice is shown, "V" wipes every discount field of the row.
                    ' Any other choice lets a positive edited discount overwrite porc_descuento
                    ' and porc_descuento_back.
                    If rgPagaCon.Visible = True Then
                        If rgPagaCon.EditValue = "V" Then
                            row("porc_descuento") = 0
                            row("descuento1") = 0
                            row("descuento2") = 0
                            row("porc_descuento1") = 0
                            row("porc_descuento2") = 0
                            row("glosa_descuento") = "PROMOCIÓN BONO AUTOMÁTICO"
                        Else
                            If porc_descuento_editado > 0 Then
                                row("porc_descuento") = porc_descuento_editado
                                row("porc_descuento_back") = porc_descuento_editado
                            Else
                                row("porc_descuento") = row("porc_descuento_back")
                            End If

                            ' This overwrites the porc_descuento set just above, so an edited
                            ' discount only survives through porc_descuento_back. Rows that are
                            ' neither non-donations nor discount-flagged end at zero.
                            If row("flag_donacion") = "N" Or row("flag_dscto") = "S" Then
                                row("porc_descuento") = row("porc_descuento_back")
                            Else
                                row("porc_descuento") = 0
                            End If
                        End If

                    Else
                        ' Self-assignment, so porc_descuento stays as it was when the payment
                        ' choice is hidden.
                        row("porc_descuento") = row("porc_descuento")

                    End If


                    ' With no agreement, or no subtotal yet, a negative edited discount prices
                    ' with porc_descuento and otherwise with porc_descuento1. An agreement with an
                    ' existing subtotal uses porc_descuento. Example: 2 × (100 − 20% of 100) =
                    ' 160.
                    If cbConvenios.EditValue = 0 Or IsDBNull(row("importe_subtotal")) Then
                        If porc_descuento_editado < 0 Then
                            row("importe_subtotal") = row("cantidad") * (row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")))
                        Else
                            row("importe_subtotal") = row("cantidad") * (row("precio_unitario") - ((row("porc_descuento1") / 100) * row("precio_unitario")))
                        End If

                    Else
                        row("importe_subtotal") = row("cantidad") * (row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")))
                    End If
                End If

                ' Exempt rows carry no tax, and their whole subtotal goes to total_inafecto.
                If row("flag_inafecto") = "S" Then
                    row("importe_impuesto") = 0.0
                    row("total_afecto") = 0.0
                    row("total_inafecto") = row("importe_subtotal")
                Else
                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        ' The subtotal already includes tax, so the tax is taken out of it rather
                        ' than added. Example: with IGV 12, a subtotal of 112 gives 112 − 112/1.12
                        ' = 12.
                        row("importe_impuesto") = Math.Round(row("importe_subtotal") - (row("importe_subtotal") / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                    Else
                        row("importe_impuesto") = row("importe_subtotal") - (row("importe_subtotal") / (1 + (IGV / 100)))
                    End If
                    Dim importeSinDescuento As Decimal = 0
                    ' The header discount is either a fixed amount (Flag_Dscto_Precio "S") or a
                    ' percentage from txtDsctoPorc. Either way it is applied to this line's
                    ' subtotal before the taxable base is derived.
                    If Flag_Dscto_Precio = "S" Then
                        importeSinDescuento = CType(row("importe_subtotal") - txtDsctoPrecio.EditValue, Decimal)
                    Else
                        importeSinDescuento = CType(row("importe_subtotal") - (txtDsctoPorc.EditValue / 100 * row("importe_subtotal")), Decimal)
                    End If

                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        ' Taxable base equals the discounted amount without tax. Example: subtotal
                        ' 112 less 10% is 100.8, and 100.8/1.12 gives total_afecto 90.
                        row("total_afecto") = Math.Round(CType(importeSinDescuento / (1 + (IGV / 100)), Decimal), 2, MidpointRounding.AwayFromZero)
                    Else
                        row("total_afecto") = importeSinDescuento / (1 + (IGV / 100))
                    End If
                    row("total_inafecto") = 0.0
                End If

                ' The line total equals the tax-inclusive subtotal; the header discount is not
                ' applied here.
                row("importe_total") = row("importe_subtotal")
                ' stockFinal is True only while stock left after this sale stays above zero.
                ' Example: stock_fecha 5 and cantidad 5 leave 0, so it becomes False.
                row("stock") = row("stock_fecha") - row("cantidad")
                stockFinal = IIf((row("stock_fecha") - row("cantidad")) <= 0, False, True)

                ' A non-zero fixed header discount triggers Validar_Panel_Producto(False, 0) for
                ' this line.
                If txtDsctoPrecio.EditValue <> 0.0 Then
                    Validar_Panel_Producto(False, 0)
                End If

                ' Only the first matching row is recalculated; later rows with the same code keep
                ' their values.
                Exit For

            End If
        Next
        ' Refits GridView2's column widths to the recalculated values.
        GridView2.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Same calculation as Actualizar over TablaUnitaria, but every row with the code is updated.
    ''' Because stockFinal is shared, the last matching row decides it.
    ''' </summary>
    Public Sub ActualizarUnitarias(ByVal codigo_producto As String)

        'Actualizar Grilla
        For Each row As DataRow In TablaUnitaria.Rows

            'Buscamos la línea en Tabla
            If row("codigo_producto") = codigo_producto Then


                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' When both discount levels are positive, the combined porc_descuento is used;
                    ' otherwise porc_descuento1 alone. Example: 1 × (40 − 25% of 40) = 30 when
                    ' porc_descuento is 25.
                    If row("porc_descuento1") > 0 And row("porc_descuento2") > 0 Then
                        row("importe_subtotal") = Math.Round(row("cantidad") * (row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                    Else
                        row("importe_subtotal") = Math.Round(row("cantidad") * (row("precio_unitario") - ((row("porc_descuento1") / 100) * row("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                    End If
                Else
                    If rgPagaCon.Visible = True Then
                        ' Unlike Actualizar, "V" clears only porc_descuento and porc_descuento1,
                        ' leaving porc_descuento2 and the labels untouched.
                        If rgPagaCon.EditValue = "V" Then
                            row("porc_descuento") = 0
                            row("porc_descuento1") = 0
                        Else
                            If porc_descuento_editado > 0 Then
                                ' The edited discount is stored only when the selected promotion
                                ' is none of the listed multi-buy, combo, second-item or group
                                ' types. An item must be selected, since its description is read
                                ' through SelectedIndex.
                                If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "2x1" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x1" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x1" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x3" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 1" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 3" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Dsc 2do Pro" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Grupo" Then
                                    row("porc_descuento") = porc_descuento_editado
                                    row("porc_descuento_back") = porc_descuento_editado
                                End If
                            Else
                                ' Without an edited discount, non-promotion selections restore
                                ' porc_descuento from porc_descuento_back.
                                If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "2x1" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x1" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x1" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x3" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 1" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 3" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Dsc 2do Pro" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Grupo" Then
                                    row("porc_descuento") = row("porc_descuento_back")
                                End If
                            End If
                            ' Repeats the promotion check after the edited/back branch, so for
                            ' non-promotion selections porc_descuento ends equal to
                            ' porc_descuento_back. Listed promotions keep the value already in the
                            ' row.
                            If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "2x1" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x1" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x1" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x3" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 1" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 2" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 3" And
                               RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Dsc 2do Pro" And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Grupo" Then
                                row("porc_descuento") = row("porc_descuento_back")
                            End If
                        End If

                    Else

                    End If

                    ' Same choice between the combined porc_descuento and porc_descuento1 as in
                    ' rounding mode, but without rounding.
                    If row("porc_descuento1") > 0 And row("porc_descuento2") > 0 Then
                        row("importe_subtotal") = row("cantidad") * (row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")))
                    Else
                        row("importe_subtotal") = row("cantidad") * (row("precio_unitario") - ((row("porc_descuento1") / 100) * row("precio_unitario")))
                    End If
                End If

                ' Exempt rows carry no tax; otherwise tax and taxable base are derived exactly as
                ' in Actualizar.
                If row("flag_inafecto") = "S" Then
                    row("importe_impuesto") = 0.0
                    row("total_afecto") = 0.0
                    row("total_inafecto") = row("importe_subtotal")
                Else
                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        row("importe_impuesto") = Math.Round(row("importe_subtotal") - (row("importe_subtotal") / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                    Else
                        row("importe_impuesto") = row("importe_subtotal") - (row("importe_subtotal") / (1 + (IGV / 100)))
                    End If
                    Dim importeSinDescuento As Decimal = 0
                    If Flag_Dscto_Precio = "S" Then
                        importeSinDescuento = CType(row("importe_subtotal") - txtDsctoPrecio.EditValue, Decimal)
                    Else
                        importeSinDescuento = CType(row("importe_subtotal") - (txtDsctoPorc.EditValue / 100 * row("importe_subtotal")), Decimal)
                    End If

                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        row("total_afecto") = Math.Round(CType(importeSinDescuento / (1 + (IGV / 100)), Decimal), 2, MidpointRounding.AwayFromZero)
                    Else
                        row("total_afecto") = importeSinDescuento / (1 + (IGV / 100))
                    End If
                    row("total_inafecto") = 0.0
                End If

                ' Total, remaining stock and stockFinal follow the same rules as in Actualizar.
                row("importe_total") = row("importe_subtotal")
                row("stock") = row("stock_fecha") - row("cantidad")
                stockFinal = IIf((row("stock_fecha") - row("cantidad")) <= 0, False, True)

                If txtDsctoPrecio.EditValue <> 0.0 Then
                    Validar_Panel_Producto(False, 0)
                End If


            End If
        Next
        ' GridView2 is refitted here as well, after all matching unit rows are updated.
        GridView2.BestFitColumns()

    End Sub
    ''' <summary>
    ''' Returns a new DataTable ordered by criterio, a DataView sort expression such as
    ''' "codigo_producto ASC". The row order in dt is left as it was.
    ''' </summary>
    Private Function SortedDataTable(ByVal dt As DataTable, ByVal criterio As String) As DataTable
        Dim dataView = New DataView(dt)
        dataView.Sort = criterio
        Return dataView.ToTable()

    End Function

End Class
