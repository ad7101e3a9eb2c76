' Finds combo-discount bundles among the sale lines in TablaUnitaria and writes each bundled
' line's share of the combo price into columns kept apart by bundle size. The work runs on a copy
' of the table. Rows are numbered, then each line is flagged for the combo sizes its product can
' take part in. For each active "Descuento Combos" promotion, in list order, six passes try to
' build bundles of two, three and four lines: first from different products, then from units of
' one product. Each bundle writes the same set of values onto every line in it. When a size is
' applied for the first time in a call, an option is added to RadioGroupPromociones, and at the
' end the copy becomes TablaUnitaria.
Imports Mantenimientos.Win.UtilitariosGenerales
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.Types
Imports Utilitarios
Imports RabbitMQ.MessagePatterns.Components.Remoting
Imports System.Math
Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Takes no arguments and returns nothing. It reads TablaUnitaria, PromocionesActivas and the
    ''' shared combo table, and it writes its results into TablaUnitaria and RadioGroupPromociones.
    ''' For one promotion the passes always run in this order: mixed then same-product for pairs,
    ''' then the same two for three lines, then for four. The glosa columns travel with the copy, so
    ''' on a second call a line already labelled at a size is passed over at that size. The
    ''' secuencia numbers are assigned again, and the PRO2 to PRO4 flags can only gain values.
    ''' </summary>
    Sub PromocionesCombos()
        ' Counter for the numbering loop below. Starting at 0 gives the first row the number 1.
        Dim secuencia As Integer = 0

        TablaUnitariaCombo = TablaUnitaria.Clone
        ' Copy brings both schema and rows, so all the work below touches only the copy until it
        ' is assigned back at the end. If an exception stops the method midway, TablaUnitaria
        ' keeps its previous values. The source table must already have the columns secuencia,
        ' CODIGO_PADRE, precio_unitario and PRO2 to PRO4. It also needs idmotor_n, P_n,
        ' proc_descuento_n, descuento_n and glosa_descuento_n for n = 2, 3 and 4.
        TablaUnitariaCombo = TablaUnitaria.Copy
        ' Rows are numbered 1..n in their current order, overwriting any earlier secuencia. The
        ' same-product passes use these numbers to keep a row from being picked twice in one
        ' bundle, so they must stay unique until the end of the method.
        For Each drAlterno As DataRow In TablaUnitariaCombo.Rows
            secuencia = secuencia + 1
            ' The number is written into the row itself. The same-product passes splice it without
            ' quotes into filters such as secuencia<>3 and secuencia not in (3,5), so these
            ' filters compare it as a number.
            drAlterno.Item("secuencia") = secuencia
        Next

        ' For each size, this marks whether a line's CODIGO_PADRE appears in any combo of that
        ' size in any active "Descuento Combos" promotion. Flags are only set, never cleared, so a
        ' flag raised by one promotion stays on while later promotions are processed. The passes
        ' below check the definitions again for each IDMOTOR, so a flag alone never applies a
        ' discount.
        For Each _mp As MotorPromociones_BE In PromocionesActivas
            ' The whole type text must match. A promotion of any other type gets no flags here,
            ' and the same test in the main loop skips it again, so none of its lines can be
            ' bundled by this method.
            If _mp.TIPO_PROMOCION = "Descuento Combos" Then
                For Each drAlterno As DataRow In TablaUnitariaCombo.Rows
                    ' Fetches every definition row of this promotion that names the line's
                    ' product, whatever its size. The product code goes between single quotes. A
                    ' code containing an apostrophe breaks the expression, and Select then raises
                    ' an exception, which ends the method before TablaUnitaria is replaced.
                    Dim drPromocionesTmp() = TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & drAlterno("CODIGO_PADRE") & "'")
                    ' A product listed in several combos of the promotion yields one row per
                    ' listing. Any one of them with CANTIDAD_PRODUCTOS 2 is enough to raise the
                    ' flag.
                    For Each drProm As DataRow In drPromocionesTmp
                        ' The first matching definition is enough. The flag only records that at
                        ' least one exists.
                        If drProm("CANTIDAD_PRODUCTOS") = 2 Then
                            ' "SI" is the exact text the passes below filter on. Any other value
                            ' leaves the line out of bundles of this size.
                            drAlterno("PRO2") = "SI"
                            ' Only this inner loop is left, so the size 3 and size 4 lookups below
                            ' still run for the same line.
                            Exit For
                        End If
                    Next
                    ' This query is the same as the one above and returns the same rows. This loop
                    ' looks only for size 3, and the next one only for size 4. A line carries all
                    ' three flags when its product appears in combos of each size.
                    Dim drPromocionesTmp1() = TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & drAlterno("CODIGO_PADRE") & "'")
                    For Each drProm As DataRow In drPromocionesTmp1
                        If drProm("CANTIDAD_PRODUCTOS") = 3 Then
                            drAlterno("PRO3") = "SI"
                            Exit For
                        End If
                    Next
                    Dim drPromocionesTmp2() = TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & drAlterno("CODIGO_PADRE") & "'")
                    For Each drProm As DataRow In drPromocionesTmp2
                        If drProm("CANTIDAD_PRODUCTOS") = 4 Then
                            drAlterno("PRO4") = "SI"
                            Exit For
                        End If
                    Next
                Next
            End If
        Next
        ' Counts the lines gathered for the definition row being tried. Every pass shares it, and
        ' each pass sets it back to 0 at the start of each definition row, so a count from one
        ' pass or promotion does not carry into the next.
        Dim Nro As Integer
        Dim NroSecuencia As String
        ' Running list-price totals for the bundle being built: Importe for pairs, Importe3 for
        ' three lines and ImporteCuatroCombos for four. Each total means something only while one
        ' bundle is under construction, and it is reset before the next.
        Dim Importe As Decimal
        Dim Importe3 As Decimal
        Dim ImporteCuatroCombos As Decimal

        Dim NroProm2 As Boolean = False
        Dim NroProm3 As Boolean = False
        Dim NroProm4 As Boolean = False

        ' Each is set to True right after a bundle of that size is written. The three flags are
        ' separate, so a finished three-line bundle has no effect on the searches for pairs or for
        ' four lines.
        Dim GrabaPromo2 As Boolean = False
        Dim GrabaPromo3 As Boolean = False
        Dim GrabaPromo4 As Boolean = False

        ' With zero or one row no bundle can form, so only the flags and the secuencia numbers are
        ' applied. The copy still replaces TablaUnitaria at the end.
        If TablaUnitariaCombo.Rows.Count > 1 Then
            ' All six passes run for one promotion before the next begins. A promotion earlier in
            ' PromocionesActivas therefore gets first pick at every size, not only for pairs.
            For Each _mp As MotorPromociones_BE In PromocionesActivas
                If _mp.TIPO_PROMOCION = "Descuento Combos" Then

                    Nro = 0
                    ' First two-product pass. It pairs a flagged line with a flagged line of a
                    ' different CODIGO_PADRE.
                    For Each dr1 As DataRow In TablaUnitariaCombo.Select("PRO2='SI'")
                        ' Nothing sets the Decimal to 0, so each candidate line starts its own
                        ' total.
                        Importe = Nothing
                        ' The Select above returned a fixed array before any discount was written.
                        ' A row already taken as someone's partner is still visited here, and this
                        ' glosa check is what stops it from being bundled twice. A DBNull glosa
                        ' counts as empty.
                        If IIf(IsDBNull(dr1("glosa_descuento_2")), "", dr1("glosa_descuento_2")) = "" Then
                            ' Each row returned is one two-product slot in this promotion that
                            ' names dr1's product. Trying them in turn lets dr1 fit any pair combo
                            ' of the promotion that contains it. The first slot for which a
                            ' partner is found is the one used.
                            For Each dr2 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr1("CODIGO_PADRE") & "'")
                                ' Resetting the count for each slot means a slot with no partner
                                ' leaves nothing behind. The next slot starts counting from dr1
                                ' again.
                                Nro = 0
                                If dr1("CODIGO_PADRE") = dr2("CODIGO_PRODUCTO") Then
                                    Nro = Nro + 1
                                    ' Nro counts the lines gathered for the current definition row
                                    ' dr2. Prices are added to the total as Nro reaches each count
                                    ' up to N, and discounts are written only when Nro reaches
                                    ' exactly N.
                                    If Nro = 1 Then
                                        ' Nro was just set to 0 for this slot and raised once, so
                                        ' this block runs for every slot that matches dr1 and
                                        ' starts the total over with dr1's price alone.
                                        Importe = Nothing
                                        NroSecuencia = dr2("SECUENCIA")
                                        Importe = Importe + dr1.Item("precio_unitario")
                                        ' Cleared at the start of each slot, before any partner is
                                        ' tried. A True left over from an earlier row or promotion
                                        ' would make the partner loop stop after its first
                                        ' candidate.
                                        GrabaPromo2 = False
                                    End If

                                    ' Candidates are all flagged lines of another product, in the
                                    ' order Select returns them. The first free candidate that
                                    ' fits a remaining slot of the same definition becomes the
                                    ' partner, so no search is made for a better-priced pairing.
                                    ' The query runs again for each slot, so it sees labels
                                    ' written since the pass began.
                                    For Each dra As DataRow In TablaUnitariaCombo.Select("PRO2='SI' AND CODIGO_PADRE<>'" & dr1("CODIGO_PADRE") & "'")
                                        ' Same reason as for dr1: the partner may already have
                                        ' been labelled earlier in this pass.
                                        If IIf(IsDBNull(dra("glosa_descuento_2")), "", dra("glosa_descuento_2")) = "" Then
                                            ' A combo definition is the set of promo-table rows
                                            ' that share IDMOTOR and SECUENCIA. The partner must
                                            ' match another row of that SECUENCIA with a different
                                            ' PRODUCTO, so one definition row never serves two
                                            ' lines. PRODUCTO goes into the filter without quotes,
                                            ' so the expression parses only when PRODUCTO holds
                                            ' numeric values.
                                            For Each dr3 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dra("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & ")")
                                                If dra("CODIGO_PADRE") = dr3("CODIGO_PRODUCTO") Then
                                                    ' Nro was 1, so the first slot that matches a
                                                    ' candidate raises it to exactly 2, and the pair is
                                                    ' written at once. A candidate with no matching slot
                                                    ' leaves the count at 1, and the next candidate is
                                                    ' tried.
                                                    Nro = Nro + 1
                                                    If Nro = 2 Then
                                                        ' With the example prices below, Importe goes from
                                                        ' 30 to 40 here.
                                                        Importe = Importe + dra.Item("precio_unitario")

                                                        ' dr3 was found with the same IDMOTOR filter as the
                                                        ' promotion being processed, so this stores that
                                                        ' promotion's id on the line.
                                                        dr1("idmotor_2") = dr3("IDMOTOR")
                                                        ' The bundle price is split by each line's share of
                                                        ' the combined list price. With prices 30 and 10 and
                                                        ' PRECIO_OFERTA 32, Importe is 40. This line gets 30
                                                        ' / 40 * 32 = 24 and the other gets 10 / 40 * 32 =
                                                        ' 8, which add back to exactly 32. No rounding is
                                                        ' done here. PRECIO_OFERTA is read from dr3, the
                                                        ' last matched definition row, so all rows of one
                                                        ' SECUENCIA are expected to carry the same offer
                                                        ' price.
                                                        dr1("P_2") = dr1.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")
                                                        ' This reduces to (1 - PRECIO_OFERTA / Importe) *
                                                        ' 100, so every line of one bundle gets the same
                                                        ' rate. In the example above both lines show 20. It
                                                        ' divides by precio_unitario, so every bundled line
                                                        ' needs a nonzero price.
                                                        dr1("proc_descuento_2") = (1 - ((dr1.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")) / dr1.Item("precio_unitario"))) * 100
                                                        ' The amount taken off this line. In the example it
                                                        ' is 30 - 24 = 6 and 10 - 8 = 2, which together make
                                                        ' the 8 saved on the pair.
                                                        dr1("descuento_2") = dr1.Item("precio_unitario") - (dr1.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA"))
                                                        ' The glosa also marks the line as already in a
                                                        ' two-product bundle. Later rows and later
                                                        ' promotions skip any line whose glosa_descuento_2
                                                        ' is not empty, so the first promotion in
                                                        ' PromocionesActivas that claims a line keeps it.
                                                        dr1("glosa_descuento_2") = _mp.GLOSA

                                                        ' The partner gets the same four values, each worked
                                                        ' out from its own price over the shared total. If
                                                        ' PRECIO_OFERTA is above Importe, the results turn
                                                        ' negative: for two lines of 10 with an offer of 25,
                                                        ' each P_2 is 12.5, each descuento_2 is -2.5 and
                                                        ' each proc_descuento_2 is -25.
                                                        dra("idmotor_2") = dr3("IDMOTOR")
                                                        dra("P_2") = dra.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")
                                                        dra("proc_descuento_2") = (1 - ((dra.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")) / dra.Item("precio_unitario"))) * 100
                                                        dra("descuento_2") = dra.Item("precio_unitario") - (dra.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA"))
                                                        dra("glosa_descuento_2") = _mp.GLOSA
                                                        ' The counters are cleared for the next bundle.
                                                        ' GrabaPromo2 = True makes every enclosing loop
                                                        ' exit, so the outer loop moves to its next row
                                                        ' after one bundle.
                                                        Nro = 0
                                                        Importe = Nothing
                                                        GrabaPromo2 = True

                                                        ' The "Combo 1" option stands for two-product
                                                        ' bundles, "Combo 2" for three and "Combo 3" for
                                                        ' four. Each is added at most once per call, and
                                                        ' only when a bundle of that size is actually
                                                        ' applied. NroProm2 is local and this method never
                                                        ' clears the items, so each call that applies a
                                                        ' bundle adds the option.
                                                        If NroProm2 = False Then
                                                            ' The first argument of RadioGroupItem is the item's
                                                            ' value and the second is its caption. Both are set
                                                            ' to the same text.
                                                            RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Combo 1", "Combo 1"))
                                                            ' The group is shown as soon as one bundle of any
                                                            ' size applies. This method only ever sets Visible
                                                            ' to True.
                                                            RadioGroupPromociones.Visible = True
                                                            NroProm2 = True
                                                        End If
                                                        ' Leaves the dr3 loop. The GrabaPromo2 checks that
                                                        ' follow carry the exit outward through the dra and
                                                        ' dr2 loops.
                                                        Exit For
                                                    End If
                                                End If
                                                ' Reached only by a slot that did not complete the
                                                ' pair. The iteration that writes a pair leaves
                                                ' through the Exit For above before reaching this
                                                ' call.
                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        ' Propagates the exit after a bundle is written. Without
                                        ' it, dr1 would keep looking for more partners.
                                        If GrabaPromo2 Then
                                            Exit For
                                        End If
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                End If
                                ' Stops trying dr1's other slots once dr1 is paired, so one line
                                ' joins at most one pair in this pass.
                                If GrabaPromo2 Then
                                    Exit For
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next

                    ' Second two-product pass. It pairs two rows of the same CODIGO_PADRE, told
                    ' apart by secuencia. It only succeeds for definitions that list that product
                    ' in two slots, meaning two rows with the same SECUENCIA and different
                    ' PRODUCTO. Running it after the mixed pass gives mixed bundles first claim on
                    ' the lines.
                    Nro = 0
                    Importe = Nothing

                    'NRO COMBO 1
                    For Each dr1 As DataRow In TablaUnitariaCombo.Select("PRO2='SI' and ISNULL(glosa_descuento_2,'') =''")
                        ' ISNULL maps a DBNull glosa to '', so this pass also visits those rows. The
                        ' other second passes below compare with '' alone, which does not match
                        ' DBNull. GrabaPromo2 is reset for each row so
                        ' that one applied bundle does not end the search for the next row.
                        GrabaPromo2 = False

                        ' The array from the Select above was built before this pass wrote
                        ' anything. A unit labelled as some earlier row's partner in this pass is
                        ' still in that array, and this test passes over it.
                        If IIf(IsDBNull(dr1("glosa_descuento_2")), "", dr1("glosa_descuento_2")) = "" Then
                            For Each dr2 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr1("CODIGO_PADRE") & "'")
                                Nro = 0
                                If dr1("CODIGO_PADRE") = dr2("CODIGO_PRODUCTO") Then
                                    Nro = Nro + 1
                                    ' Unlike the mixed pass, the flag is not cleared here. It was
                                    ' cleared for dr1 above and stays False until a pair is
                                    ' written.
                                    If Nro = 1 Then
                                        Importe = Nothing
                                        NroSecuencia = dr2("SECUENCIA")
                                        ' Importe now holds the first unit's price. The second
                                        ' unit's price is added only once a free unit with a
                                        ' matching slot is found.
                                        Importe = Importe + dr1.Item("precio_unitario")
                                    End If

                                    ' The filter already drops labelled rows. The secuencia
                                    ' condition keeps dr1 from pairing with itself, which depends
                                    ' on the numbering at the top being unique.
                                    For Each dra As DataRow In TablaUnitariaCombo.Select("PRO2='SI' and ISNULL(glosa_descuento_2,'') ='' AND CODIGO_PADRE='" & dr1("CODIGO_PADRE") & "' and secuencia<>" & dr1("secuencia"))
                                        If IIf(IsDBNull(dra("glosa_descuento_2")), "", dra("glosa_descuento_2")) = "" Then
                                            For Each dr3 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=2 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dra("CODIGO_PADRE") & "'  and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & ")")
                                                If dra("CODIGO_PADRE") = dr3("CODIGO_PRODUCTO") Then
                                                    ' As in the mixed pass, the first slot that matches
                                                    ' a free second unit raises Nro to exactly 2 and
                                                    ' writes the pair.
                                                    Nro = Nro + 1
                                                    If Nro = 2 Then
                                                        Importe = Importe + dra.Item("precio_unitario")

                                                        dr1("idmotor_2") = dr3("IDMOTOR")
                                                        ' Same-product example: two units at 15 with
                                                        ' PRECIO_OFERTA 25 give an Importe of 30. Each P_2
                                                        ' is 15 / 30 * 25 = 12.5, each descuento_2 is 2.5,
                                                        ' and proc_descuento_2 is about 16.67 on both.
                                                        dr1("P_2") = dr1.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")
                                                        dr1("proc_descuento_2") = (1 - ((dr1.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")) / dr1.Item("precio_unitario"))) * 100
                                                        dr1("descuento_2") = dr1.Item("precio_unitario") - (dr1.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA"))
                                                        ' Both units get the same glosa, so neither is taken
                                                        ' by a later row of this pass or by the pair passes
                                                        ' of any later promotion.
                                                        dr1("glosa_descuento_2") = _mp.GLOSA

                                                        dra("idmotor_2") = dr3("IDMOTOR")
                                                        dra("P_2") = dra.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")
                                                        dra("proc_descuento_2") = (1 - ((dra.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA")) / dra.Item("precio_unitario"))) * 100
                                                        dra("descuento_2") = dra.Item("precio_unitario") - (dra.Item("precio_unitario") / Importe * dr3("PRECIO_OFERTA"))
                                                        dra("glosa_descuento_2") = _mp.GLOSA
                                                        Nro = 0
                                                        Importe = Nothing
                                                        GrabaPromo2 = True
                                                        If NroProm2 = False Then
                                                            RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Combo 1", "Combo 1"))
                                                            RadioGroupPromociones.Visible = True
                                                            NroProm2 = True
                                                        End If
                                                        Exit For
                                                    End If
                                                End If
                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If GrabaPromo2 Then
                                            Exit For
                                        End If
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                    If GrabaPromo2 Then
                                        Exit For
                                    End If
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next

                    NroSecuencia = ""
                    ' First three-product pass. It needs three lines with pairwise different
                    ' CODIGO_PADRE, each matched to a different definition row of the same
                    ' SECUENCIA. It writes only the _3 columns, so a line may also carry a
                    ' two-product discount; nothing in this method keeps the sizes apart.
                    For Each dr1 As DataRow In TablaUnitariaCombo.Select("PRO3='SI'")
                        Importe3 = Nothing
                        ' A line counts as free for three-product bundles when glosa_descuento_3
                        ' is DBNull or empty. Its _2 columns play no part here.
                        If IIf(IsDBNull(dr1("glosa_descuento_3")), "", dr1("glosa_descuento_3")) = "" Then
                            ' Slots of size 3 that name dr1's product. Each is tried as the first
                            ' of three slots from one SECUENCIA.
                            For Each dr2 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr1("CODIGO_PADRE") & "'")
                                Nro = 0
                                If dr1("CODIGO_PADRE") = dr2("CODIGO_PRODUCTO") Then
                                    Nro = Nro + 1
                                    If Nro = 1 Then
                                        Importe3 = Nothing
                                        NroSecuencia = dr2("SECUENCIA")
                                        Importe3 = Importe3 + dr1.Item("precio_unitario")
                                        ' Cleared for each slot for the same reason as in the pair
                                        ' pass: a True left from earlier would end the search for
                                        ' a second line after its first candidate.
                                        GrabaPromo3 = False
                                    End If

                                    ' NOT IN with a single value works the same as <>.
                                    For Each dra As DataRow In TablaUnitariaCombo.Select("PRO3='SI' AND CODIGO_PADRE not in ('" & dr1("CODIGO_PADRE") & "')")
                                        If IIf(IsDBNull(dra("glosa_descuento_3")), "", dra("glosa_descuento_3")) = "" Then
                                            ' Slots for the second line: same promotion and
                                            ' SECUENCIA as dr2, the second line's product, and a
                                            ' PRODUCTO other than dr2's.
                                            For Each dr3 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dra("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & ")")
                                                If dra("CODIGO_PADRE") = dr3("CODIGO_PRODUCTO") Then
                                                    Nro = Nro + 1
                                                    If Nro = 2 Then
                                                        NroSecuencia = dr3("SECUENCIA")
                                                        ' In the three-product example below, the total is
                                                        ' now 50 + 30 = 80.
                                                        Importe3 = Importe3 + dra.Item("precio_unitario")
                                                    End If
                                                    ' The third line must differ in product from both
                                                    ' lines already chosen.
                                                    For Each dr4 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' AND CODIGO_PADRE not in ('" & dr1("CODIGO_PADRE") & "','" & dra("CODIGO_PADRE") & "')")
                                                        ' A third candidate that already holds a
                                                        ' glosa_descuento_3 is passed over, even though it
                                                        ' matched the flag filter.
                                                        If IIf(IsDBNull(dr4("glosa_descuento_3")), "", dr4("glosa_descuento_3")) = "" Then
                                                            ' Excluding both PRODUCTO values already used keeps
                                                            ' each definition slot to one line.
                                                            For Each dr5 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr4("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & "," & dr3("PRODUCTO") & ")")
                                                                If dr4("CODIGO_PADRE") = dr5("CODIGO_PRODUCTO") Then
                                                                    Nro = Nro + 1
                                                                    ' Only the step that brings the count to exactly 3
                                                                    ' writes values. The three lines then take their
                                                                    ' shares from one shared total.
                                                                    If Nro = 3 Then
                                                                        ' Adds the third price. In the example, Importe3
                                                                        ' becomes 100, the figure each share below is
                                                                        ' divided by.
                                                                        Importe3 = Importe3 + dr4.Item("precio_unitario")

                                                                        ' dr5 is the third slot of the same promotion and
                                                                        ' SECUENCIA, so its IDMOTOR and PRECIO_OFERTA apply
                                                                        ' to all three lines.
                                                                        dr1("idmotor_3") = dr5("IDMOTOR")
                                                                        ' Three-product example: with prices 50, 30 and 20
                                                                        ' and PRECIO_OFERTA 80, Importe3 is 100. P_3 comes
                                                                        ' to 40, 24 and 16, descuento_3 to 10, 6 and 4, and
                                                                        ' proc_descuento_3 to 20 on each line.
                                                                        dr1("P_3") = dr1.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")
                                                                        dr1("proc_descuento_3") = (1 - ((dr1.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")) / dr1.Item("precio_unitario"))) * 100
                                                                        dr1("descuento_3") = dr1.Item("precio_unitario") - (dr1.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA"))
                                                                        dr1("glosa_descuento_3") = _mp.GLOSA

                                                                        dra("idmotor_3") = dr5("IDMOTOR")
                                                                        ' When the division does not terminate, the shares
                                                                        ' need not add back exactly to the offer. With three
                                                                        ' lines at 10 and PRECIO_OFERTA 20, each P_3 is 10 /
                                                                        ' 30 * 20, a repeating 6.666..., carried only as far
                                                                        ' as the numeric type allows.
                                                                        dra("P_3") = dra.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")
                                                                        dra("proc_descuento_3") = (1 - ((dra.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")) / dra.Item("precio_unitario"))) * 100
                                                                        dra("descuento_3") = dra.Item("precio_unitario") - (dra.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA"))
                                                                        dra("glosa_descuento_3") = _mp.GLOSA

                                                                        ' The third line is written last. All three lines
                                                                        ' now carry this promotion's text in
                                                                        ' glosa_descuento_3, and later three-product
                                                                        ' searches pass them over.
                                                                        dr4("idmotor_3") = dr5("IDMOTOR")
                                                                        dr4("P_3") = dr4.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")
                                                                        dr4("proc_descuento_3") = (1 - ((dr4.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")) / dr4.Item("precio_unitario"))) * 100
                                                                        dr4("descuento_3") = dr4.Item("precio_unitario") - (dr4.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA"))
                                                                        dr4("glosa_descuento_3") = _mp.GLOSA
                                                                        Nro = 0
                                                                        Importe3 = Nothing
                                                                        GrabaPromo3 = True
                                                                        If NroProm3 = False Then
                                                                            RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Combo 2", "Combo 2"))
                                                                            RadioGroupPromociones.Visible = True
                                                                            NroProm3 = True
                                                                        End If
                                                                        ' Leaves the dr5 loop. The GrabaPromo3 checks that
                                                                        ' follow unwind the dr4, dr3, dra and dr2 loops in
                                                                        ' turn, so the outer loop moves on to its next
                                                                        ' flagged line.
                                                                        Exit For
                                                                    End If
                                                                End If
                                                                Utilitarios.LiberarMemoria.Liberar()
                                                            Next
                                                        End If
                                                        If GrabaPromo3 Then
                                                            Exit For
                                                        End If
                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If GrabaPromo3 Then
                                                        Exit For
                                                    End If
                                                End If
                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If GrabaPromo3 Then
                                            Exit For
                                        End If
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                End If
                                If GrabaPromo3 Then
                                    Exit For
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next

                    'INICIO 3 COMBOS
                    Nro = 0
                    ' Second three-product pass. It takes three rows of one CODIGO_PADRE with
                    ' different secuencia, for definitions that list that product three times.
                    ' Mixed groups, such as two units of one product plus one of another, are
                    ' formed by neither pass.
                    Importe3 = Nothing
                    ' The array is fixed when the loop starts. A unit bundled in this pass as
                    ' someone else's second or third unit stays in it, and the glosa test just
                    ' below passes it over.
                    For Each dr1 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' and glosa_descuento_3='' ")
                        ' Cleared for each starting unit, so a bundle written for the previous
                        ' unit does not cut this unit's search short.
                        GrabaPromo3 = False
                        If IIf(IsDBNull(dr1("glosa_descuento_3")), "", dr1("glosa_descuento_3")) = "" Then
                            ' Each size-3 slot for dr1's product is tried as the first unit's
                            ' slot.
                            For Each dr2 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr1("CODIGO_PADRE") & "'")
                                Nro = 0
                                If dr1("CODIGO_PADRE") = dr2("CODIGO_PRODUCTO") Then
                                    Nro = Nro + 1
                                    If Nro = 1 Then
                                        Importe3 = Nothing
                                        NroSecuencia = dr2("SECUENCIA")
                                        ' Example: three units at 20 with PRECIO_OFERTA 45 give a
                                        ' total of 60. Each share is 20 / 60 * 45, and because 20
                                        ' / 60 repeats, each P_3 comes to 15, up to the precision
                                        ' of the division. descuento_3 comes to about 5 and the
                                        ' rate to about 25.
                                        Importe3 = Importe3 + dr1.Item("precio_unitario")
                                    End If

                                    ' No separate glosa check is needed here because the filter
                                    ' already excludes labelled rows.
                                    For Each dra As DataRow In TablaUnitariaCombo.Select("PRO3='SI' and glosa_descuento_3 ='' AND CODIGO_PADRE='" & dr1("CODIGO_PADRE") & "' and secuencia not in (" & dr1("secuencia") & ")")
                                        ' The second unit takes a slot of the same SECUENCIA whose
                                        ' PRODUCTO differs from dr2's.
                                        For Each dr3 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dra("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & ")")
                                            If dra("CODIGO_PADRE") = dr3("CODIGO_PRODUCTO") Then
                                                Nro = Nro + 1
                                                If Nro = 2 Then
                                                    NroSecuencia = dr3("SECUENCIA")
                                                    ' In the example, the total is 40 at this point.
                                                    Importe3 = Importe3 + dra.Item("precio_unitario")
                                                End If

                                                ' Both chosen secuencia values are excluded so the
                                                ' third row is a different unit.
                                                For Each dr4 As DataRow In TablaUnitariaCombo.Select("PRO3='SI' and glosa_descuento_3 ='' AND CODIGO_PADRE='" & dr1("CODIGO_PADRE") & "' and secuencia not in (" & dr1("secuencia") & "," & dra("secuencia") & " )")
                                                    ' The third unit must use a slot whose PRODUCTO
                                                    ' differs from both slots already taken.
                                                    For Each dr5 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=3 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr4("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & "," & dr3("PRODUCTO") & ")")
                                                        If dr4("CODIGO_PADRE") = dr5("CODIGO_PRODUCTO") Then
                                                            Nro = Nro + 1
                                                            If Nro = 3 Then
                                                                ' Importe3 now holds all three prices, 60 in the
                                                                ' example.
                                                                Importe3 = Importe3 + dr4.Item("precio_unitario")

                                                                dr1("idmotor_3") = dr5("IDMOTOR")
                                                                dr1("P_3") = dr1.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")
                                                                dr1("proc_descuento_3") = (1 - ((dr1.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")) / dr1.Item("precio_unitario"))) * 100
                                                                dr1("descuento_3") = dr1.Item("precio_unitario") - (dr1.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA"))
                                                                dr1("glosa_descuento_3") = _mp.GLOSA

                                                                dra("idmotor_3") = dr5("IDMOTOR")
                                                                dra("P_3") = dra.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")
                                                                dra("proc_descuento_3") = (1 - ((dra.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")) / dra.Item("precio_unitario"))) * 100
                                                                dra("descuento_3") = dra.Item("precio_unitario") - (dra.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA"))
                                                                dra("glosa_descuento_3") = _mp.GLOSA

                                                                dr4("idmotor_3") = dr5("IDMOTOR")
                                                                dr4("P_3") = dr4.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")
                                                                dr4("proc_descuento_3") = (1 - ((dr4.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA")) / dr4.Item("precio_unitario"))) * 100
                                                                dr4("descuento_3") = dr4.Item("precio_unitario") - (dr4.Item("precio_unitario") / Importe3 * dr5("PRECIO_OFERTA"))
                                                                ' All three units are labelled together, so none of
                                                                ' them can start or join another three-product
                                                                ' bundle after this.
                                                                dr4("glosa_descuento_3") = _mp.GLOSA
                                                                Nro = 0
                                                                Importe3 = Nothing
                                                                GrabaPromo3 = True
                                                                If NroProm3 = False Then
                                                                    RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Combo 2", "Combo 2"))
                                                                    RadioGroupPromociones.Visible = True
                                                                    NroProm3 = True
                                                                End If
                                                                Exit For
                                                            End If
                                                        End If
                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If GrabaPromo3 Then
                                                        Exit For
                                                    End If
                                                    Utilitarios.LiberarMemoria.Liberar()
                                                Next
                                                If GrabaPromo3 Then
                                                    Exit For
                                                End If
                                            End If
                                            Utilitarios.LiberarMemoria.Liberar()
                                        Next
                                        If GrabaPromo3 Then
                                            Exit For
                                        End If
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                    If GrabaPromo3 Then
                                        Exit For
                                    End If
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next
                    'FIN 3 COMBOS

                    '4 COMBOS
                    For Each dr1 As DataRow In TablaUnitariaCombo.Select("PRO4='SI'")
                        ' First four-product pass. It needs four lines with four different
                        ' CODIGO_PADRE. The running total is reset for each starting line.
                        ImporteCuatroCombos = Nothing
                        ' A line already in a four-product bundle, from an earlier row or
                        ' promotion, is skipped. Its _2 and _3 columns are not looked at.
                        If IIf(IsDBNull(dr1("glosa_descuento_4")), "", dr1("glosa_descuento_4")) = "" Then
                            ' Slots of size 4 that name dr1's product. Each is tried as the first
                            ' of four slots from one SECUENCIA.
                            For Each dr2 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr1("CODIGO_PADRE") & "'")
                                Nro = 0
                                If dr1("CODIGO_PADRE") = dr2("CODIGO_PRODUCTO") Then
                                    Nro = Nro + 1
                                    If Nro = 1 Then
                                        ImporteCuatroCombos = Nothing
                                        NroSecuencia = dr2("SECUENCIA")
                                        ImporteCuatroCombos = ImporteCuatroCombos + dr1.Item("precio_unitario")
                                        ' Cleared for each slot so that a True left from earlier
                                        ' does not end the search for the second line after its
                                        ' first candidate.
                                        GrabaPromo4 = False
                                    End If

                                    ' Candidates for the second line are flagged lines of any
                                    ' other product. The query runs again for each slot, so it
                                    ' reflects labels written so far.
                                    For Each dra As DataRow In TablaUnitariaCombo.Select("PRO4='SI' AND CODIGO_PADRE not in ('" & dr1("CODIGO_PADRE") & "')")
                                        If IIf(IsDBNull(dra("glosa_descuento_4")), "", dra("glosa_descuento_4")) = "" Then
                                            ' The second line needs a slot of the same SECUENCIA
                                            ' whose PRODUCTO differs from dr2's.
                                            For Each dr3 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dra("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & ")")
                                                If dra("CODIGO_PADRE") = dr3("CODIGO_PRODUCTO") Then
                                                    Nro = Nro + 1
                                                    If Nro = 2 Then
                                                        NroSecuencia = dra("SECUENCIA")
                                                        ' In the four-product example below, the total
                                                        ' reaches 40 + 30 = 70 here.
                                                        ImporteCuatroCombos = ImporteCuatroCombos + dra.Item("precio_unitario")
                                                    End If
                                                    ' The third line must be of a product different from
                                                    ' both lines already chosen.
                                                    For Each dr4 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' AND CODIGO_PADRE not in ('" & dr1("CODIGO_PADRE") & "','" & dra("CODIGO_PADRE") & "')")
                                                        If IIf(IsDBNull(dr4("glosa_descuento_4")), "", dr4("glosa_descuento_4")) = "" Then
                                                            ' The third line's slot must differ in PRODUCTO from
                                                            ' both slots already taken.
                                                            For Each dr5 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr4("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & "," & dr3("PRODUCTO") & ")")
                                                                If dr4("CODIGO_PADRE") = dr5("CODIGO_PRODUCTO") Then
                                                                    Nro = Nro + 1
                                                                    If Nro = 3 Then
                                                                        NroSecuencia = dr4("SECUENCIA")
                                                                        ' The total now holds three prices, 90 in the
                                                                        ' example.
                                                                        ImporteCuatroCombos = ImporteCuatroCombos + dr4.Item("precio_unitario")
                                                                    End If
                                                                    ' The fourth line must differ in product from the
                                                                    ' three already chosen.
                                                                    For Each dr10 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' AND CODIGO_PADRE not in ('" & dr1("CODIGO_PADRE") & "','" & dra("CODIGO_PADRE") & "','" & dr4("CODIGO_PADRE") & "')")

                                                                        ' A fourth candidate already holding a
                                                                        ' glosa_descuento_4 is passed over.
                                                                        If IIf(IsDBNull(dr10("glosa_descuento_4")), "", dr10("glosa_descuento_4")) = "" Then

                                                                            ' All three PRODUCTO slots already used are
                                                                            ' excluded, so the four lines map to four different
                                                                            ' definition rows.
                                                                            For Each dr7 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr10("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & "," & dr3("PRODUCTO") & "," & dr5("PRODUCTO") & ")")
                                                                                If dr10("CODIGO_PADRE") = dr7("CODIGO_PRODUCTO") Then
                                                                                    Nro = Nro + 1
                                                                                    ' Only the step that brings the count to exactly 4
                                                                                    ' writes values. The four lines then share one
                                                                                    ' total.
                                                                                    If Nro = 4 Then
                                                                                        ' Adds the fourth price, giving the 100 that every
                                                                                        ' share below is divided by in the example.
                                                                                        ImporteCuatroCombos = ImporteCuatroCombos + dr10.Item("precio_unitario")

                                                                                        ' dr7 is the fourth slot of the same combo, so its
                                                                                        ' IDMOTOR and PRECIO_OFERTA are used for all four
                                                                                        ' lines.
                                                                                        dr1("idmotor_4") = dr7("IDMOTOR")
                                                                                        ' Four-product example: with prices 40, 30, 20 and
                                                                                        ' 10 and PRECIO_OFERTA 80, the total is 100. P_4
                                                                                        ' comes to 32, 24, 16 and 8, descuento_4 to 8, 6, 4
                                                                                        ' and 2, and the rate to 20 on each line.
                                                                                        dr1("P_4") = dr1.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                                        dr1("proc_descuento_4") = (1 - ((dr1.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dr1.Item("precio_unitario"))) * 100
                                                                                        dr1("descuento_4") = dr1.Item("precio_unitario") - (dr1.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                                        dr1("glosa_descuento_4") = _mp.GLOSA

                                                                                        ' Each of the other three lines gets the same four
                                                                                        ' values, worked out from its own price over the
                                                                                        ' same total.
                                                                                        dra("idmotor_4") = dr7("IDMOTOR")
                                                                                        dra("P_4") = dra.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                                        dra("proc_descuento_4") = (1 - ((dra.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dra.Item("precio_unitario"))) * 100
                                                                                        dra("descuento_4") = dra.Item("precio_unitario") - (dra.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                                        dra("glosa_descuento_4") = _mp.GLOSA

                                                                                        dr4("idmotor_4") = dr7("IDMOTOR")
                                                                                        dr4("P_4") = dr4.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                                        dr4("proc_descuento_4") = (1 - ((dr4.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dr4.Item("precio_unitario"))) * 100
                                                                                        dr4("descuento_4") = dr4.Item("precio_unitario") - (dr4.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                                        dr4("glosa_descuento_4") = _mp.GLOSA

                                                                                        ' The fourth line is written last. After it, all
                                                                                        ' four lines carry the promotion's text in
                                                                                        ' glosa_descuento_4.
                                                                                        dr10("idmotor_4") = dr7("IDMOTOR")
                                                                                        dr10("P_4") = dr10.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                                        dr10("proc_descuento_4") = (1 - ((dr10.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dr10.Item("precio_unitario"))) * 100
                                                                                        dr10("descuento_4") = dr10.Item("precio_unitario") - (dr10.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                                        dr10("glosa_descuento_4") = _mp.GLOSA

                                                                                        Nro = 0
                                                                                        ImporteCuatroCombos = Nothing
                                                                                        GrabaPromo4 = True
                                                                                        If NroProm4 = False Then
                                                                                            RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Combo 3", "Combo 3"))
                                                                                            RadioGroupPromociones.Visible = True
                                                                                            NroProm4 = True
                                                                                        End If
                                                                                        ' Leaves the dr7 loop. The six GrabaPromo4 checks
                                                                                        ' that follow unwind the dr10, dr5, dr4, dr3, dra
                                                                                        ' and dr2 loops, so the outer loop goes on to its
                                                                                        ' next flagged line.
                                                                                        Exit For
                                                                                    End If
                                                                                End If
                                                                                Utilitarios.LiberarMemoria.Liberar()
                                                                            Next
                                                                        End If
                                                                        If GrabaPromo4 Then
                                                                            Exit For
                                                                        End If
                                                                        Utilitarios.LiberarMemoria.Liberar()
                                                                    Next
                                                                    If GrabaPromo4 Then
                                                                        Exit For
                                                                    End If
                                                                End If
                                                                Utilitarios.LiberarMemoria.Liberar()
                                                            Next
                                                        End If
                                                        If GrabaPromo4 Then
                                                            Exit For
                                                        End If
                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If GrabaPromo4 Then
                                                        Exit For
                                                    End If
                                                End If
                                                Utilitarios.LiberarMemoria.Liberar()
                                            Next
                                        End If
                                        If GrabaPromo4 Then
                                            Exit For
                                        End If
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                End If
                                If GrabaPromo4 Then
                                    Exit For
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next

                    'INICIO 4 COMBOS
                    Nro = 0
                    ' Second four-product pass. It takes four rows of the same CODIGO_PADRE.
                    ' Groups such as two units each of two products are formed by neither
                    ' four-product pass.
                    ImporteCuatroCombos = Nothing
                    ' The array is fixed when the loop starts. Units bundled in this pass as a
                    ' second, third or fourth unit stay in it, and the glosa test below passes
                    ' them over.
                    For Each dr1 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' ")
                        ' Cleared for each starting unit, so the bundle written for the previous
                        ' unit does not stop this unit's search.
                        GrabaPromo4 = False
                        If IIf(IsDBNull(dr1("glosa_descuento_4")), "", dr1("glosa_descuento_4")) = "" Then
                            For Each dr2 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr1("CODIGO_PADRE") & "'")
                                Nro = 0
                                If dr1("CODIGO_PADRE") = dr2("CODIGO_PRODUCTO") Then
                                    Nro = Nro + 1
                                    If Nro = 1 Then
                                        ImporteCuatroCombos = Nothing
                                        NroSecuencia = dr2("SECUENCIA")
                                        ' Example: four units at 10 with PRECIO_OFERTA 30 give a
                                        ' total of 40. Each P_4 is 10 / 40 * 30 = 7.5, each
                                        ' descuento_4 is 2.5, and the rate is 25 on every unit.
                                        ImporteCuatroCombos = ImporteCuatroCombos + dr1.Item("precio_unitario")
                                    End If
                                    ' The second unit must be of the same product, have another
                                    ' secuencia and still be free. The query runs again for each
                                    ' slot.
                                    For Each dra As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' AND CODIGO_PADRE='" & dr1("CODIGO_PADRE") & "' and secuencia not in (" & dr1("secuencia") & ")")
                                        For Each dr3 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dra("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & ")")
                                            If dra("CODIGO_PADRE") = dr3("CODIGO_PRODUCTO") Then
                                                Nro = Nro + 1
                                                If Nro = 2 Then
                                                    NroSecuencia = dr3("SECUENCIA")
                                                    ImporteCuatroCombos = ImporteCuatroCombos + dra.Item("precio_unitario")
                                                End If
                                                ' The third unit excludes the secuencia of both
                                                ' units already chosen.
                                                For Each dr4 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' AND CODIGO_PADRE='" & dr1("CODIGO_PADRE") & "' and secuencia not in (" & dr1("secuencia") & "," & dra("secuencia") & ")")
                                                    ' The third unit's slot must differ in PRODUCTO from
                                                    ' both slots already taken.
                                                    For Each dr5 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr4("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & "," & dr3("PRODUCTO") & ")")
                                                        If dr4("CODIGO_PADRE") = dr5("CODIGO_PRODUCTO") Then
                                                            Nro = Nro + 1
                                                            If Nro = 3 Then
                                                                NroSecuencia = dr5("SECUENCIA")
                                                                ' In the example, the total is 30 at this point.
                                                                ImporteCuatroCombos = ImporteCuatroCombos + dr4.Item("precio_unitario")
                                                            End If
                                                            ' The three secuencia values already chosen are
                                                            ' excluded so the fourth row is a different unit.
                                                            For Each dr6 As DataRow In TablaUnitariaCombo.Select("PRO4='SI' and glosa_descuento_4 ='' AND CODIGO_PADRE='" & dr1("CODIGO_PADRE") & "' and secuencia not in (" & dr1("secuencia") & "," & dra("secuencia") & "," & dr4("secuencia") & " )")
                                                                ' The fourth unit's slot must differ in PRODUCTO
                                                                ' from all three slots already taken.
                                                                For Each dr7 As DataRow In TelviZo.BusinessEntities.General.PromocionesActivas_promComboTable.Select("CANTIDAD_PRODUCTOS=4 and IDMOTOR=" & _mp.IDMOTOR & " AND CODIGO_PRODUCTO='" & dr6("CODIGO_PADRE") & "' and SECUENCIA=" & dr2("SECUENCIA") & "  and PRODUCTO NOT IN (" & dr2("PRODUCTO") & "," & dr3("PRODUCTO") & "," & dr5("PRODUCTO") & ")")
                                                                    If dr6("CODIGO_PADRE") = dr7("CODIGO_PRODUCTO") Then
                                                                        Nro = Nro + 1
                                                                        If Nro = 4 Then
                                                                            ' Adds the fourth price, making the total 40 in the
                                                                            ' example.
                                                                            ImporteCuatroCombos = ImporteCuatroCombos + dr6.Item("precio_unitario")

                                                                            ' dr7 is the last slot found, so its IDMOTOR and
                                                                            ' PRECIO_OFERTA apply to all four units.
                                                                            dr1("idmotor_4") = dr7("IDMOTOR")
                                                                            dr1("P_4") = dr1.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                            dr1("proc_descuento_4") = (1 - ((dr1.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dr1.Item("precio_unitario"))) * 100
                                                                            dr1("descuento_4") = dr1.Item("precio_unitario") - (dr1.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                            dr1("glosa_descuento_4") = _mp.GLOSA

                                                                            dra("idmotor_4") = dr7("IDMOTOR")
                                                                            dra("P_4") = dra.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                            dra("proc_descuento_4") = (1 - ((dra.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dra.Item("precio_unitario"))) * 100
                                                                            dra("descuento_4") = dra.Item("precio_unitario") - (dra.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                            dra("glosa_descuento_4") = _mp.GLOSA

                                                                            dr4("idmotor_4") = dr7("IDMOTOR")
                                                                            dr4("P_4") = dr4.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                            dr4("proc_descuento_4") = (1 - ((dr4.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dr4.Item("precio_unitario"))) * 100
                                                                            dr4("descuento_4") = dr4.Item("precio_unitario") - (dr4.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                            dr4("glosa_descuento_4") = _mp.GLOSA

                                                                            ' The fourth unit is written last. After it, none of
                                                                            ' the four can start or join another four-product
                                                                            ' bundle.
                                                                            dr6("idmotor_4") = dr7("IDMOTOR")
                                                                            dr6("P_4") = dr6.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")
                                                                            dr6("proc_descuento_4") = (1 - ((dr6.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA")) / dr6.Item("precio_unitario"))) * 100
                                                                            dr6("descuento_4") = dr6.Item("precio_unitario") - (dr6.Item("precio_unitario") / ImporteCuatroCombos * dr7("PRECIO_OFERTA"))
                                                                            dr6("glosa_descuento_4") = _mp.GLOSA

                                                                            Nro = 0
                                                                            ImporteCuatroCombos = Nothing
                                                                            GrabaPromo4 = True
                                                                            If NroProm4 = False Then
                                                                                RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Combo 3", "Combo 3"))
                                                                                RadioGroupPromociones.Visible = True
                                                                                NroProm4 = True
                                                                            End If

                                                                            ' Leaves the dr7 loop. The six GrabaPromo4 checks
                                                                            ' that follow unwind the dr6, dr5, dr4, dr3, dra and
                                                                            ' dr2 loops in that order.
                                                                            Exit For
                                                                        End If
                                                                    End If
                                                                    Utilitarios.LiberarMemoria.Liberar()
                                                                Next
                                                                If GrabaPromo4 Then
                                                                    Exit For
                                                                End If
                                                                Utilitarios.LiberarMemoria.Liberar()
                                                            Next
                                                            If GrabaPromo4 Then
                                                                Exit For
                                                            End If
                                                        End If
                                                        Utilitarios.LiberarMemoria.Liberar()
                                                    Next
                                                    If GrabaPromo4 Then
                                                        Exit For
                                                    End If
                                                    Utilitarios.LiberarMemoria.Liberar()
                                                Next
                                                If GrabaPromo4 Then
                                                    Exit For
                                                End If
                                            End If
                                            Utilitarios.LiberarMemoria.Liberar()
                                        Next
                                        If GrabaPromo4 Then
                                            Exit For
                                        End If
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Next
                                    If GrabaPromo4 Then
                                        Exit For
                                    End If
                                End If
                                Utilitarios.LiberarMemoria.Liberar()
                            Next
                        End If
                        Utilitarios.LiberarMemoria.Liberar()
                    Next
                    'FIN 4 COMBOS

                End If
                ' Runs once for each promotion in the list: after all six passes for a "Descuento
                ' Combos" promotion, or straight away for any other type.
                Utilitarios.LiberarMemoria.Liberar()
            Next
        End If

        ' This replaces the reference, so from here TablaUnitaria and TablaUnitariaCombo are the
        ' same table and a change made through either name shows in both. It runs even when no
        ' bundle applied.
        TablaUnitaria = TablaUnitariaCombo
    End Sub

End Class
