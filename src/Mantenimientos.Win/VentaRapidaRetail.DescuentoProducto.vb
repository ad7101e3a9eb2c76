' Applies the pricing and discount rules of the quick retail sale to one sale line held in a
' DataRow. ProcesaCodigoProducto builds discount parameters from the row, gets a Descuento result
' from ProcesaDescuento, and writes the price, percentage, amount and label columns back into the
' same row. The branch taken depends on whether that result carries a positive IDMOTOR, on the
' row's donation, discount and bag flags, and on a birthday promotion. Form-level state also feeds
' in: the preferential percentage, the category and exception tables, the selected agreement,
' clearance prices, staff sale codes and an active voucher promotion. Later blocks overwrite
' columns set by earlier ones, so the order of the blocks decides which rule wins.
Imports System.Security.Cryptography
Imports System.Configuration

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Imports DevExpress.Utils

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.Win
Imports DevExpress.Data
Imports TelviZo.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraReports.UI
Imports Mantenimientos.Win.RepVentasTicket
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class VentaRapidaRetail

    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Changes Fila in place and returns nothing. The row must already hold every column read here
    ''' (the flags, Precio, producto, idcategoria, cantidad, codigo_padre, PrecioEditado and the
    ''' discount columns). TBDsctoCat and TBLiquidaciones are read directly, so both must be set
    ''' before this runs.
    ''' </summary>
    Public Sub ProcesaCodigoProducto(ByVal Fila As DataRow)
        Dim Parametro As ParametrosDescuento
        Dim Datos As TelviZo.BusinessEntities.Descuento
        Parametro = ParametrosDescuento(Fila)
        Datos = ProcesaDescuento(Parametro, 0)
        ' Starts True, so a missing exception table allows the preferential discount. It becomes
        ' False only when the item appears in TBExcepcionDescuentos, and from then on the
        ' preferential branches below cannot be chosen for this row.
        Dim permitir_dscto_excepcion As Boolean = True
        '***********************************DESCUENTOS EXCEPCION

        If IsNothing(TBExcepcionDescuentos) Then
            permitir_dscto_excepcion = True
        Else
            ' Scans every row instead of stopping at the first match; a duplicate IDITEM just sets
            ' the same False again.
            For Each fila_exepcion_dscto As DataRow In TBExcepcionDescuentos.Rows
                If fila_exepcion_dscto("IDITEM") = Datos.IDITEM Then
                    permitir_dscto_excepcion = False
                End If
            Next
        End If
        ' A positive IDMOTOR takes this branch. Zero or a negative value falls to the Else at the
        ' bottom, which still copies the engine ids and amounts but also consults offer labels and
        ' clearance prices.
        If Datos.IDMOTOR > 0 Then
            ' Only a non-donation item flagged as discountable takes the engine's amounts and
            ' labels. The other cases get a zero amount and a fixed label from the checks below.
            If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                Fila("ImporteDscto") = Datos.IMPORTE_DESCUENTO
                Fila("glosa_descuento") = Datos.GLOSA
                Fila("idmotor") = Datos.IDMOTOR
                Fila("idmotor2") = Datos.IDMOTOR2
                Fila("glosa_descuento1") = Datos.GLOSA1
                Fila("glosa_descuento2") = Datos.GLOSA2
                Fila("descuento1") = Datos.IMPORTE_DESCUENTO1
                Fila("descuento2") = Datos.IMPORTE_DESCUENTO2
            Else
                ' These checks are separate Ifs, not ElseIf, so a row can match several and the
                ' last match sets the label. For example, a donation row whose producto starts
                ' with TARJETA REGALO is first labelled DONACIÓN and then relabelled TARJETA
                ' REGALO.
                If Fila("flag_icbper") = "S" Then
                    Fila("ImporteDscto") = 0
                    Fila("glosa_descuento") = "BOLSA"
                    Fila("idmotor") = 0
                    Fila("idmotor2") = 0
                    Fila("glosa_descuento1") = "BOLSA"
                    Fila("glosa_descuento2") = 0
                    Fila("descuento1") = 0
                    Fila("descuento2") = 0
                End If
                If Fila("flag_donacion") = "S" Then
                    Fila("ImporteDscto") = 0
                    Fila("glosa_descuento") = "DONACIÓN"
                    Fila("idmotor") = 0
                    Fila("glosa_descuento1") = "DONACIÓN"
                    Fila("glosa_descuento2") = 0
                    Fila("descuento1") = 0
                    Fila("descuento2") = 0
                End If
                ' InStr returns 1 only when the text starts the product name; a match later in the
                ' name returns a larger number and does not count.
                If Fila("flag_donacion") = "S" And InStr(Fila("producto"), "TARJETA REGALO") = 1 Then
                    Fila("ImporteDscto") = 0
                    Fila("glosa_descuento") = "TARJETA REGALO"
                    Fila("idmotor") = 0
                    Fila("glosa_descuento1") = "TARJETA REGALO"
                    Fila("glosa_descuento2") = 0
                    Fila("descuento1") = 0
                    Fila("descuento2") = 0
                End If
                ' Covers an ordinary item with none of the three flags set, which keeps its list
                ' price with zero discount.
                If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "N" And Fila("flag_icbper") = "N" Then
                    Fila("ImporteDscto") = 0
                    Fila("glosa_descuento") = "PRECIO BLANCO"
                    Fila("idmotor") = 0
                    Fila("glosa_descuento1") = "PRECIO BLANCO"
                    Fila("glosa_descuento2") = "PRECIO BLANCO"
                    Fila("descuento1") = 0
                    Fila("descuento2") = 0
                End If
            End If

            ' With an agreement chosen in cbConvenios, the line subtotal is taken straight from
            ' the engine's final price.
            If cbConvenios.EditValue > 0 Then
                Fila("importe_subtotal") = Datos.PRECIO_FINAL
            End If
            ' Birthday promotion: the unit price stays at the list Precio, and the engine's
            ' minimum percentage goes into the real, shown and backup percentage columns.
            If Datos.TIPO_PROMOCION = "Onomástico" Then
                Fila("precio_unitario") = Fila("Precio")
                Fila("precio_unitario_real") = Fila("Precio")
                Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                ' A maximum of 0 means no cap. Example: with a maximum of 2 and a cantidad of 5,
                ' the message is shown and cantidad is lowered to 2.
                If Datos.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO > 0 AndAlso Fila("cantidad") > Datos.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO Then
                    Dim m As New Mantenimientos.Win.MensajeSimple

                    m.Titulo = ""
                    m.Mensaje = "La cantidad de unidades a comprar excede la cantidad máxima de la promoción de cumpleaños"
                    m.ShowDialog()
                    Fila("cantidad") = Datos.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO
                End If
                ' The preferential or category logic runs when a preferential percentage is set or
                ' when the category table has any rows at all, even if this row's category is not
                ' among them.
                If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
                    If porcentaje_dscto_preferencial = 0 Then
                        ' The row's category id is concatenated into the filter text, and only the
                        ' first matching row supplies the percentage stored in
                        ' porc_descuento_adicional.
                        Dim filas_categoria() As DataRow = TBDsctoCat.Select("idcategoria='" & Fila("idcategoria") & "'")
                        If filas_categoria.Length > 0 Then
                            porc_descuento_adicional = filas_categoria(0)("porc_descuento_categoria")
                        End If
                    End If
                    ' Compares the price after the preferential percentage with the engine's final
                    ' price, and the exception flag must also allow it. Precio 100 with 15 percent
                    ' gives 85, so against a PRECIO_FINAL of 90 the preferential discount wins,
                    ' and against 80 it does not. With a preferential percentage of 0, the test
                    ' reduces to Precio < PRECIO_FINAL.
                    If Fila("precio") - ((porcentaje_dscto_preferencial / 100) * Fila("precio")) < Datos.PRECIO_FINAL And (permitir_dscto_excepcion) Then
                        If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                            Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = porcentaje_dscto_preferencial
                            Fila("porc_descuento1") = porcentaje_dscto_preferencial
                            Fila("glosa_descuento") = "DESC PREFERENCIAL"
                            Fila("flag_dscto_preferencial") = "S"
                            Fila("precio_unitario") = Fila("precio")
                        Else
                            If Fila("flag_icbper") = "S" Then
                                Fila("porc_descuento_real") = 0
                                Fila("porc_descuento") = 0
                                Fila("glosa_descuento") = "BOLSA"
                                Fila("flag_dscto_preferencial") = "N"
                                Fila("porc_descuento_back") = 0
                            Else
                                If Fila("flag_donacion") = "S" Then
                                    Fila("porc_descuento_real") = 0
                                    Fila("porc_descuento") = 0
                                    Fila("glosa_descuento") = "DONACIÓN"
                                    Fila("flag_dscto_preferencial") = "N"
                                    Fila("porc_descuento_back") = 0
                                End If
                                If Fila("flag_donacion") = "S" And InStr(Fila("producto"), "TARJETA REGALO") = 1 Then
                                    Fila("porc_descuento_real") = 0
                                    Fila("porc_descuento") = 0
                                    Fila("glosa_descuento") = "TARJETA REGALO"
                                    Fila("flag_dscto_preferencial") = "N"
                                    Fila("porc_descuento_back") = 0
                                End If
                            End If
                        End If
                    Else
                        ' The engine discount wins, or the item is excluded: discountable items
                        ' keep the engine's minimum percentage and label, and the backup column is
                        ' refreshed to match.
                        If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                            Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                            Fila("glosa_descuento") = Datos.GLOSA
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                        Else
                            If Fila("flag_icbper") = "S" Then
                                Fila("porc_descuento_real") = 0
                                Fila("porc_descuento") = 0
                                Fila("glosa_descuento") = "BOLSA"
                                Fila("flag_dscto_preferencial") = "N"
                                Fila("porc_descuento_back") = 0
                            Else
                                If Fila("flag_donacion") = "S" Then
                                    Fila("porc_descuento_real") = 0
                                    Fila("porc_descuento") = 0
                                    Fila("glosa_descuento") = "DONACIÓN"
                                    Fila("flag_dscto_preferencial") = "N"
                                    Fila("porc_descuento_back") = 0
                                End If
                                If Fila("flag_donacion") = "S" And InStr(Fila("producto"), "TARJETA REGALO") = 1 Then
                                    Fila("porc_descuento_real") = 0
                                    Fila("porc_descuento") = 0
                                    Fila("glosa_descuento") = "TARJETA REGALO"
                                    Fila("flag_dscto_preferencial") = "N"
                                    Fila("porc_descuento_back") = 0
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Non-birthday path. A positive offer price replaces the unit price and sets
                ' PrecioEditado to "0", so the check below does not treat it as a typed price.
                If Datos.PRECIO_OFERTA > 0 Then
                    Fila("precio_unitario") = Datos.PRECIO_OFERTA
                    Fila("precio_unitario_real") = Datos.PRECIO_OFERTA
                    Fila("PrecioEditado") = "0"
                Else
                    ' A PrecioEditado of "1" marks a price typed by the user, and that price is
                    ' kept. Any other value, or DBNull, resets the price to the list Precio.
                    If IsDBNull(Fila("PrecioEditado")) OrElse Fila("PrecioEditado") <> "1" Then
                        Fila("precio_unitario") = Fila("Precio")
                        Fila("precio_unitario_real") = Fila("Precio")
                    End If
                End If
                ' The engine percentages apply only when positive and when the row allows
                ' discounts. Otherwise all five percentage columns are zeroed, so nothing left
                ' from an earlier pass over the same row survives.
                If Datos.PORC_DESCUENTO_MINIMO > 0 And Fila("flag_dscto") = "S" Then
                    Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = Datos.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = Datos.PORC_DESCUENTO_MINIMO2
                Else
                    Fila("porc_descuento_real") = 0
                    Fila("porc_descuento") = 0
                    Fila("porc_descuento_back") = 0
                    Fila("porc_descuento1") = 0
                    Fila("porc_descuento2") = 0
                End If
                ' Same preferential and category selection as in the birthday branch. Here,
                ' though, the discount flag is tested before the price comparison, and a winning
                ' preferential percentage is also stored in porc_descuento_back.
                If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
                    If porcentaje_dscto_preferencial = 0 Then
                        Dim filas_categoria() As DataRow = TBDsctoCat.Select("idcategoria='" & Fila("idcategoria") & "'")
                        If filas_categoria.Length > 0 Then
                            porc_descuento_adicional = filas_categoria(0)("porc_descuento_categoria")
                        End If
                    End If
                    If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                        If Fila("precio") - ((porcentaje_dscto_preferencial / 100) * Fila("precio")) < Datos.PRECIO_FINAL And (permitir_dscto_excepcion) Then
                            Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = porcentaje_dscto_preferencial
                            Fila("porc_descuento1") = porcentaje_dscto_preferencial
                            Fila("glosa_descuento") = Datos.GLOSA
                            Fila("flag_dscto_preferencial") = "S"
                            Fila("porc_descuento_back") = porcentaje_dscto_preferencial
                            Fila("precio_unitario") = Fila("precio")
                        Else
                            If Fila("flag_icbper") = "S" Then
                                Fila("porc_descuento_real") = 0
                                Fila("porc_descuento") = 0
                                Fila("glosa_descuento") = "BOLSA"
                                Fila("flag_dscto_preferencial") = "N"
                                Fila("porc_descuento_back") = 0
                            Else
                                If Fila("flag_donacion") = "S" Then
                                    Fila("porc_descuento_real") = 0
                                    Fila("porc_descuento") = 0
                                    Fila("glosa_descuento") = "DONACIÓN"
                                    Fila("flag_dscto_preferencial") = "N"
                                    Fila("porc_descuento_back") = 0
                                End If
                                If Fila("flag_donacion") = "S" And InStr(Fila("producto"), "TARJETA REGALO") = 1 Then
                                    Fila("porc_descuento_real") = 0
                                    Fila("porc_descuento") = 0
                                    Fila("glosa_descuento") = "TARJETA REGALO"
                                    Fila("flag_dscto_preferencial") = "N"
                                    Fila("porc_descuento_back") = 0
                                End If
                            End If
                        End If
                    Else
                        ' Rows that are not discountable, or are donations, also get
                        ' porc_descuento1 and porc_descuento2 zeroed here, which the birthday
                        ' branch does not do.
                        If Fila("flag_icbper") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("porc_descuento1") = 0
                            Fila("porc_descuento2") = 0
                            Fila("glosa_descuento") = "BOLSA"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        Else
                            If Fila("flag_donacion") = "S" Then
                                Fila("porc_descuento_real") = 0
                                Fila("porc_descuento") = 0
                                Fila("porc_descuento1") = 0
                                Fila("porc_descuento2") = 0
                                Fila("glosa_descuento") = "DONACIÓN"
                                Fila("flag_dscto_preferencial") = "N"
                                Fila("porc_descuento_back") = 0
                            End If
                            If Fila("flag_donacion") = "S" And InStr(Fila("producto"), "TARJETA REGALO") = 1 Then
                                Fila("porc_descuento_real") = 0
                                Fila("porc_descuento") = 0
                                Fila("porc_descuento1") = 0
                                Fila("porc_descuento2") = 0
                                Fila("glosa_descuento") = "TARJETA REGALO"
                                Fila("flag_dscto_preferencial") = "N"
                                Fila("porc_descuento_back") = 0
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' No positive IDMOTOR: the engine's ids and per-level amounts are still copied. The
            ' labels are combined only when the row already has a glosa_descuento; for example,
            ' GLOSA1 "A" and GLOSA2 "B" give "A | B".
            Fila("idmotor") = Datos.IDMOTOR
            Fila("idmotor2") = Datos.IDMOTOR2
            Fila("descuento1") = Datos.IMPORTE_DESCUENTO1
            Fila("descuento2") = Datos.IMPORTE_DESCUENTO2
            If IsDBNull(Fila("glosa_descuento")) Then
            Else
                Fila("glosa_descuento1") = Datos.GLOSA1
                Fila("glosa_descuento2") = Datos.GLOSA2
                Fila("glosa_descuento") = Datos.GLOSA1 & " | " & Datos.GLOSA2
            End If
            If cbConvenios.EditValue > 0 Then
                Fila("importe_subtotal") = Datos.PRECIO_FINAL
            End If
            ' An item on offer whose first engine label is the list-price or offer-price discount.
            ' Both sub-branches write the same percentages from Datos. They differ only in that a
            ' positive Oferta always resets the price to Precio, while otherwise a typed price is
            ' kept.
            If Fila("En Oferta") = "SI" And (Datos.GLOSA1 = "DESC LISTA PRECIO" Or Datos.GLOSA1 = "DESC PRECIO OFERTA") Then
                If (Fila("Oferta") > 0) Then
                    Fila("precio_unitario") = Fila("Precio")
                    Fila("precio_unitario_real") = Fila("Precio")
                    Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = Datos.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = Datos.PORC_DESCUENTO_MINIMO2
                Else
                    If IsDBNull(Fila("PrecioEditado")) OrElse Fila("PrecioEditado") <> "1" Then
                        Fila("precio_unitario") = Fila("Precio")
                        Fila("precio_unitario_real") = Fila("Precio")
                    End If
                    Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = Datos.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = Datos.PORC_DESCUENTO_MINIMO2
                End If


                ' The combined label written above is replaced by the engine's GLOSA, and the
                ' preferential flag is cleared.
                Fila("glosa_descuento1") = Datos.GLOSA1
                Fila("glosa_descuento2") = Datos.GLOSA2
                Fila("glosa_descuento") = Datos.GLOSA
                Fila("flag_dscto_preferencial") = "N"
            Else

                ' When PrecioEditado is "1", this whole block is skipped, so the typed price and
                ' the earlier first and second labels stay. The percentages are still rewritten by
                ' the block that follows.
                If IsDBNull(Fila("PrecioEditado")) OrElse Fila("PrecioEditado") <> "1" Then
                    Fila("precio_unitario") = Fila("Precio")
                    Fila("precio_unitario_real") = Fila("Precio")
                    Fila("glosa_descuento") = Datos.GLOSA
                    Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = Datos.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = Datos.PORC_DESCUENTO_MINIMO2
                    Fila("glosa_descuento1") = Datos.GLOSA1
                    Fila("glosa_descuento2") = Datos.GLOSA2
                End If
                If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
                    If porcentaje_dscto_preferencial = 0 Then
                        Dim filas_categoria() As DataRow = TBDsctoCat.Select("idcategoria='" & Fila("idcategoria") & "'")
                        If filas_categoria.Length > 0 Then
                            porc_descuento_adicional = filas_categoria(0)("porc_descuento_categoria")
                        End If
                    End If
                    ' Unlike the other branches, this compares against precio_unitario, which may
                    ' be a typed price, not the list Precio. For example, a unit price of 50 with
                    ' 10 percent gives 45, which beats a PRECIO_FINAL of 48.
                    If Fila("precio_unitario") - ((porcentaje_dscto_preferencial / 100) * Fila("precio_unitario")) < Datos.PRECIO_FINAL And (permitir_dscto_excepcion) Then
                        Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                        Fila("porc_descuento") = porcentaje_dscto_preferencial
                        Fila("porc_descuento1") = porcentaje_dscto_preferencial
                        Fila("glosa_descuento") = Datos.GLOSA
                        Fila("flag_dscto_preferencial") = "S"
                        Fila("porc_descuento_back") = porcentaje_dscto_preferencial

                    Else
                        ' When the preferential comparison loses, discountable items get the
                        ' engine's percentages and label. Other items have every percentage and
                        ' the label cleared.
                        If Fila("flag_dscto") = "S" Then
                            Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento1") = Datos.PORC_DESCUENTO_MINIMO1
                            Fila("porc_descuento2") = Datos.PORC_DESCUENTO_MINIMO2
                            Fila("glosa_descuento") = Datos.GLOSA
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                        Else
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("porc_descuento1") = 0
                            Fila("porc_descuento2") = 0
                            Fila("glosa_descuento") = ""
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        End If
                    End If
                Else
                    ' With no preferential percentage and an empty category table, the engine's
                    ' percentages apply. An empty engine label becomes PRECIO BLANCO, and a
                    ' non-empty label is left as it stands.
                    Fila("porc_descuento_real") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = Datos.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = Datos.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = Datos.PORC_DESCUENTO_MINIMO2
                    If Datos.GLOSA = "" Then
                        Fila("glosa_descuento") = "PRECIO BLANCO"
                    End If
                    Fila("flag_dscto_preferencial") = "N"
                    Fila("porc_descuento_back") = Datos.PORC_DESCUENTO_MINIMO
                End If
            End If

            ' Clearance lookup by the parent product code (an empty string when it is DBNull) and
            ' by the branch id from the application settings; both values are concatenated into
            ' the filter text.
            Dim liquidaciones() As DataRow = TBLiquidaciones.Select("codigo_producto='" & IIf(IsDBNull(Fila("codigo_padre")), "", Fila("codigo_padre")) & "' and idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'")
            ' Each matching clearance row overwrites the same columns, so with several matches the
            ' last one in the returned order wins. A positive price sets the unit price, and a
            ' positive percentage sets the first-level percentage and zeroes the second. The label
            ' and idliquidacion are taken on every match.
            For Each liquidaciones_fila As DataRow In liquidaciones
                If liquidaciones_fila("precio") > 0 Then
                    Fila("precio_unitario") = liquidaciones_fila("precio")
                    Fila("porc_descuento") = liquidaciones_fila("porc_descuento")
                    Fila("porc_descuento_back") = liquidaciones_fila("porc_descuento")
                End If
                If liquidaciones_fila("porc_descuento") > 0 Then
                    Fila("porc_descuento") = liquidaciones_fila("porc_descuento")
                    Fila("porc_descuento1") = liquidaciones_fila("porc_descuento")
                    Fila("porc_descuento2") = 0.0
                    Fila("porc_descuento_back") = liquidaciones_fila("porc_descuento")
                End If
                Fila("glosa_descuento") = liquidaciones_fila("abreviado")
                Fila("glosa_descuento1") = liquidaciones_fila("abreviado")
                Fila("glosa_descuento2") = ""

                Fila("idliquidacion") = liquidaciones_fila("idliquidacion")
            Next

        End If

        ' Staff purchase: applies when the current staff code is positive, equals Aux_Codigo and
        ' differs from the configured auxiliary POS code. The configured staff percentage is
        ' written to porcentaje_descuento only when it exceeds porc_descuento_real.
        If Personal_Codigo <> ConfigurationManager.AppSettings("codigo_auxiliar_pos") And Personal_Codigo = Aux_Codigo And Personal_Codigo > 0 Then
            If ConfigurationManager.AppSettings("porc_venta_personal_pos") > Fila("porc_descuento_real") Then
                Fila("porcentaje_descuento") = ConfigurationManager.AppSettings("porc_venta_personal_pos")
            End If

        End If
        ' Runs after every other branch, so an active voucher promotion can still raise
        ' porc_descuento up to vale_prom_porc for items in category 1. It never lowers it, and
        ' vale_prom_aplicado records on the form that the voucher took effect.
        If vale_prom_activo = True Then
            If Fila("porc_descuento") < vale_prom_porc And Fila("idcategoria") = 1 Then
                Fila("porc_descuento") = vale_prom_porc
                Fila("glosa_descuento") = "PROM. KOTEX"
                vale_prom_aplicado = True
            End If
        End If

    End Sub
End Class
