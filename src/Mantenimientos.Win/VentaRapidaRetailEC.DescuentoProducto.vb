' Recomputes the discount columns of one sale line, held in a DataRow, from the result of the
' discount engine returned by ProcesaDescuento. It then layers further rules onto that line: a
' preferential percentage, category data, list and offer prices, clearance rows, a staff
' percentage and a voucher promotion. It reads and writes form-level state that persists from one
' line to the next: TBExcepcionDescuentos, TBDsctoCat, TBLiquidaciones, cbConvenios,
' porcentaje_dscto_preferencial, porc_descuento_adicional and the vale_prom fields. The steps run
' in a fixed order, and later steps overwrite earlier ones, so the voucher check runs last and
' sees the final porc_descuento.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports System.Data
Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Privadas"   

#End Region

#Region "Variables Globales"   
#End Region

    ''' <summary>
    ''' The row is changed in place and nothing is returned. It must carry every column read below
    ''' (flag_donacion, flag_dscto, flag_icbper, Precio, idcategoria, PrecioEditado, En Oferta,
    ''' Oferta, codigo_padre and the discount columns), or the indexer throws.
    ''' </summary>
    Public Sub ProcesaCodigoProducto(Fila As System.Data.DataRow)
        Dim ItemPorProcesar As Descuento
        Dim Parametros As TelviZo.BusinessEntities.ParametrosDescuento = ParametrosDescuento(Fila)
        ' The returned Descuento drives the whole method. IDMOTOR picks between the two large
        ' branches, and PRECIO_FINAL is the price the preferential percentage has to beat.
        ItemPorProcesar = ProcesaDescuento(Parametros, 0)
        ' verificaExcDscto stays True when no exception table is loaded. It becomes False when any
        ' row of TBExcepcionDescuentos carries this item's IDITEM, and a False value blocks the
        ' preferential percentage for the item in every branch below.
        Dim verificaExcDscto As Boolean = True
        If IsNothing(TBExcepcionDescuentos) Then
            verificaExcDscto = True
        Else
            For Each r As DataRow In TBExcepcionDescuentos.Rows
                If r.Item("IDITEM") = ItemPorProcesar.IDITEM Then
                    verificaExcDscto = False
                End If
            Next
        End If
        ' A positive IDMOTOR copies the engine's amounts and glosses into the row. Zero or
        ' negative falls to the Else at the bottom, which still copies the engine identifiers and
        ' then applies list price, offer and clearance rules.
        If ItemPorProcesar.IDMOTOR > 0 Then
            ' Only rows that are not donations and accept discounts receive the engine's amounts.
            ' Every other row is handled by the special cases below, which write zero amounts and
            ' fixed labels.
            If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                Fila("ImporteDscto") = ItemPorProcesar.IMPORTE_DESCUENTO
                Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                Fila("idmotor") = ItemPorProcesar.IDMOTOR
                Fila("idmotor2") = ItemPorProcesar.IDMOTOR2
                Fila("glosa_descuento1") = ItemPorProcesar.GLOSA1
                Fila("glosa_descuento2") = ItemPorProcesar.GLOSA2
                Fila("descuento1") = ItemPorProcesar.IMPORTE_DESCUENTO1
                Fila("descuento2") = ItemPorProcesar.IMPORTE_DESCUENTO2
            Else
                ' These are three separate Ifs, not ElseIfs. A row with both flag_icbper and
                ' flag_donacion set to "S" first gets the BOLSA values and then the DONACIÓN
                ' values, so the donation labels remain. The DONACIÓN block does not touch
                ' idmotor2.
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
                ' PRECIO BLANCO applies only when all three flags are "N". Inside this Else, a
                ' non-donation row can only have a flag_dscto other than "S", because the "S" case
                ' took the If above.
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

            ' When an agreement is selected, meaning cbConvenios.EditValue is above zero, the
            ' subtotal becomes the engine's final price. Otherwise importe_subtotal keeps its
            ' value.
            If cbConvenios.EditValue > 0 Then
                Fila("importe_subtotal") = ItemPorProcesar.PRECIO_FINAL
            End If
            ' Birthday promotion: the unit prices go back to the list price, and the engine's
            ' minimum percentage goes into the real, current and backup percentage columns before
            ' the quantity cap and the preferential check.
            If ItemPorProcesar.TIPO_PROMOCION = "Onomástico" Then
                Fila("precio_unitario") = Fila("Precio")
                Fila("precio_unitario_real") = Fila("Precio")
                Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                ' The cap applies only when the engine reports a positive maximum, so a maximum of
                ' 0 means no limit. Example: with a maximum of 2 and a cantidad of 5, the message
                ' is shown and cantidad becomes 2.
                If ItemPorProcesar.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO > 0 AndAlso Fila("cantidad") > ItemPorProcesar.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO Then
                    Dim frm As New MensajeSimple
                    frm.Titulo = ""
                    frm.Mensaje = "La cantidad de unidades a comprar excede la cantidad máxima de la promoción de cumpleaños"
                    frm.ShowDialog()
                    Fila("cantidad") = ItemPorProcesar.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO
                End If
                ' The preferential block runs when a preferential percentage is set or the
                ' category table has any rows. The category lookup only happens when the
                ' preferential percentage is 0.
                If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
                    If porcentaje_dscto_preferencial = 0 Then
                        ' A line whose idcategoria has no row in TBDsctoCat keeps the value it had.
                        Dim filas_categoria() As DataRow = TBDsctoCat.Select("idcategoria='" & Fila("idcategoria") & "'")
                        If filas_categoria.Length > 0 Then
                            porc_descuento_adicional = CDec(filas_categoria(0)("porc_descuento_categoria"))
                        End If
                    End If

                    ' Example: precio 100 with a preferential 15 gives 100 − 15 = 85. If
                    ' PRECIO_FINAL is 90, then 85 < 90, so the preferential 15 replaces the engine
                    ' percentage unless the item is in the exception table. With a preferential of
                    ' 0, the left side equals precio, so this branch wins only when the engine's
                    ' final price is above the list price.
                    If (Fila("precio") - (porcentaje_dscto_preferencial / 100 * Fila("precio"))) < ItemPorProcesar.PRECIO_FINAL And verificaExcDscto = True Then
                        ' Bag and donation rows get zero percentages and flag_dscto_preferencial
                        ' "N". A row that matches none of the three cases keeps the values written
                        ' just above.
                        If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                            Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = porcentaje_dscto_preferencial
                            Fila("porc_descuento1") = porcentaje_dscto_preferencial
                            Fila("glosa_descuento") = "DESC PREFERENCIAL"
                            ' flag_dscto_preferencial "S" records that the percentage came from
                            ' the preferential rate, and precio_unitario goes back to the list
                            ' price.
                            Fila("flag_dscto_preferencial") = "S" ':::Modificado 03/02/16
                            Fila("precio_unitario") = Fila("precio") ':::Modificado 03/02/16
                        ElseIf Fila("flag_icbper") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("glosa_descuento") = "BOLSA"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        ElseIf Fila("flag_donacion") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("glosa_descuento") = "DONACIÓN"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        End If
                    Else
                        ' When the preferential price does not beat PRECIO_FINAL, or the item is
                        ' excepted, discount-eligible rows keep the engine's percentage and gloss.
                        If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                            Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                            Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                        ElseIf Fila("flag_icbper") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("glosa_descuento") = "BOLSA"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        ElseIf Fila("flag_donacion") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("glosa_descuento") = "DONACIÓN"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        End If
                    End If
                End If
            Else
                ' A positive offer price from the engine becomes the unit price and resets
                ' PrecioEditado to "0". Without an offer, the list price is restored unless
                ' PrecioEditado holds "1", in which case both unit prices stay as they are.
                If ItemPorProcesar.PRECIO_OFERTA > 0 Then
                    Fila("precio_unitario") = ItemPorProcesar.PRECIO_OFERTA
                    Fila("precio_unitario_real") = ItemPorProcesar.PRECIO_OFERTA
                    Fila("PrecioEditado") = "0"
                Else
                    If IsDBNull(Fila("PrecioEditado")) OrElse Fila("PrecioEditado") <> "1" Then
                        Fila("precio_unitario") = Fila("Precio")
                        Fila("precio_unitario_real") = Fila("Precio")
                    End If
                End If
                ' Engine percentages are written only when the minimum is positive and flag_dscto
                ' is "S". Otherwise all five percentage columns are zeroed, so the preferential
                ' step below starts from zero.
                If ItemPorProcesar.PORC_DESCUENTO_MINIMO > 0 And Fila("flag_dscto") = "S" Then
                    Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = ItemPorProcesar.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = ItemPorProcesar.PORC_DESCUENTO_MINIMO2
                Else
                    Fila("porc_descuento_real") = 0
                    Fila("porc_descuento") = 0
                    Fila("porc_descuento_back") = 0
                    Fila("porc_descuento1") = 0
                    Fila("porc_descuento2") = 0
                End If

                If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
                    If porcentaje_dscto_preferencial = 0 Then
                        Dim filas_categoria() As DataRow = TBDsctoCat.Select("idcategoria='" & Fila("idcategoria") & "'")
                        If filas_categoria.Length > 0 Then
                            porc_descuento_adicional = CDec(filas_categoria(0)("porc_descuento_categoria"))
                        End If
                    End If
                    ' Here the price comparison sits inside the discount-eligibility test. When
                    ' the preferential price does not beat PRECIO_FINAL, a bag row is zeroed and
                    ' labelled BOLSA. Any other row keeps the engine percentages written above.
                    If Fila("flag_donacion") = "N" And Fila("flag_dscto") = "S" Then
                        If (Fila("precio") - (porcentaje_dscto_preferencial / 100 * Fila("precio"))) < ItemPorProcesar.PRECIO_FINAL And verificaExcDscto = True Then
                            Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                            Fila("porc_descuento") = porcentaje_dscto_preferencial
                            Fila("porc_descuento1") = porcentaje_dscto_preferencial
                            Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                            Fila("flag_dscto_preferencial") = "S" ':::Modificado 03/02/16
                            ' Unlike the birthday branch, porc_descuento_back also takes the
                            ' preferential percentage here.
                            Fila("porc_descuento_back") = porcentaje_dscto_preferencial
                            Fila("precio_unitario") = Fila("precio") ':::Modificado 03/02/16
                        ElseIf Fila("flag_icbper") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("glosa_descuento") = "BOLSA"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        ElseIf Fila("flag_donacion") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("glosa_descuento") = "DONACIÓN"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        End If
                    Else
                        ' Rows that are donations or do not accept discounts: bag and donation
                        ' rows have every percentage column zeroed, including porc_descuento1 and
                        ' porc_descuento2. Any other row keeps the zeros or engine values set
                        ' above.
                        If Fila("flag_icbper") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("porc_descuento1") = 0
                            Fila("porc_descuento2") = 0
                            Fila("glosa_descuento") = "BOLSA"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        ElseIf Fila("flag_donacion") = "S" Then
                            Fila("porc_descuento_real") = 0
                            Fila("porc_descuento") = 0
                            Fila("porc_descuento1") = 0
                            Fila("porc_descuento2") = 0
                            Fila("glosa_descuento") = "DONACIÓN"
                            Fila("flag_dscto_preferencial") = "N"
                            Fila("porc_descuento_back") = 0
                        End If
                    End If
                End If
            End If
        Else
            ' Even without a positive IDMOTOR, the engine's identifiers and both amounts are
            ' copied.
            Fila("idmotor") = ItemPorProcesar.IDMOTOR
            Fila("idmotor2") = ItemPorProcesar.IDMOTOR2
            Fila("descuento1") = ItemPorProcesar.IMPORTE_DESCUENTO1
            Fila("descuento2") = ItemPorProcesar.IMPORTE_DESCUENTO2
            ' Glosses are refreshed only when the row already has a glosa_descuento. A DBNull
            ' gloss leaves all three gloss columns untouched. Example: GLOSA1 "A" and GLOSA2 "B"
            ' give "A | B".
            If IsDBNull(Fila("glosa_descuento")) Then
            Else
                Fila("glosa_descuento1") = ItemPorProcesar.GLOSA1
                Fila("glosa_descuento2") = ItemPorProcesar.GLOSA2
                Fila("glosa_descuento") = ItemPorProcesar.GLOSA1 & " | " & ItemPorProcesar.GLOSA2
            End If
            If cbConvenios.EditValue > 0 Then
                Fila("importe_subtotal") = ItemPorProcesar.PRECIO_FINAL
            End If
            ' Offer rows whose GLOSA1 is one of these two labels take this path. Both sub-branches
            ' write the same five engine percentages and differ only in how the unit prices are
            ' set. The preferential and category step in the Else is skipped for these rows.
            If Fila("En Oferta") = "SI" And (ItemPorProcesar.GLOSA1 = "DESC LISTA PRECIO" Or ItemPorProcesar.GLOSA1 = "DESC PRECIO OFERTA") Then
                ' A positive Oferta value forces the unit prices back to the list price. Otherwise
                ' an edited price, marked by PrecioEditado "1", is kept.
                If Fila("Oferta") > 0 Then
                    Fila("precio_unitario") = Fila("Precio")
                    Fila("precio_unitario_real") = Fila("Precio")
                    Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = ItemPorProcesar.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = ItemPorProcesar.PORC_DESCUENTO_MINIMO2
                Else
                    If Not IsDBNull(Fila("PrecioEditado")) AndAlso Fila("PrecioEditado") = "1" Then
                    Else
                        Fila("precio_unitario") = Fila("Precio")
                        Fila("precio_unitario_real") = Fila("Precio")
                    End If
                    Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = ItemPorProcesar.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = ItemPorProcesar.PORC_DESCUENTO_MINIMO2
                End If
                Fila("glosa_descuento1") = ItemPorProcesar.GLOSA1
                Fila("glosa_descuento2") = ItemPorProcesar.GLOSA2
                Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                ' After this, flag_dscto_preferencial is "N", so offer rows on this path never
                ' take the preferential percentage.
                Fila("flag_dscto_preferencial") = "N"     ':::Modificado 03/02/16    
            Else
                ' When PrecioEditado is "1", nothing from the engine is written here. The
                ' preferential test below then compares against the edited precio_unitario.
                If Not IsDBNull(Fila("PrecioEditado")) AndAlso Fila("PrecioEditado") = "1" Then
                Else
                    Fila("precio_unitario") = Fila("Precio")
                    Fila("precio_unitario_real") = Fila("Precio")
                    Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                    Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = ItemPorProcesar.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = ItemPorProcesar.PORC_DESCUENTO_MINIMO2
                    Fila("glosa_descuento1") = ItemPorProcesar.GLOSA1
                    Fila("glosa_descuento2") = ItemPorProcesar.GLOSA2
                End If

                If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
                    If porcentaje_dscto_preferencial = 0 Then
                        Dim filas_categoria() As DataRow = TBDsctoCat.Select("idcategoria='" & Fila("idcategoria") & "'")
                        If filas_categoria.Length > 0 Then
                            porc_descuento_adicional = CDec(filas_categoria(0)("porc_descuento_categoria"))
                        End If
                    End If
                    ' This comparison uses precio_unitario rather than precio, so an edited or
                    ' offer unit price is what competes. Example: precio_unitario 50 with a
                    ' preferential 10 gives 45; with PRECIO_FINAL 48, the preferential 10 is
                    ' applied.
                    If (Fila("precio_unitario") - (porcentaje_dscto_preferencial / 100 * Fila("precio_unitario"))) < ItemPorProcesar.PRECIO_FINAL And verificaExcDscto = True Then
                        Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                        Fila("porc_descuento") = porcentaje_dscto_preferencial
                        Fila("porc_descuento1") = porcentaje_dscto_preferencial
                        Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                        Fila("flag_dscto_preferencial") = "S" ':::Modificado 03/02/16
                        Fila("porc_descuento_back") = porcentaje_dscto_preferencial
                    ElseIf Fila("flag_dscto") = "S" Then
                        Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                        Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                        Fila("porc_descuento1") = ItemPorProcesar.PORC_DESCUENTO_MINIMO1
                        Fila("porc_descuento2") = ItemPorProcesar.PORC_DESCUENTO_MINIMO2
                        Fila("glosa_descuento") = ItemPorProcesar.GLOSA
                        Fila("flag_dscto_preferencial") = "N"    ':::Modificado 03/02/16
                        Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Else
                        Fila("porc_descuento_real") = 0
                        Fila("porc_descuento") = 0
                        Fila("porc_descuento1") = 0
                        Fila("porc_descuento2") = 0
                        Fila("glosa_descuento") = ""
                        Fila("flag_dscto_preferencial") = "N"
                        Fila("porc_descuento_back") = 0
                    End If
                Else
                    ' With no preferential or category data, the engine percentages are written.
                    ' The gloss becomes PRECIO BLANCO only when the engine gloss is empty;
                    ' otherwise glosa_descuento keeps what the earlier steps set.
                    Fila("porc_descuento_real") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                    Fila("porc_descuento1") = ItemPorProcesar.PORC_DESCUENTO_MINIMO1
                    Fila("porc_descuento2") = ItemPorProcesar.PORC_DESCUENTO_MINIMO2
                    If ItemPorProcesar.GLOSA = "" Then
                        Fila("glosa_descuento") = "PRECIO BLANCO"
                    End If
                    Fila("flag_dscto_preferencial") = "N"   ':::Modificado 03/02/16
                    Fila("porc_descuento_back") = ItemPorProcesar.PORC_DESCUENTO_MINIMO
                End If


            End If

            ' Clearance lookup: the key is codigo_padre, or an empty string when it is DBNull,
            ' together with the idsucursal app setting. This runs only when IDMOTOR is zero or
            ' negative, and it overrides the values set above.
            Dim rows() As DataRow = TBLiquidaciones.Select("codigo_producto='" & IIf(IsDBNull(Fila("codigo_padre")), "", Fila("codigo_padre")) & "' and idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'")
            Dim r As DataRow
            Dim i As Integer
            ' Every matching clearance row is applied in order, so when there are several matches
            ' the last one's values remain.
            For i = 0 To rows.Length - 1
                r = rows(i)
                ' A positive clearance price replaces the unit price. A positive percentage sets
                ' porc_descuento1 and zeroes porc_descuento2. The gloss and idliquidacion are
                ' written for every matched row, even when both price and percentage are zero.
                If r("precio") > 0 Then
                    Fila("precio_unitario") = r("precio")
                    Fila("porc_descuento") = r("porc_descuento")
                    Fila("porc_descuento_back") = r("porc_descuento")
                End If
                If r("porc_descuento") > 0 Then
                    Fila("porc_descuento") = r("porc_descuento")
                    Fila("porc_descuento1") = r("porc_descuento")
                    Fila("porc_descuento2") = 0.0
                    Fila("porc_descuento_back") = r("porc_descuento")
                End If
                Fila("glosa_descuento") = r("abreviado")
                Fila("glosa_descuento1") = r("abreviado")
                Fila("glosa_descuento2") = ""
                Fila("idliquidacion") = r("idliquidacion")
            Next
        End If
        '::: Incremento Porcentaje Descuento
        If Personal_Codigo <> CDbl(ConfigurationManager.AppSettings("codigo_auxiliar_pos")) And Personal_Codigo = Aux_Codigo And Personal_Codigo > 0 Then
            ' Staff sale: this runs only when Personal_Codigo is positive, equals Aux_Codigo and
            ' differs from the configured codigo_auxiliar_pos. The configured staff percentage is
            ' then written to porcentaje_descuento, but only when it exceeds porc_descuento_real.
            If ConfigurationManager.AppSettings("porc_venta_personal_pos") > Fila("porc_descuento_real") Then
                Fila("porcentaje_descuento") = ConfigurationManager.AppSettings("porc_venta_personal_pos")
            End If
        End If

        'Promoción de vales:

        If vale_prom_activo Then
            ' The voucher check runs after every other step, so it compares against the final
            ' porc_descuento. For category 1 rows below vale_prom_porc, the percentage is raised
            ' and vale_prom_aplicado becomes True; nothing here sets it back to False. Example:
            ' porc_descuento 5 with vale_prom_porc 10 becomes 10.
            If Fila("porc_descuento") < vale_prom_porc And Fila("idcategoria") = 1 Then
                Fila("porc_descuento") = vale_prom_porc
                Fila("glosa_descuento") = "PROM. KOTEX"
                vale_prom_aplicado = True
            End If
        End If
    End Sub

End Class
