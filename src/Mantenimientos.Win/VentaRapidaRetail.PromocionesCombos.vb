' Detects combo promotions among the sale rows and writes into the rows that complete a combo of
' two, three or four products each row's share of the combo's offer price. PromocionesCombos
' copies TablaUnitaria and numbers the rows. It flags with PRO2, PRO3 and PRO4 the rows whose
' CODIGO_PADRE appears in an active "Descuento Combos" promotion of that size. Then, per promotion
' and per size, it searches PromocionesActivas_promComboTable for free rows that fill distinct
' entries of one combo SECUENCIA group, first across different products and then across repeated
' rows of one product. Matched rows get the promotion, prorated price, percentage, amount and
' glosa for that size, RadioGroupPromociones gains a label for each size that matched, and the
' annotated copy replaces TablaUnitaria.
Imports DevExpress.XtraWizard
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Windows.Forms

Imports Utilitarios.Utilitarios
Imports Utilitarios

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads TablaUnitaria, PromocionesActivas and PromocionesActivas_promComboTable, so these must
    ''' be loaded before the call. The sale table needs secuencia, CODIGO_PADRE and precio_unitario,
    ''' and for each size N of 2, 3 and 4 the columns PRO2/PRO3/PRO4, glosa_descuento_N, idmotor_N,
    ''' P_N, proc_descuento_N and descuento_N. The combo table needs IDMOTOR, CODIGO_PRODUCTO,
    ''' CANTIDAD_PRODUCTOS, SECUENCIA, PRODUCTO and PRECIO_OFERTA. A row counts as free for size N
    ''' only while its glosa_descuento_N is DBNull or empty.
    ''' </summary>
    Public Sub PromocionesCombos()
        TablaUnitariaCombo = TablaUnitaria.Clone
        ' DataTable.Copy duplicates both the schema and the rows, so its result replaces the Clone
        ' result and the method edits an independent table; TablaUnitaria itself is untouched
        ' until the assignment at the end.
        TablaUnitariaCombo = TablaUnitaria.Copy

        ' Rows are renumbered from 1 on each call, in the table's row order, overwriting any
        ' secuencia value copied from TablaUnitaria; three rows get 1, 2 and 3. The same-product
        ' passes use this number to tell apart rows that share a CODIGO_PADRE, so it has to stay
        ' unique per row.
        Dim secuenciaComDes = 0
        For Each fila As DataRow In TablaUnitariaCombo.Rows
            secuenciaComDes = secuenciaComDes + 1
            fila.Item("secuencia") = secuenciaComDes
        Next


        ' Candidate flagging: for each "Descuento Combos" promotion, a row gets PRO2, PRO3 or PRO4
        ' set to SI when at least one combo entry of that promotion lists the row's CODIGO_PADRE
        ' with CANTIDAD_PRODUCTOS of 2, 3 or 4. The flags are only ever written as SI here, so a
        ' value carried over from TablaUnitaria stays, and a product present in combos of several
        ' sizes is flagged for all of them.
        For Each PROMOCION As MotorPromociones_BE In PromocionesActivas
            ' Promotions with any other TIPO_PROMOCION are ignored both here and in the matching
            ' loops below.
            If PROMOCION.TIPO_PROMOCION = "Descuento Combos" Then
                For Each fila As DataRow In TablaUnitariaCombo.Rows
                    ' IDMOTOR is embedded without quotes, so it is compared as a number, and
                    ' CODIGO_PADRE inside single quotes as text. The result holds all entries of
                    ' this promotion for the product across its SECUENCIA groups and sizes; the
                    ' loop only needs to know whether any of them has the wanted
                    ' CANTIDAD_PRODUCTOS.
                    Dim ProductosPromoCombo = PromocionesActivas_promComboTable.Select("IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila("CODIGO_PADRE") & "'")
                    For Each PromoCom As DataRow In ProductosPromoCombo
                        ' The loop stops at the first size-2 entry, because one is enough to flag
                        ' the row and further matches would only write SI again.
                        If PromoCom("CANTIDAD_PRODUCTOS") = 2 Then
                            fila("PRO2") = "SI"
                            Exit For
                        End If
                    Next

                    ' The combo table is not changed between the queries, so this one returns the
                    ' same entries as the one above; it is scanned for size 3.
                    ProductosPromoCombo = PromocionesActivas_promComboTable.Select("IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila("CODIGO_PADRE") & "'")
                    For Each PromoCom As DataRow In ProductosPromoCombo
                        If PromoCom("CANTIDAD_PRODUCTOS") = 3 Then
                            fila("PRO3") = "SI"
                            Exit For
                        End If
                    Next
                    ' Scanned for size 4; a PRO4 flag set here makes the row visible to both
                    ' size-4 passes.
                    ProductosPromoCombo = PromocionesActivas_promComboTable.Select("IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila("CODIGO_PADRE") & "'")
                    For Each PromoCom As DataRow In ProductosPromoCombo
                        If PromoCom("CANTIDAD_PRODUCTOS") = 4 Then
                            fila("PRO4") = "SI"
                            Exit For
                        End If
                    Next
                Next
            End If
        Next

        ''-------- PROMOCION 2 ---------
        Dim SUMATOTAL_PRO2 As Decimal
        ' SUMATOTAL_PRO2, SUMATOTAL_PRO3 and SUMATOTAL_PRO4 hold the sum of precio_unitario over
        ' the rows chosen so far on the current search path; once a group is full, each row's
        ' share of PRECIO_OFERTA is its price divided by this sum.
        Dim SUMATOTAL_PRO3 As Decimal
        Dim SUMATOTAL_PRO4 As Decimal
        Dim secuencia_pro2 As String
        Dim secuencia_pro3 As String
        Dim secuencia_pro4 As String
        ' ADD_PRO2, ADD_PRO3 and ADD_PRO4 are declared outside the promotion loop, so each combo
        ' label is added to RadioGroupPromociones at most once per call, however many promotions
        ' or groups match. They are locals and do not carry over to a later call.
        Dim ADD_PRO2 As Boolean = False
        Dim ADD_PRO3 As Boolean = False
        Dim ADD_PRO4 As Boolean = False
        ' ENCONTRADO, comboTresEncontrado and comboCuatroEncontrado signal that a group was
        ' completed. Exit For leaves only the innermost loop, so the loops between the match and
        ' the anchor-row loop each test the flag after their inner loop ends and exit in turn,
        ' handing control back to the next anchor row.
        Dim ENCONTRADO As Boolean = False
        Dim comboTresEncontrado As Boolean = False
        Dim comboCuatroEncontrado As Boolean = False

        ' A combo needs at least two rows, so with zero or one row the matching is skipped; the
        ' PRO flags set above remain and the table is still assigned back to TablaUnitaria at the
        ' end.
        If TablaUnitariaCombo.Rows.Count > 1 Then

            ' Promotions are processed one at a time and all lookups filter by this promotion's
            ' IDMOTOR. A row given a glosa by an earlier promotion is skipped by later ones for
            ' that size, so the order of PromocionesActivas decides which promotion gets a row
            ' that several could claim.
            For Each PROMOCION As MotorPromociones_BE In PromocionesActivas
                If PROMOCION.TIPO_PROMOCION = "Descuento Combos" Then

                    ' This secuencia is a local counter, separate from the secuencia column: it
                    ' holds how many rows of the group being built have matched, 1 after the
                    ' anchor row and 2 when a pair is complete. The size-3 and size-4 passes reuse
                    ' it up to 3 and 4.
                    Dim secuencia = 0
                    ' First size-2 pass: the anchor row FILA looks for a partner with a different
                    ' CODIGO_PADRE. The array from Select is fixed when the loop starts, but its
                    ' DataRow objects are live, so values written into them during the loop are
                    ' seen by later iterations.
                    For Each FILA As DataRow In TablaUnitariaCombo.Select("PRO2='SI'")
                        SUMATOTAL_PRO2 = 0
                        ' A row already taken as someone's partner earlier in this loop now has
                        ' glosa_descuento_2 set and is skipped. DBNull and an empty string both
                        ' count as free.
                        If IIf(IsDBNull(FILA("glosa_descuento_2")), "", FILA("glosa_descuento_2")) = "" Then
                            ' Each entry returned is a place the anchor's product can fill in some
                            ' combo; its SECUENCIA names the group the partner must belong to.
                            ' Entries are tried in order until one yields a pair.
                            Dim BuscarPro As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & FILA("CODIGO_PADRE") & "'")

                            For Each entradaCombo As DataRow In BuscarPro
                                secuencia = 0
                                ' When the entry belongs to the anchor's product, the counter
                                ' restarts at 1 and the sum at the anchor's unit price, so a
                                ' failed attempt with an earlier entry leaves nothing behind in
                                ' either.
                                If FILA("CODIGO_PADRE") = entradaCombo("CODIGO_PRODUCTO") Then
                                    secuencia = secuencia + 1
                                    If secuencia = 1 Then
                                        SUMATOTAL_PRO2 = 0
                                        secuencia_pro2 = entradaCombo("SECUENCIA")
                                        SUMATOTAL_PRO2 = SUMATOTAL_PRO2 + FILA("precio_unitario")
                                        ' ENCONTRADO is cleared per entry so that a pair found for
                                        ' an earlier anchor does not end this search at the checks
                                        ' below.
                                        ENCONTRADO = False
                                    End If

                                    ' Partner candidates are re-selected for each entry of the
                                    ' anchor. The filter only excludes the anchor's own product,
                                    ' so rows paired meanwhile are still returned and the glosa
                                    ' test that follows drops them.
                                    For Each fila2 As DataRow In TablaUnitariaCombo.Select("PRO2='SI' AND CODIGO_PADRE<>'" & FILA("CODIGO_PADRE") & "'")
                                        If IIf(IsDBNull(fila2("glosa_descuento_2")), "", fila2("glosa_descuento_2")) = "" Then
                                            ' The partner's entry must be in the same SECUENCIA
                                            ' group as the anchor's entry and carry a different
                                            ' PRODUCTO value, so the two rows fill two separate
                                            ' places of one combo. SECUENCIA and PRODUCTO are
                                            ' embedded without quotes and are compared as numbers.
                                            Dim BuscarPro2 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila2("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & ")")
                                            For Each entradaCombo2 As DataRow In BuscarPro2
                                                If fila2("CODIGO_PADRE") = entradaCombo2("CODIGO_PRODUCTO") Then
                                                    secuencia = secuencia + 1
                                                    ' The first matching entry of the first eligible
                                                    ' partner moves the counter from 1 to 2 and
                                                    ' completes the pair; candidates are tried in the
                                                    ' order Select returns them, not by price.
                                                    If secuencia = 2 Then
                                                        SUMATOTAL_PRO2 = SUMATOTAL_PRO2 + fila2("precio_unitario")

                                                        ' idmotor_2 comes from the partner's entry, which
                                                        ' the filter ties to PROMOCION.IDMOTOR, so both rows
                                                        ' record the same promotion.
                                                        FILA("idmotor_2") = entradaCombo2("IDMOTOR")
                                                        ' P_2 is the row's share of the combo's
                                                        ' PRECIO_OFERTA, in proportion to its unit price.
                                                        ' Example: anchor at 30 and partner at 10 with offer
                                                        ' 32 give a sum of 40; the anchor gets 30/40*32 =
                                                        ' 24, a percentage of (1 - 24/30)*100 = 20 and an
                                                        ' amount of 30 - 24 = 6. The percentage divides by
                                                        ' the row's own price, so it expects precio_unitario
                                                        ' to be non-zero.
                                                        FILA("P_2") = (FILA("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")
                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                        FILA("proc_descuento_2") = (1 - ((FILA("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")) / FILA("precio_unitario")) * 100 'PORCENTAJE
                                                        'LINEA DE DESCUENTO MONTO
                                                        FILA("descuento_2") = FILA("precio_unitario") - ((FILA("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA"))

                                                        ' Writing the glosa marks the anchor as used for
                                                        ' size 2; this is the field the free-row checks for
                                                        ' size 2 read.
                                                        FILA("glosa_descuento_2") = PROMOCION.GLOSA

                                                        ' The partner is computed with the same sum, so in
                                                        ' the example it gets 10/40*32 = 8, the same 20
                                                        ' percent and an amount of 2. The two P_2 values add
                                                        ' up to PRECIO_OFERTA, 24 + 8 = 32, and the two
                                                        ' amounts to the 8 saved on the 40.
                                                        fila2("idmotor_2") = entradaCombo2("IDMOTOR")
                                                        fila2("P_2") = (fila2("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")
                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                        fila2("proc_descuento_2") = (1 - ((fila2("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")) / fila2("precio_unitario")) * 100 'PORCENTAJE
                                                        'LINEA DE DESCUENTO MONTO
                                                        fila2("descuento_2") = fila2("precio_unitario") - ((fila2("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA"))

                                                        fila2("glosa_descuento_2") = PROMOCION.GLOSA
                                                        secuencia = 0
                                                        SUMATOTAL_PRO2 = 0
                                                        ENCONTRADO = True
                                                        ' "Combo 1" is the label for two-product combos; it
                                                        ' is added, and the radio group shown, on the first
                                                        ' pair found in the call.
                                                        If ADD_PRO2 = False Then
                                                            RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Combo 1", "Combo 1"))
                                                            RadioGroupPromociones.Visible = True
                                                            ADD_PRO2 = True
                                                        End If
                                                        ' Exit For leaves only the partner's entry loop; the
                                                        ' ENCONTRADO checks after the partner loop and after
                                                        ' the anchor's entry loop carry the exit outward, so
                                                        ' a paired anchor is not tried in another group.
                                                        Exit For
                                                    End If
                                                End If
                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If ENCONTRADO Then
                                            Exit For
                                        End If

                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                End If
                                ' After the exit the pass moves to the next anchor row. An anchor
                                ' that found no partner in any of its entries keeps an empty
                                ' glosa_descuento_2 and can still be paired by the second pass.
                                If ENCONTRADO Then
                                    Exit For
                                End If

                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next

                    ' Second size-2 pass, run after the cross-product pass so that rows still free
                    ' can pair with another row of the same product. Counter and sum are cleared
                    ' before it starts.
                    secuencia = 0
                    SUMATOTAL_PRO2 = 0
                    ' ISNULL maps DBNull to '', so this pass sees rows whose glosa_descuento_2 is
                    ' DBNull or an empty string. The array is a
                    ' snapshot, so the check below still has to skip rows that were paired earlier
                    ' in this loop.
                    For Each FILA As DataRow In TablaUnitariaCombo.Select("PRO2='SI' and ISNULL(glosa_descuento_2,'') =''")
                        ' In this pass the flag is cleared once per anchor row rather than per
                        ' entry.
                        ENCONTRADO = False
                        If IIf(IsDBNull(FILA("glosa_descuento_2")), "", FILA("glosa_descuento_2")) = "" Then

                            ' Same lookup as in the first pass: all size-2 entries of this
                            ' promotion for the anchor's product.
                            Dim BuscarPro As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & FILA("CODIGO_PADRE") & "'")
                            For Each entradaCombo As DataRow In BuscarPro
                                secuencia = 0
                                If FILA("CODIGO_PADRE") = entradaCombo("CODIGO_PRODUCTO") Then
                                    secuencia = secuencia + 1
                                    If secuencia = 1 Then
                                        SUMATOTAL_PRO2 = 0
                                        secuencia_pro2 = entradaCombo("SECUENCIA")
                                        SUMATOTAL_PRO2 = SUMATOTAL_PRO2 + FILA("precio_unitario")
                                    End If

                                    ' The partner must share the anchor's CODIGO_PADRE and have a
                                    ' different secuencia column value, so two units of one
                                    ' product in separate rows can pair. The free-row condition
                                    ' sits in the filter and the Select is rerun for each entry,
                                    ' so rows paired since the outer snapshot was taken are not
                                    ' returned.
                                    For Each fila2 As DataRow In TablaUnitariaCombo.Select("PRO2='SI' and ISNULL(glosa_descuento_2,'') ='' AND CODIGO_PADRE='" & FILA("CODIGO_PADRE") & "' and secuencia<>" & FILA("secuencia"))
                                        If IIf(IsDBNull(fila2("glosa_descuento_2")), "", fila2("glosa_descuento_2")) = "" Then

                                            ' Pairing within one product needs the group to list
                                            ' that product in at least two entries with different
                                            ' PRODUCTO values. Example: rows 3 and 5 of product A,
                                            ' and group 7 holding A under PRODUCTO 1 and PRODUCTO
                                            ' 2; the anchor uses the PRODUCTO 1 entry and the
                                            ' partner matches the PRODUCTO 2 entry.
                                            Dim BuscarPro2 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila2("CODIGO_PADRE") & "'  and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & ")")
                                            For Each entradaCombo2 As DataRow In BuscarPro2
                                                If fila2("CODIGO_PADRE") = entradaCombo2("CODIGO_PRODUCTO") Then
                                                    secuencia = secuencia + 1
                                                    ' With equal prices both rows get half the offer:
                                                    ' two rows at 15 with offer 24 give a sum of 30, P_2
                                                    ' = 12 for each, 20 percent and an amount of 3 each.
                                                    If secuencia = 2 Then
                                                        SUMATOTAL_PRO2 = SUMATOTAL_PRO2 + fila2("precio_unitario")

                                                        FILA("idmotor_2") = entradaCombo2("IDMOTOR")
                                                        FILA("P_2") = (FILA("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")
                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                        FILA("proc_descuento_2") = (1 - ((FILA("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")) / FILA("precio_unitario")) * 100 'PORCENTAJE
                                                        'LINEA DE DESCUENTO MONTO
                                                        FILA("descuento_2") = FILA("precio_unitario") - ((FILA("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA"))

                                                        FILA("glosa_descuento_2") = PROMOCION.GLOSA

                                                        fila2("idmotor_2") = entradaCombo2("IDMOTOR")
                                                        fila2("P_2") = (fila2("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")
                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                        fila2("proc_descuento_2") = (1 - ((fila2("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA")) / fila2("precio_unitario")) * 100 'PORCENTAJE
                                                        'LINEA DE DESCUENTO MONTO
                                                        fila2("descuento_2") = fila2("precio_unitario") - ((fila2("precio_unitario") / SUMATOTAL_PRO2) * entradaCombo2("PRECIO_OFERTA"))

                                                        fila2("glosa_descuento_2") = PROMOCION.GLOSA
                                                        secuencia = 0
                                                        SUMATOTAL_PRO2 = 0
                                                        ENCONTRADO = True
                                                        ' ADD_PRO2 is shared with the first pass, so "Combo
                                                        ' 1" is not added twice when both passes form pairs.
                                                        If ADD_PRO2 = False Then
                                                            RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Combo 1", "Combo 1"))
                                                            RadioGroupPromociones.Visible = True
                                                            ADD_PRO2 = True
                                                        End If
                                                        Exit For
                                                    End If
                                                End If
                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If ENCONTRADO Then
                                            Exit For
                                        End If

                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                    If ENCONTRADO Then
                                        Exit For
                                    End If
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next


                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next


                    ''-------- PROMOCION 3 ---------

                    Dim secuencia_pro3_master As String

                    secuencia_pro3_master = ""

                    ' First size-3 pass: the anchor needs two more rows, each of a product
                    ' different from the anchor's and from each other. Sizes use separate PRO,
                    ' glosa and result columns, so a row already paired for size 2 is still free
                    ' here and can end up with results for more than one size.
                    For Each FILA As DataRow In TablaUnitariaCombo.Select("PRO3='SI'")
                        ' The sum is cleared for each anchor row and rebuilt from the anchor's
                        ' price when its first entry is examined.
                        SUMATOTAL_PRO3 = 0
                        If IIf(IsDBNull(FILA("glosa_descuento_3")), "", FILA("glosa_descuento_3")) = "" Then

                            ' All size-3 entries of this promotion for the anchor's product; each
                            ' one's SECUENCIA is a group to try filling.
                            Dim BuscarPro As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & FILA("CODIGO_PADRE") & "'")
                            For Each entradaCombo As DataRow In BuscarPro
                                secuencia = 0
                                If FILA("CODIGO_PADRE") = entradaCombo("CODIGO_PRODUCTO") Then
                                    secuencia = secuencia + 1
                                    If secuencia = 1 Then
                                        SUMATOTAL_PRO3 = 0
                                        secuencia_pro3 = entradaCombo("SECUENCIA")
                                        SUMATOTAL_PRO3 = SUMATOTAL_PRO3 + FILA("precio_unitario")
                                        ' comboTresEncontrado is cleared per entry of the anchor,
                                        ' as ENCONTRADO is in the first size-2 pass.
                                        comboTresEncontrado = False
                                    End If
                                    ' Second-row candidates are PRO3 rows of any other product;
                                    ' the glosa test that follows drops rows already used for size
                                    ' 3.
                                    For Each fila2 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' AND CODIGO_PADRE not in ('" & FILA("CODIGO_PADRE") & "')")
                                        If IIf(IsDBNull(fila2("glosa_descuento_3")), "", fila2("glosa_descuento_3")) = "" Then

                                            ' The second row must fill another place of the same
                                            ' SECUENCIA group, marked by a PRODUCTO value
                                            ' different from the anchor's entry.
                                            Dim BuscarPro2 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila2("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & ")")
                                            For Each entradaCombo2 As DataRow In BuscarPro2
                                                If fila2("CODIGO_PADRE") = entradaCombo2("CODIGO_PRODUCTO") Then
                                                    secuencia = secuencia + 1
                                                    If secuencia = 2 Then
                                                        ' On the second row's first match the counter
                                                        ' reaches 2 and its price joins the sum; the group
                                                        ' is not yet complete, so the search for a third row
                                                        ' runs inside this match.
                                                        secuencia_pro3 = entradaCombo2("SECUENCIA")
                                                        SUMATOTAL_PRO3 = SUMATOTAL_PRO3 + fila2("precio_unitario")
                                                    End If


                                                    ' Third-row candidates exclude both products already
                                                    ' chosen, so the three rows of a cross-product combo
                                                    ' have three different CODIGO_PADRE values.
                                                    For Each fila3 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' AND CODIGO_PADRE not in ('" & FILA("CODIGO_PADRE") & "','" & fila2("CODIGO_PADRE") & "')")
                                                        If IIf(IsDBNull(fila3("glosa_descuento_3")), "", fila3("glosa_descuento_3")) = "" Then
                                                            ' The NOT IN list holds the PRODUCTO values of both
                                                            ' earlier entries, so the third row must occupy a
                                                            ' third place of the group.
                                                            Dim BuscarPro3 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila3("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & "," & entradaCombo2("PRODUCTO") & ")")
                                                            For Each entradaCombo3 As DataRow In BuscarPro3
                                                                If fila3("CODIGO_PADRE") = entradaCombo3("CODIGO_PRODUCTO") Then
                                                                    secuencia = secuencia + 1
                                                                    ' The counter reaches 3 only when the anchor, the
                                                                    ' second and the third row have each matched on this
                                                                    ' path; only then are the three rows written.
                                                                    If secuencia = 3 Then
                                                                        SUMATOTAL_PRO3 = SUMATOTAL_PRO3 + fila3("precio_unitario")

                                                                        FILA("idmotor_3") = entradaCombo3("IDMOTOR")
                                                                        ' Three-row example: prices 20, 10 and 10 with offer
                                                                        ' 32 give a sum of 40 and a factor of 0.8; P_3
                                                                        ' becomes 16, 8 and 8, each at 20 percent, with
                                                                        ' amounts 4, 2 and 2 that total the 8 saved.
                                                                        FILA("P_3") = (FILA("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")
                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                        FILA("proc_descuento_3") = (1 - ((FILA("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")) / FILA("precio_unitario")) * 100 'PORCENTAJE
                                                                        'LINEA DE DESCUENTO MONTO
                                                                        FILA("descuento_3") = FILA("precio_unitario") - ((FILA("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA"))

                                                                        FILA("glosa_descuento_3") = PROMOCION.GLOSA

                                                                        fila2("idmotor_3") = entradaCombo3("IDMOTOR")
                                                                        fila2("P_3") = (fila2("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")
                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                        fila2("proc_descuento_3") = (1 - ((fila2("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")) / fila2("precio_unitario")) * 100 'PORCENTAJE
                                                                        'LINEA DE DESCUENTO MONTO
                                                                        fila2("descuento_3") = fila2("precio_unitario") - ((fila2("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA"))
                                                                        fila2("glosa_descuento_3") = PROMOCION.GLOSA

                                                                        fila3("idmotor_3") = entradaCombo3("IDMOTOR")
                                                                        fila3("P_3") = (fila3("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")
                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                        fila3("proc_descuento_3") = (1 - ((fila3("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")) / fila3("precio_unitario")) * 100 'PORCENTAJE
                                                                        'LINEA DE DESCUENTO MONTO
                                                                        fila3("descuento_3") = fila3("precio_unitario") - ((fila3("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA"))

                                                                        ' With all three rows now holding the promotion's
                                                                        ' GLOSA in glosa_descuento_3, none of them is
                                                                        ' offered to a later size-3 search in this call.
                                                                        fila3("glosa_descuento_3") = PROMOCION.GLOSA
                                                                        secuencia = 0
                                                                        SUMATOTAL_PRO3 = 0
                                                                        comboTresEncontrado = True
                                                                        If ADD_PRO3 = False Then
                                                                            ' "Combo 2" is the label for three-product combos,
                                                                            ' added once per call through ADD_PRO3.
                                                                            RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Combo 2", "Combo 2"))
                                                                            RadioGroupPromociones.Visible = True
                                                                            ADD_PRO3 = True
                                                                        End If
                                                                        ' Five nested loops lie between this point and the
                                                                        ' anchor-row loop; the comboTresEncontrado checks
                                                                        ' after each of them unwind them in order.
                                                                        Exit For
                                                                    End If
                                                                End If
                                                                Utilitarios.LiberarMemoria.Liberar()
                                                            Next
                                                        End If
                                                        If comboTresEncontrado Then
                                                            Exit For
                                                        End If

                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If comboTresEncontrado Then
                                                        Exit For
                                                    End If
                                                End If

                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If comboTresEncontrado Then
                                            Exit For
                                        End If

                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                End If
                                If comboTresEncontrado Then
                                    Exit For
                                End If

                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If

                        Utilitarios.LiberarMemoria.Liberar()
                    Next

                    ' Second size-3 pass: three rows of the same product, told apart by the
                    ' secuencia column. Counter and sum are cleared before it starts.
                    secuencia = 0
                    SUMATOTAL_PRO3 = 0
                    ' Only rows whose glosa_descuento_3 is an empty string are
                    ' selected, not DBNull ones. The snapshot is re-checked below.
                    For Each FILA As DataRow In TablaUnitariaCombo.Select("PRO3='SI' and glosa_descuento_3='' ")
                        ' Cleared once per anchor row, as in the second size-2 pass.
                        comboTresEncontrado = False
                        If IIf(IsDBNull(FILA("glosa_descuento_3")), "", FILA("glosa_descuento_3")) = "" Then

                            ' Same entry lookup as in the first size-3 pass.
                            Dim BuscarPro As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & FILA("CODIGO_PADRE") & "'")
                            For Each entradaCombo As DataRow In BuscarPro
                                secuencia = 0
                                If FILA("CODIGO_PADRE") = entradaCombo("CODIGO_PRODUCTO") Then
                                    secuencia = secuencia + 1
                                    If secuencia = 1 Then
                                        SUMATOTAL_PRO3 = 0
                                        secuencia_pro3 = entradaCombo("SECUENCIA")
                                        SUMATOTAL_PRO3 = SUMATOTAL_PRO3 + FILA("precio_unitario")
                                    End If

                                    ' Candidates share the anchor's CODIGO_PADRE and exclude its
                                    ' secuencia. The free-row test is only in the filter, and
                                    ' because the Select is rerun for each entry it reflects rows
                                    ' marked earlier in this pass.
                                    For Each fila2 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' and glosa_descuento_3 ='' AND CODIGO_PADRE='" & FILA("CODIGO_PADRE") & "' and secuencia not in (" & FILA("secuencia") & ")")

                                        ' A same-product triple can only form when the group lists
                                        ' the product in at least three entries with distinct
                                        ' PRODUCTO values.
                                        Dim BuscarPro2 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila2("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & ")")
                                        For Each entradaCombo2 As DataRow In BuscarPro2
                                            If fila2("CODIGO_PADRE") = entradaCombo2("CODIGO_PRODUCTO") Then
                                                secuencia = secuencia + 1
                                                If secuencia = 2 Then
                                                    secuencia_pro3 = entradaCombo2("SECUENCIA")
                                                    SUMATOTAL_PRO3 = SUMATOTAL_PRO3 + fila2("precio_unitario")
                                                End If


                                                ' The third row excludes both secuencia values
                                                ' already used, so three distinct rows are combined.
                                                For Each fila3 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' and glosa_descuento_3 ='' AND CODIGO_PADRE='" & FILA("CODIGO_PADRE") & "' and secuencia not in (" & FILA("secuencia") & "," & fila2("secuencia") & " )")
                                                    Dim BuscarPro3 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila3("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & "," & entradaCombo2("PRODUCTO") & ")")
                                                    For Each entradaCombo3 As DataRow In BuscarPro3
                                                        If fila3("CODIGO_PADRE") = entradaCombo3("CODIGO_PRODUCTO") Then
                                                            secuencia = secuencia + 1
                                                            ' Same-product example: three rows at 12 with offer
                                                            ' 30 give a sum of 36; each row gets P_3 = 10, an
                                                            ' amount of 2 and about 16.67 percent.
                                                            If secuencia = 3 Then
                                                                SUMATOTAL_PRO3 = SUMATOTAL_PRO3 + fila3("precio_unitario")

                                                                FILA("idmotor_3") = entradaCombo3("IDMOTOR")
                                                                FILA("P_3") = (FILA("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")
                                                                'LINEA DE DESCUENTO PORCENTAJE
                                                                FILA("proc_descuento_3") = (1 - ((FILA("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")) / FILA("precio_unitario")) * 100 'PORCENTAJE
                                                                'LINEA DE DESCUENTO MONTO
                                                                FILA("descuento_3") = FILA("precio_unitario") - ((FILA("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA"))

                                                                FILA("glosa_descuento_3") = PROMOCION.GLOSA

                                                                fila2("idmotor_3") = entradaCombo3("IDMOTOR")
                                                                fila2("P_3") = (fila2("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")
                                                                'LINEA DE DESCUENTO PORCENTAJE
                                                                fila2("proc_descuento_3") = (1 - ((fila2("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")) / fila2("precio_unitario")) * 100 'PORCENTAJE
                                                                'LINEA DE DESCUENTO MONTO
                                                                fila2("descuento_3") = fila2("precio_unitario") - ((fila2("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA"))

                                                                fila2("glosa_descuento_3") = PROMOCION.GLOSA

                                                                fila3("idmotor_3") = entradaCombo3("IDMOTOR")
                                                                fila3("P_3") = (fila3("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")
                                                                ' The row's price cancels out of this expression,
                                                                ' leaving (1 - PRECIO_OFERTA / sum) * 100, so all
                                                                ' rows of one combo get the same percentage.
                                                                fila3("proc_descuento_3") = (1 - ((fila3("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA")) / fila3("precio_unitario")) * 100 'PORCENTAJE
                                                                'LINEA DE DESCUENTO MONTO
                                                                fila3("descuento_3") = fila3("precio_unitario") - ((fila3("precio_unitario") / SUMATOTAL_PRO3) * entradaCombo3("PRECIO_OFERTA"))

                                                                fila3("glosa_descuento_3") = PROMOCION.GLOSA

                                                                secuencia = 0
                                                                SUMATOTAL_PRO3 = 0
                                                                ' Stops this anchor's search through the checks that
                                                                ' follow and, on the first triple of the call, adds
                                                                ' "Combo 2".
                                                                comboTresEncontrado = True
                                                                If ADD_PRO3 = False Then
                                                                    RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Combo 2", "Combo 2"))
                                                                    RadioGroupPromociones.Visible = True
                                                                    ADD_PRO3 = True
                                                                End If
                                                                Exit For
                                                            End If
                                                        End If
                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If comboTresEncontrado Then
                                                        Exit For
                                                    End If

                                                    Utilitarios.LiberarMemoria.Liberar()
                                                Next
                                                If comboTresEncontrado Then
                                                    Exit For
                                                End If
                                            End If

                                            Utilitarios.LiberarMemoria.Liberar()
                                        Next
                                        If comboTresEncontrado Then
                                            Exit For
                                        End If

                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                    If comboTresEncontrado Then
                                        Exit For
                                    End If
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next


                    ''''-------- PROMOCION 4 ---------

                    For Each FILA As DataRow In TablaUnitariaCombo.Select("PRO4='SI'")
                        ' First size-4 pass: four rows of four different products filling four
                        ' places of one SECUENCIA group. The sum is cleared for each anchor row.
                        SUMATOTAL_PRO4 = 0
                        If IIf(IsDBNull(FILA("glosa_descuento_4")), "", FILA("glosa_descuento_4")) = "" Then
                            ' All size-4 entries of this promotion for the anchor's product.
                            Dim BuscarPro As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & FILA("CODIGO_PADRE") & "'")

                            For Each entradaCombo As DataRow In BuscarPro
                                secuencia = 0
                                If FILA("CODIGO_PADRE") = entradaCombo("CODIGO_PRODUCTO") Then
                                    secuencia = secuencia + 1
                                    If secuencia = 1 Then
                                        SUMATOTAL_PRO4 = 0
                                        secuencia_pro4 = entradaCombo("SECUENCIA")
                                        SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + FILA("precio_unitario")
                                        ' comboCuatroEncontrado is cleared per entry of the
                                        ' anchor.
                                        comboCuatroEncontrado = False
                                    End If

                                    ' Second-row candidates are PRO4 rows of any other product;
                                    ' the glosa test that follows drops rows already used for size
                                    ' 4.
                                    For Each fila2 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' AND CODIGO_PADRE not in ('" & FILA("CODIGO_PADRE") & "')")
                                        If IIf(IsDBNull(fila2("glosa_descuento_4")), "", fila2("glosa_descuento_4")) = "" Then

                                            ' The second row must fill another place of the same
                                            ' group, with a PRODUCTO value different from the
                                            ' anchor's entry.
                                            Dim BuscarPro2 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila2("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & ")")
                                            For Each entradaCombo2 As DataRow In BuscarPro2
                                                If fila2("CODIGO_PADRE") = entradaCombo2("CODIGO_PRODUCTO") Then
                                                    secuencia = secuencia + 1
                                                    If secuencia = 2 Then
                                                        secuencia_pro4 = fila2("SECUENCIA")
                                                        ' At 2 the second row's price joins the sum; the
                                                        ' third and fourth rows are searched inside this
                                                        ' match.
                                                        SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + fila2("precio_unitario")
                                                    End If


                                                    ' Third-row candidates exclude both products chosen
                                                    ' so far.
                                                    For Each fila3 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' AND CODIGO_PADRE not in ('" & FILA("CODIGO_PADRE") & "','" & fila2("CODIGO_PADRE") & "')")
                                                        If IIf(IsDBNull(fila3("glosa_descuento_4")), "", fila3("glosa_descuento_4")) = "" Then

                                                            ' The third row must take a place other than the two
                                                            ' PRODUCTO values already used.
                                                            Dim BuscarPro3 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila3("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & "," & entradaCombo2("PRODUCTO") & ")")
                                                            For Each entradaCombo3 As DataRow In BuscarPro3
                                                                If fila3("CODIGO_PADRE") = entradaCombo3("CODIGO_PRODUCTO") Then
                                                                    secuencia = secuencia + 1
                                                                    If secuencia = 3 Then
                                                                        secuencia_pro4 = fila3("SECUENCIA")
                                                                        ' At 3 the third row's price joins the sum.
                                                                        SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + fila3("precio_unitario")
                                                                    End If

                                                                    ' Fourth-row candidates must differ in product from
                                                                    ' all three rows chosen.
                                                                    For Each fila4 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' AND CODIGO_PADRE not in ('" & FILA("CODIGO_PADRE") & "','" & fila2("CODIGO_PADRE") & "','" & fila3("CODIGO_PADRE") & "')")
                                                                        If IIf(IsDBNull(fila4("glosa_descuento_4")), "", fila4("glosa_descuento_4")) = "" Then


                                                                            ' The fourth row must fill a place whose PRODUCTO
                                                                            ' differs from the three earlier entries.
                                                                            Dim BuscarPro4 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila4("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & "," & entradaCombo2("PRODUCTO") & "," & entradaCombo3("PRODUCTO") & ")")
                                                                            For Each entradaCombo4 As DataRow In BuscarPro4

                                                                                If fila4("CODIGO_PADRE") = entradaCombo4("CODIGO_PRODUCTO") Then
                                                                                    secuencia = secuencia + 1
                                                                                    ' The counter reaches 4 only when each of the four
                                                                                    ' levels matched on this path; only then are the
                                                                                    ' four rows written.
                                                                                    If secuencia = 4 Then
                                                                                        SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + fila4("precio_unitario")
                                                                                        'MOSTRAR EN EL GRID EL DETALLE
                                                                                        FILA("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                                        ' Four-row example: prices 25, 15, 10 and 10 with
                                                                                        ' offer 48 give a sum of 60 and a factor of 0.8; P_4
                                                                                        ' becomes 20, 12, 8 and 8, each at 20 percent, with
                                                                                        ' amounts 5, 3, 2 and 2 that total 12.
                                                                                        FILA("P_4") = (FILA("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                                        FILA("proc_descuento_4") = (1 - ((FILA("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / FILA("precio_unitario")) * 100 'PORCENTAJE
                                                                                        'LINEA DE DESCUENTO MONTO
                                                                                        FILA("descuento_4") = FILA("precio_unitario") - ((FILA("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))

                                                                                        FILA("glosa_descuento_4") = PROMOCION.GLOSA

                                                                                        fila2("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                                        fila2("P_4") = (fila2("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                                        fila2("proc_descuento_4") = (1 - ((fila2("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / fila2("precio_unitario")) * 100 'PORCENTAJE
                                                                                        'LINEA DE DESCUENTO MONTO
                                                                                        fila2("descuento_4") = fila2("precio_unitario") - ((fila2("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))
                                                                                        fila2("glosa_descuento_4") = PROMOCION.GLOSA

                                                                                        fila3("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                                        fila3("P_4") = (fila3("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                                        fila3("proc_descuento_4") = (1 - ((fila3("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / fila3("precio_unitario")) * 100 'PORCENTAJE
                                                                                        'LINEA DE DESCUENTO MONTO
                                                                                        fila3("descuento_4") = fila3("precio_unitario") - ((fila3("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))
                                                                                        fila3("glosa_descuento_4") = PROMOCION.GLOSA

                                                                                        fila4("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                                        fila4("P_4") = (fila4("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                                        'LINEA DE DESCUENTO PORCENTAJE
                                                                                        fila4("proc_descuento_4") = (1 - ((fila4("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / fila4("precio_unitario")) * 100 'PORCENTAJE
                                                                                        'LINEA DE DESCUENTO MONTO
                                                                                        fila4("descuento_4") = fila4("precio_unitario") - ((fila4("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))
                                                                                        ' With all four rows now holding the promotion's
                                                                                        ' GLOSA in glosa_descuento_4, none of them is
                                                                                        ' offered to a later size-4 search.
                                                                                        fila4("glosa_descuento_4") = PROMOCION.GLOSA


                                                                                        secuencia = 0
                                                                                        SUMATOTAL_PRO4 = 0
                                                                                        comboCuatroEncontrado = True
                                                                                        If ADD_PRO4 = False Then
                                                                                            ' "Combo 3" is the label for four-product combos,
                                                                                            ' added once per call through ADD_PRO4.
                                                                                            RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Combo 3", "Combo 3"))
                                                                                            RadioGroupPromociones.Visible = True
                                                                                            ADD_PRO4 = True
                                                                                        End If
                                                                                        ' Seven nested loops lie between this point and the
                                                                                        ' anchor-row loop; the comboCuatroEncontrado checks
                                                                                        ' after each of them unwind them in order.
                                                                                        Exit For
                                                                                    End If
                                                                                End If
                                                                                Utilitarios.LiberarMemoria.Liberar()
                                                                            Next
                                                                        End If
                                                                        If comboCuatroEncontrado Then
                                                                            Exit For
                                                                        End If

                                                                        Utilitarios.LiberarMemoria.Liberar()
                                                                    Next
                                                                    If comboCuatroEncontrado Then
                                                                        Exit For
                                                                    End If
                                                                End If

                                                                Utilitarios.LiberarMemoria.Liberar()
                                                            Next
                                                        End If
                                                        If comboCuatroEncontrado Then
                                                            Exit For
                                                        End If

                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If comboCuatroEncontrado Then
                                                        Exit For
                                                    End If
                                                End If

                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If comboCuatroEncontrado Then
                                            Exit For
                                        End If

                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next

                                End If
                                If comboCuatroEncontrado Then
                                    Exit For
                                End If

                                Utilitarios.LiberarMemoria.Liberar()
                            Next

                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next
                    ' Second size-4 pass: four rows of the same product, told apart by the
                    ' secuencia column. Counter and sum are cleared before it starts.
                    secuencia = 0
                    SUMATOTAL_PRO4 = 0
                    ' The outer selection uses the same empty-string condition as the size-3
                    ' same-product pass, and the check that follows re-reads the live glosa value
                    ' of each row in the snapshot.
                    For Each FILA As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' ")
                        ' Cleared once per anchor row.
                        comboCuatroEncontrado = False
                        If IIf(IsDBNull(FILA("glosa_descuento_4")), "", FILA("glosa_descuento_4")) = "" Then

                            Dim BuscarPro As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & FILA("CODIGO_PADRE") & "'")

                            For Each entradaCombo As DataRow In BuscarPro
                                secuencia = 0
                                If FILA("CODIGO_PADRE") = entradaCombo("CODIGO_PRODUCTO") Then
                                    secuencia = secuencia + 1
                                    If secuencia = 1 Then
                                        SUMATOTAL_PRO4 = 0
                                        secuencia_pro4 = entradaCombo("SECUENCIA")
                                        SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + FILA("precio_unitario")
                                    End If

                                    ' Second-row candidates share the anchor's CODIGO_PADRE and
                                    ' exclude its secuencia; the Select is rerun per entry, so
                                    ' rows marked earlier in this pass are left out.
                                    For Each fila2 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' AND CODIGO_PADRE='" & FILA("CODIGO_PADRE") & "' and secuencia not in (" & FILA("secuencia") & ")")
                                        ' A same-product group of four needs the product listed in
                                        ' at least four entries of one SECUENCIA group with
                                        ' distinct PRODUCTO values.
                                        Dim BuscarPro2 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila2("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & ")")
                                        For Each entradaCombo2 As DataRow In BuscarPro2
                                            If fila2("CODIGO_PADRE") = entradaCombo2("CODIGO_PRODUCTO") Then
                                                secuencia = secuencia + 1
                                                If secuencia = 2 Then
                                                    secuencia_pro4 = entradaCombo2("SECUENCIA")
                                                    SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + fila2("precio_unitario")
                                                End If


                                                ' The third row excludes the two secuencia values
                                                ' already used.
                                                For Each fila3 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' AND CODIGO_PADRE='" & FILA("CODIGO_PADRE") & "' and secuencia not in (" & FILA("secuencia") & "," & fila2("secuencia") & ")")
                                                    Dim BuscarPro3 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila3("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & "," & entradaCombo2("PRODUCTO") & ")")
                                                    For Each entradaCombo3 As DataRow In BuscarPro3
                                                        If fila3("CODIGO_PADRE") = entradaCombo3("CODIGO_PRODUCTO") Then
                                                            secuencia = secuencia + 1
                                                            If secuencia = 3 Then
                                                                secuencia_pro4 = entradaCombo3("SECUENCIA")
                                                                SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + fila3("precio_unitario")
                                                            End If


                                                            ' The fourth row excludes all three secuencia values
                                                            ' already used, so four distinct rows are combined.
                                                            For Each fila4 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' AND CODIGO_PADRE='" & FILA("CODIGO_PADRE") & "' and secuencia not in (" & FILA("secuencia") & "," & fila2("secuencia") & "," & fila3("secuencia") & " )")
                                                                Dim BuscarPro4 As DataRow() = PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & PROMOCION.IDMOTOR & " AND CODIGO_PRODUCTO='" & fila4("CODIGO_PADRE") & "' and SECUENCIA=" & entradaCombo("SECUENCIA") & "  and PRODUCTO NOT IN (" & entradaCombo("PRODUCTO") & "," & entradaCombo2("PRODUCTO") & "," & entradaCombo3("PRODUCTO") & ")")

                                                                For Each entradaCombo4 As DataRow In BuscarPro4
                                                                    If fila4("CODIGO_PADRE") = entradaCombo4("CODIGO_PRODUCTO") Then
                                                                        secuencia = secuencia + 1
                                                                        ' Completion at 4 writes all four rows with the same
                                                                        ' sum.
                                                                        If secuencia = 4 Then
                                                                            SUMATOTAL_PRO4 = SUMATOTAL_PRO4 + fila4("precio_unitario")

                                                                            FILA("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                            ' Same-product example: four rows at 9 with offer 30
                                                                            ' give a sum of 36; each row gets P_4 = 7.5, an
                                                                            ' amount of 1.5 and about 16.67 percent.
                                                                            FILA("P_4") = (FILA("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                            'LINEA DE DESCUENTO PORCENTAJE
                                                                            FILA("proc_descuento_4") = (1 - ((FILA("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / FILA("precio_unitario")) * 100 'PORCENTAJE
                                                                            'LINEA DE DESCUENTO MONTO
                                                                            FILA("descuento_4") = FILA("precio_unitario") - ((FILA("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))

                                                                            FILA("glosa_descuento_4") = PROMOCION.GLOSA

                                                                            fila2("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                            fila2("P_4") = (fila2("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                            'LINEA DE DESCUENTO PORCENTAJE
                                                                            fila2("proc_descuento_4") = (1 - ((fila2("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / fila2("precio_unitario")) * 100 'PORCENTAJE
                                                                            'LINEA DE DESCUENTO MONTO
                                                                            fila2("descuento_4") = fila2("precio_unitario") - ((fila2("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))
                                                                            fila2("glosa_descuento_4") = PROMOCION.GLOSA

                                                                            fila3("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                            fila3("P_4") = (fila3("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                            'LINEA DE DESCUENTO PORCENTAJE
                                                                            fila3("proc_descuento_4") = (1 - ((fila3("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / fila3("precio_unitario")) * 100 'PORCENTAJE
                                                                            'LINEA DE DESCUENTO MONTO
                                                                            fila3("descuento_4") = fila3("precio_unitario") - ((fila3("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))
                                                                            fila3("glosa_descuento_4") = PROMOCION.GLOSA

                                                                            fila4("idmotor_4") = entradaCombo4("IDMOTOR")
                                                                            fila4("P_4") = (fila4("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")
                                                                            'LINEA DE DESCUENTO PORCENTAJE
                                                                            fila4("proc_descuento_4") = (1 - ((fila4("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA")) / fila4("precio_unitario")) * 100 'PORCENTAJE
                                                                            'LINEA DE DESCUENTO MONTO
                                                                            fila4("descuento_4") = fila4("precio_unitario") - ((fila4("precio_unitario") / SUMATOTAL_PRO4) * entradaCombo4("PRECIO_OFERTA"))
                                                                            fila4("glosa_descuento_4") = PROMOCION.GLOSA

                                                                            secuencia = 0
                                                                            SUMATOTAL_PRO4 = 0
                                                                            comboCuatroEncontrado = True
                                                                            If ADD_PRO4 = False Then
                                                                                ' Shares ADD_PRO4 with the first size-4 pass, so
                                                                                ' "Combo 3" appears once even if both passes match.
                                                                                RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Combo 3", "Combo 3"))
                                                                                RadioGroupPromociones.Visible = True
                                                                                ADD_PRO4 = True
                                                                            End If
                                                                            Exit For
                                                                        End If
                                                                    End If
                                                                    Utilitarios.LiberarMemoria.Liberar()
                                                                Next
                                                                If comboCuatroEncontrado Then
                                                                    Exit For
                                                                End If

                                                                Utilitarios.LiberarMemoria.Liberar()
                                                            Next
                                                            If comboCuatroEncontrado Then
                                                                Exit For
                                                            End If
                                                        End If

                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If comboCuatroEncontrado Then
                                                        Exit For
                                                    End If

                                                    Utilitarios.LiberarMemoria.Liberar()
                                                Next
                                                If comboCuatroEncontrado Then
                                                    Exit For
                                                End If
                                            End If

                                            Utilitarios.LiberarMemoria.Liberar()
                                        Next
                                        If comboCuatroEncontrado Then
                                            Exit For
                                        End If

                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                    If comboCuatroEncontrado Then
                                        Exit For
                                    End If
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next
                End If
                ' The next promotion's searches see the glosa values written by this one, so rows
                ' it claimed are no longer free for that size.
                Utilitarios.LiberarMemoria.Liberar()
            Next
        End If
        ' TablaUnitaria now refers to the annotated working table, so both names point to the same
        ' DataTable. A later call copies these rows with their glosa columns filled, so rows
        ' combined here stay out of new combos of the same size.
        TablaUnitaria = TablaUnitariaCombo
    End Sub

End Class
