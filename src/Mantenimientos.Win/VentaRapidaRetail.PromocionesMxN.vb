' Builds per-unit promotion prices for the quick retail sale. Each line of Tabla is expanded into
' one-unit rows in TablaUnitaria, then six passes group those units into 2x1, 3x1, 4x1, 3x2, 4x2
' and 4x3 bundles. A bundle only contains units flagged 'OK' for that promotion that share the
' same IDMOTOR value for it. The bundle's charged total is spread over its members in proportion
' to their unit prices and written to that type's P_, proc_descuento_ and descuento_ columns. A
' zero in a P_ column means the unit is not yet bundled for that type. Each type that forms a
' bundle adds an option to RadioGroupPromociones after Simple, and PromocionesCombos and
' Promociones2doProducto then run on the same unit rows.
Imports CapaNegocio
Imports CapaEntidad
Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recomputes everything on each call: TablaUnitaria is replaced by a fresh clone and the radio
    ''' options are cleared, so results from an earlier call are not carried over.
    ''' </summary>
    Public Sub PromocionesMxN()

        ' Clone copies the columns of Tabla but none of its rows, so TablaUnitaria starts empty
        ' and is filled by the expansion loop below.
        TablaUnitaria = Tabla.Clone
        Dim contados, contados2, contados3, contados4, contados5, contados6, posicion, idmotor As Integer
        Dim codigo As Decimal

        ' Zeroes every promotion price on the source lines before they are copied, because in the
        ' passes below a P_ value of 0 marks a unit as still free to bundle; leftover values would
        ' keep units out of bundles.
        For Each row As DataRow In Tabla.Rows
            row("P_2X1") = 0
            row("P_3X1") = 0
            row("P_4X1") = 0
            row("P_3X2") = 0
            row("P_4X2") = 0
            row("P_4X3") = 0
        Next

        'AGRUPAR FILAS POR CANTIDAD PARA CALCULAR EL DESCUENTO DEL 2x1
        Dim importe, importe2, importe3, importe4, importe5, importe6, precio_2x1, precio_3x1, precio_4x1, precio3_2x1, precio4_2x1, precio4_3x1 As Decimal

        Dim indice, IDMOTOR_2X1, IDMOTOR_3X1, IDMOTOR_4X1, IDMOTOR_3x2, IDMOTOR_4x2, IDMOTOR_4x3 As Integer
        ' The ck flags are local and start False on every call, so each option is added to the
        ' radio group at most once per run, by the first bundle of its type.
        Dim ckSimple = False
        Dim ck2x1 = False
        Dim ck3x1 = False
        Dim ck4x1 = False
        Dim ck3x2 = False
        Dim ck4x2 = False
        Dim ck4x3 = False

        Dim order_rows As DataRow()

        Dim intAux As Object

        For Each row As DataRow In Tabla.Rows
            ' Imports one copy of the line per unit sold; a cantidad of 0 or less gives no
            ' iterations, so that line has no units and takes part in no promotion.
            For intAux = 1 To row("cantidad")
                TablaUnitaria.ImportRow(row)
            Next
        Next

        indice = 0
        For Each row As DataRow In TablaUnitaria.Rows
            ' Each copy now stands for exactly one unit: a line with cantidad 3 becomes three rows
            ' with cantidad 1 and consecutive secuencia values.
            row("cantidad") = 1
            row("porc_descuento") = 0.0
            indice += 1
            ' Secuencia numbers the units 1, 2, 3 and so on in table order; the selects below use
            ' it as a unique key to exclude units already chosen for the bundle being built, so
            ' values must not repeat.
            row("secuencia") = indice
            row("cantidad_regalo") = 0


        Next

        ' Cleared so the group lists only the promotions found in this run.
        RadioGroupPromociones.Properties.Items.Clear()

        ' ckSimple is always False at this point, so Simple is always the first item, and the
        ' group stays hidden until a bundle of some type is formed.
        If ckSimple = False Then
            RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Simple", "Simple"))
            RadioGroupPromociones.Visible = False
            ckSimple = True
        End If

        'DESCUENTOS PARA 2x1
        Dim tb2x1 As DataTable = TablaUnitaria.DefaultView.ToTable(True, New String() {"IDMOTOR_2X1"})
        Dim cont_producto, retornar, posicion2, idmotor_2 As Integer
        Dim found As DataRow()
        Dim found2 As DataRow()
        Dim found3 As DataRow()
        Dim found4 As DataRow()

        ' tb2x1 holds the distinct IDMOTOR_2X1 values over all units, since ToTable was called
        ' with distinct set to True; each value is one pool, and units are only paired with others
        ' from the same pool.
        For Each row As DataRow In tb2x1.Rows
            ' Select returns the table's own rows, so values written to a partner further down are
            ' seen when the outer loop later reaches that row, and the P_2x1 check then skips it
            ' as already paired.
            found = TablaUnitaria.Select("PRO_2x1='OK' AND IDMOTOR_2X1=" & row("IDMOTOR_2X1"))

            For idx As Integer = 0 To found.Length - 1
                Dim promo As DataRow = found(idx)

                'SI EL PRECIO 1 NO TIENE 2X1 CALCULO EL RESTO DE EL PRECIO 1 CON LOS SIGUIENTES PRODUCTOS
                If promo("P_2x1") = 0 Then

                    ' contados counts the anchor unit as the first member of the pair.
                    contados = 1

                    ' Candidates are re-read for each anchor and restricted to P_2X1=0 so units
                    ' already paired are left out; the anchor itself is removed by its secuencia.
                    found2 = TablaUnitaria.Select("PRO_2x1='OK' AND P_2X1=0  AND IDMOTOR_2X1=" & row("IDMOTOR_2X1") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ")")

                    For idx2 As Integer = 0 To found2.Length - 1
                        Dim promo2 As DataRow = found2(idx2)
                        importe = promo("precio_unitario") + promo2("precio_unitario")

                        contados += 1

                        ' Since contados starts at 1 and the first candidate raises it to 2, the
                        ' anchor is always paired with the first candidate returned; with no
                        ' candidate (the pool's last odd unit) nothing is written and P_2x1 stays
                        ' 0.
                        If contados = 2 Then

                            ' The pair is charged the anchor's price, which is the first unit in
                            ' select order and not necessarily the cheaper one. Each unit's price
                            ' is scaled by anchor price / pair total. Example: anchor 100, partner
                            ' 60 gives importe 160, factor 0.625, P_2x1 62.5 and 37.5 (sum 100),
                            ' descuento_2x1 37.5 and 22.5.
                            codigo = promo("precio_unitario")
                            promo("P_2x1") = promo("precio_unitario") * (codigo / importe)
                            ' The percent removed equals (1 - factor) * 100, so every member of a
                            ' bundle gets the same proc_descuento value; 37.5 for both units in
                            ' the example above.
                            promo("proc_descuento_2x1") = ((promo("precio_unitario") - (promo("precio_unitario") * (codigo / importe))) * 100) / promo("precio_unitario")
                            promo("descuento_2x1") = promo("precio_unitario") - (promo("precio_unitario") * (codigo / importe))

                            promo2("P_2x1") = promo2("precio_unitario") * (codigo / importe)
                            promo2("proc_descuento_2x1") = ((promo2("precio_unitario") - (promo2("precio_unitario") * (codigo / importe))) * 100) / promo2("precio_unitario")
                            promo2("descuento_2x1") = promo2("precio_unitario") - (promo2("precio_unitario") * (codigo / importe))

                            ' Reset after the pair is written; the Exit For below ends the
                            ' candidate scan so the anchor receives exactly one partner.
                            contados = 0

                            If ck2x1 = False Then
                                ' Adding this option makes the group visible, which lets the user
                                ' switch from Simple to 2x1.
                                RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("2x1", "2x1"))
                                RadioGroupPromociones.Visible = True
                                ck2x1 = True
                            End If
                            Exit For

                        End If
                    Next

                End If

            Next
        Next

        'DESCUENTOS PARA 3x1
        tb2x1 = TablaUnitaria.DefaultView.ToTable(True, New String() {"IDMOTOR_3X1"})

        ' Same pooling as 2x1, now by IDMOTOR_3X1, looking for groups of three units.
        For Each row As DataRow In tb2x1.Rows
            found = TablaUnitaria.Select("PRO_3x1='OK' AND IDMOTOR_3X1=" & row("IDMOTOR_3X1"))

            For idx As Integer = 0 To found.Length - 1
                Dim promo As DataRow = found(idx)

                'SI EL PRECIO 1 NO TIENE 3X1 CALCULO EL RESTO DE EL PRECIO 1 CON LOS SIGUIENTES PRODUCTOS
                If promo("P_3x1") = 0 Then

                    ' contados2 counts bundle members: 1 for the anchor, 2 after the second unit,
                    ' 3 after the third.
                    contados2 = 1

                    found2 = TablaUnitaria.Select("PRO_3x1='OK' AND P_3X1=0  AND IDMOTOR_3X1=" & row("IDMOTOR_3X1") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ")")

                    For idx2 As Integer = 0 To found2.Length - 1
                        Dim promo2 As DataRow = found2(idx2)

                        contados2 += 1

                        ' found3 excludes both the anchor and the second unit and is restricted to
                        ' P_3X1=0, so the three units are always distinct and not yet bundled.
                        found3 = TablaUnitaria.Select("PRO_3x1='OK' AND P_3X1=0  AND IDMOTOR_3X1=" & row("IDMOTOR_3X1") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ")")

                        For idx3 As Integer = 0 To found3.Length - 1
                            Dim promo3 As DataRow = found3(idx3)
                            importe2 = promo("precio_unitario") + promo2("precio_unitario") + promo3("precio_unitario")

                            contados2 += 1

                            ' The first third candidate brings the count to 3, so the bundle is
                            ' made from the first eligible units in select order, not from a
                            ' price-based choice.
                            If contados2 = 3 Then
                                ' The three units are charged the anchor's price. Example: 90, 60,
                                ' 30 gives importe2 180, factor 0.5, P_3x1 45, 30 and 15 (sum 90),
                                ' 50 percent off each.
                                codigo = promo("precio_unitario")
                                promo("P_3x1") = promo("precio_unitario") * (codigo / importe2)
                                promo("proc_descuento_3x1") = ((promo("precio_unitario") - (promo("precio_unitario") * (codigo / importe2))) * 100) / promo("precio_unitario")
                                promo("descuento_3x1") = promo("precio_unitario") - (promo("precio_unitario") * (codigo / importe2))

                                promo2("P_3x1") = promo2("precio_unitario") * (codigo / importe2)
                                promo2("proc_descuento_3x1") = ((promo2("precio_unitario") - (promo2("precio_unitario") * (codigo / importe2))) * 100) / promo2("precio_unitario")
                                promo2("descuento_3x1") = promo2("precio_unitario") - (promo2("precio_unitario") * (codigo / importe2))

                                promo3("P_3x1") = promo3("precio_unitario") * (codigo / importe2)
                                promo3("proc_descuento_3x1") = ((promo3("precio_unitario") - (promo3("precio_unitario") * (codigo / importe2))) * 100) / promo3("precio_unitario")
                                promo3("descuento_3x1") = promo3("precio_unitario") - (promo3("precio_unitario") * (codigo / importe2))

                                ' Zero is also the signal read after the inner loop, so the break
                                ' climbs to the second-unit loop too and the anchor is not bundled
                                ' twice.
                                contados2 = 0
                                If ck3x1 = False Then
                                    RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("3x1", "3x1"))
                                    RadioGroupPromociones.Visible = True
                                    ck3x1 = True
                                End If
                                Exit For

                            End If
                        Next

                        ' When no third unit exists, contados2 stays nonzero, the loop runs out,
                        ' and the anchor and second unit keep P_3x1 = 0.
                        If contados2 = 0 Then
                            Exit For
                        End If

                    Next

                End If

            Next
        Next

        'DESCUENTOS PARA 4x1
        tb2x1 = TablaUnitaria.DefaultView.ToTable(True, New String() {"IDMOTOR_4X1"})

        ' Pools units by IDMOTOR_4x1 for groups of four; each pass touches only its own P_ column,
        ' so one unit can be bundled under several types at once.
        For Each row As DataRow In tb2x1.Rows
            found = TablaUnitaria.Select("PRO_4x1='OK' AND IDMOTOR_4x1=" & row("IDMOTOR_4x1"))

            For idx As Integer = 0 To found.Length - 1
                Dim promo As DataRow = found(idx)

                'SI EL PRECIO 1 NO TIENE 4X1 CALCULO EL RESTO DE EL PRECIO 1 CON LOS SIGUIENTES PRODUCTOS
                If promo("P_4x1") = 0 Then

                    ' contados3 reaches 4 after the anchor, second, third and fourth unit.
                    contados3 = 1

                    found2 = TablaUnitaria.Select("PRO_4x1='OK' AND P_4x1=0  AND IDMOTOR_4x1=" & row("IDMOTOR_4x1") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ")")

                    For idx2 As Integer = 0 To found2.Length - 1
                        Dim promo2 As DataRow = found2(idx2)

                        contados3 += 1

                        found3 = TablaUnitaria.Select("PRO_4x1='OK' AND P_4x1=0  AND IDMOTOR_4x1=" & row("IDMOTOR_4x1") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ")")

                        For idx3 As Integer = 0 To found3.Length - 1
                            Dim promo3 As DataRow = found3(idx3)
                            contados3 += 1

                            ' found4 excludes the three units already picked, so the fourth unit
                            ' is always a different row.
                            found4 = TablaUnitaria.Select("PRO_4x1='OK' AND P_4x1=0  AND IDMOTOR_4x1=" & row("IDMOTOR_4x1") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ", " & promo3("secuencia") & ")")

                            For idx4 As Integer = 0 To found4.Length - 1
                                Dim promo4 As DataRow = found4(idx4)
                                importe3 = promo("precio_unitario") + promo2("precio_unitario") + promo3("precio_unitario") + promo4("precio_unitario")

                                contados3 += 1

                                ' Reached on the first fourth candidate, so the bundle is the
                                ' first four eligible units of the pool in select order.
                                If contados3 = 4 Then
                                    ' The four units are charged the anchor's price. Example: 80,
                                    ' 40, 40, 40 gives importe3 200, factor 0.4, P_4x1 32, 16, 16,
                                    ' 16 (sum 80), 60 percent off each.
                                    precio_4x1 = promo("precio_unitario")
                                    promo("P_4x1") = promo("precio_unitario") * (precio_4x1 / importe3)
                                    promo("proc_descuento_4x1") = ((promo("precio_unitario") - (promo("precio_unitario") * (precio_4x1 / importe3))) * 100) / promo("precio_unitario")
                                    promo("descuento_4x1") = promo("precio_unitario") - (promo("precio_unitario") * (precio_4x1 / importe3))

                                    promo2("P_4x1") = promo2("precio_unitario") * (precio_4x1 / importe3)
                                    promo2("proc_descuento_4x1") = ((promo2("precio_unitario") - (promo2("precio_unitario") * (precio_4x1 / importe3))) * 100) / promo2("precio_unitario")
                                    promo2("descuento_4x1") = promo2("precio_unitario") - (promo2("precio_unitario") * (precio_4x1 / importe3))

                                    promo3("P_4x1") = promo3("precio_unitario") * (precio_4x1 / importe3)
                                    promo3("proc_descuento_4x1") = ((promo3("precio_unitario") - (promo3("precio_unitario") * (precio_4x1 / importe3))) * 100) / promo3("precio_unitario")
                                    promo3("descuento_4x1") = promo3("precio_unitario") - (promo3("precio_unitario") * (precio_4x1 / importe3))

                                    promo4("P_4x1") = promo4("precio_unitario") * (precio_4x1 / importe3)
                                    promo4("proc_descuento_4x1") = ((promo4("precio_unitario") - (promo4("precio_unitario") * (precio_4x1 / importe3))) * 100) / promo4("precio_unitario")
                                    promo4("descuento_4x1") = promo4("precio_unitario") - (promo4("precio_unitario") * (precio_4x1 / importe3))

                                    ' Zero is read by the checks after the third- and second-unit
                                    ' loops, so the break climbs every level and ends the search
                                    ' for this anchor.
                                    contados3 = 0

                                    If ck4x1 = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("4x1", "4x1"))
                                        RadioGroupPromociones.Visible = True
                                        ck4x1 = True
                                    End If

                                    Exit For

                                End If
                            Next

                            ' Stops the third-unit scan once the bundle is written.
                            If contados3 = 0 Then
                                Exit For
                            End If

                        Next

                        ' Stops the second-unit scan once the bundle is written; with fewer than
                        ' four free units, no bundle forms and P_4x1 stays 0.
                        If contados3 = 0 Then
                            Exit For
                        End If

                    Next

                End If

            Next
        Next

        'DESCUENTOS PARA 3X2
        tb2x1 = TablaUnitaria.DefaultView.ToTable(True, New String() {"IDMOTOR_3X2"})

        ' Pools units by IDMOTOR_3X2 for groups of three where two units are paid.
        For Each row As DataRow In tb2x1.Rows
            found = TablaUnitaria.Select("PRO_3X2='OK' AND IDMOTOR_3X2=" & row("IDMOTOR_3X2"))

            For idx As Integer = 0 To found.Length - 1
                Dim promo As DataRow = found(idx)

                'SI EL PRECIO 1 NO TIENE 3X2 CALCULO EL RESTO DE EL PRECIO 1 CON LOS SIGUIENTES PRODUCTOS
                If promo("P_3X2") = 0 Then

                    ' contados4 follows the same 1, 2, 3 count as the 3x1 pass.
                    contados4 = 1

                    found2 = TablaUnitaria.Select("PRO_3X2='OK' AND P_3X2=0  AND IDMOTOR_3X2=" & row("IDMOTOR_3X2") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ")")

                    For idx2 As Integer = 0 To found2.Length - 1
                        Dim promo2 As DataRow = found2(idx2)

                        contados4 += 1

                        found3 = TablaUnitaria.Select("PRO_3X2='OK' AND P_3X2=0  AND IDMOTOR_3X2=" & row("IDMOTOR_3X2") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ")")

                        For idx3 As Integer = 0 To found3.Length - 1
                            Dim promo3 As DataRow = found3(idx3)
                            importe4 = promo("precio_unitario") + promo2("precio_unitario") + promo3("precio_unitario")

                            contados4 += 1

                            If contados4 = 3 Then
                                ' The charged total is the anchor plus the second unit. Example:
                                ' 100, 50, 50 gives importe4 200, precio3_2x1 150, factor 0.75,
                                ' P_3X2 75, 37.5, 37.5 (sum 150), 25 percent off each.
                                precio3_2x1 = promo("precio_unitario") + promo2("precio_unitario")
                                promo("P_3X2") = promo("precio_unitario") * (precio3_2x1 / importe4)
                                promo("proc_descuento_3X2") = ((promo("precio_unitario") - (promo("precio_unitario") * (precio3_2x1 / importe4))) * 100) / promo("precio_unitario")
                                promo("descuento_3X2") = promo("precio_unitario") - (promo("precio_unitario") * (precio3_2x1 / importe4))

                                promo2("P_3X2") = promo2("precio_unitario") * (precio3_2x1 / importe4)
                                promo2("proc_descuento_3X2") = ((promo2("precio_unitario") - (promo2("precio_unitario") * (precio3_2x1 / importe4))) * 100) / promo2("precio_unitario")
                                promo2("descuento_3X2") = promo2("precio_unitario") - (promo2("precio_unitario") * (precio3_2x1 / importe4))

                                promo3("P_3X2") = promo3("precio_unitario") * (precio3_2x1 / importe4)
                                promo3("proc_descuento_3X2") = ((promo3("precio_unitario") - (promo3("precio_unitario") * (precio3_2x1 / importe4))) * 100) / promo3("precio_unitario")
                                promo3("descuento_3X2") = promo3("precio_unitario") - (promo3("precio_unitario") * (precio3_2x1 / importe4))

                                ' Zero breaks out of the second-unit loop through the check after
                                ' the inner loop.
                                contados4 = 0
                                If ck3x2 = False Then
                                    RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("3x2", "3x2"))
                                    RadioGroupPromociones.Visible = True
                                    ck3x2 = True
                                End If
                                Exit For

                            End If
                        Next

                        ' With no third unit, no bundle forms and P_3X2 stays 0 for the units
                        ' involved.
                        If contados4 = 0 Then
                            Exit For
                        End If

                    Next

                End If

            Next
        Next

        'DESCUENTOS PARA 4X2
        tb2x1 = TablaUnitaria.DefaultView.ToTable(True, New String() {"IDMOTOR_4x2"})

        ' Pools units by IDMOTOR_4x2 for groups of four where two units are paid.
        For Each row As DataRow In tb2x1.Rows
            found = TablaUnitaria.Select("PRO_4x2='OK' AND IDMOTOR_4x2=" & row("IDMOTOR_4x2"))

            For idx As Integer = 0 To found.Length - 1
                Dim promo As DataRow = found(idx)

                'SI EL PRECIO 1 NO TIENE 4X2 CALCULO EL RESTO DE EL PRECIO 1 CON LOS SIGUIENTES PRODUCTOS
                If promo("P_4x2") = 0 Then

                    ' contados5 follows the same 1 to 4 count as the 4x1 pass.
                    contados5 = 1

                    found2 = TablaUnitaria.Select("PRO_4x2='OK' AND P_4x2=0  AND IDMOTOR_4x2=" & row("IDMOTOR_4x2") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ")")

                    For idx2 As Integer = 0 To found2.Length - 1
                        Dim promo2 As DataRow = found2(idx2)

                        contados5 += 1

                        found3 = TablaUnitaria.Select("PRO_4x2='OK' AND P_4x2=0  AND IDMOTOR_4x2=" & row("IDMOTOR_4x2") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ")")

                        For idx3 As Integer = 0 To found3.Length - 1
                            Dim promo3 As DataRow = found3(idx3)

                            contados5 += 1

                            found4 = TablaUnitaria.Select("PRO_4x2='OK' AND P_4x2=0  AND IDMOTOR_4x2=" & row("IDMOTOR_4x2") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ", " & promo3("secuencia") & ")")
                            For idx4 As Integer = 0 To found4.Length - 1
                                Dim promo4 As DataRow = found4(idx4)

                                importe5 = promo("precio_unitario") + promo2("precio_unitario") + promo3("precio_unitario") + promo4("precio_unitario")

                                contados5 += 1

                                ' The first fourth candidate completes the bundle.
                                If contados5 = 4 Then
                                    ' The charged total is the anchor plus the second unit.
                                    ' Example: 60, 40, 50, 50 gives importe5 200, precio4_2x1 100,
                                    ' factor 0.5, P_4x2 30, 20, 25, 25 (sum 100), 50 percent off
                                    ' each.
                                    precio4_2x1 = promo("precio_unitario") + promo2("precio_unitario")
                                    promo("P_4x2") = promo("precio_unitario") * (precio4_2x1 / importe5)
                                    promo("proc_descuento_4x2") = ((promo("precio_unitario") - (promo("precio_unitario") * (precio4_2x1 / importe5))) * 100) / promo("precio_unitario")
                                    promo("descuento_4x2") = promo("precio_unitario") - (promo("precio_unitario") * (precio4_2x1 / importe5))

                                    promo2("P_4x2") = promo2("precio_unitario") * (precio4_2x1 / importe5)
                                    promo2("proc_descuento_4x2") = ((promo2("precio_unitario") - (promo2("precio_unitario") * (precio4_2x1 / importe5))) * 100) / promo2("precio_unitario")
                                    promo2("descuento_4x2") = promo2("precio_unitario") - (promo2("precio_unitario") * (precio4_2x1 / importe5))

                                    promo3("P_4x2") = promo3("precio_unitario") * (precio4_2x1 / importe5)
                                    promo3("proc_descuento_4x2") = ((promo3("precio_unitario") - (promo3("precio_unitario") * (precio4_2x1 / importe5))) * 100) / promo3("precio_unitario")
                                    promo3("descuento_4x2") = promo3("precio_unitario") - (promo3("precio_unitario") * (precio4_2x1 / importe5))

                                    promo4("P_4x2") = promo4("precio_unitario") * (precio4_2x1 / importe5)
                                    promo4("proc_descuento_4x2") = ((promo4("precio_unitario") - (promo4("precio_unitario") * (precio4_2x1 / importe5))) * 100) / promo4("precio_unitario")
                                    promo4("descuento_4x2") = promo4("precio_unitario") - (promo4("precio_unitario") * (precio4_2x1 / importe5))

                                    ' Zero is read after both the third- and second-unit loops so
                                    ' the search for this anchor ends.
                                    contados5 = 0
                                    If ck4x2 = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("4x2", "4x2"))
                                        RadioGroupPromociones.Visible = True
                                        ck4x2 = True
                                    End If
                                    Exit For

                                End If
                            Next

                            ' Stops the third-unit scan once the bundle is written.
                            If contados5 = 0 Then
                                Exit For
                            End If

                        Next

                        ' Stops the second-unit scan; with fewer than four free units P_4x2 stays
                        ' 0.
                        If contados5 = 0 Then
                            Exit For
                        End If

                    Next

                End If
            Next
        Next

        'DESCUENTOS PARA 4X3
        tb2x1 = TablaUnitaria.DefaultView.ToTable(True, New String() {"IDMOTOR_4x3"})

        ' Pools units by IDMOTOR_4x3 for groups of four where three units are paid.
        For Each row As DataRow In tb2x1.Rows
            found = TablaUnitaria.Select("PRO_4x3='OK' AND IDMOTOR_4x3=" & row("IDMOTOR_4x3"))

            For idx As Integer = 0 To found.Length - 1
                Dim promo As DataRow = found(idx)

                'SI EL PRECIO 1 NO TIENE 4X3 CALCULO EL RESTO DE EL PRECIO 1 CON LOS SIGUIENTES PRODUCTOS
                If promo("P_4x3") = 0 Then

                    ' contados6 follows the same 1 to 4 count as the other four-unit passes.
                    contados6 = 1

                    found2 = TablaUnitaria.Select("PRO_4x3='OK' AND P_4x3=0  AND IDMOTOR_4x3=" & row("IDMOTOR_4x3") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ")")

                    For idx2 As Integer = 0 To found2.Length - 1
                        Dim promo2 As DataRow = found2(idx2)

                        contados6 += 1

                        found3 = TablaUnitaria.Select("PRO_4x3='OK' AND P_4x3=0  AND IDMOTOR_4x3=" & row("IDMOTOR_4x3") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ")")

                        For idx3 As Integer = 0 To found3.Length - 1
                            Dim promo3 As DataRow = found3(idx3)

                            contados6 += 1

                            found4 = TablaUnitaria.Select("PRO_4x3='OK' AND P_4x3=0  AND IDMOTOR_4x3=" & row("IDMOTOR_4x3") & " AND SECUENCIA NOT IN (" & promo("secuencia") & ", " & promo2("secuencia") & ", " & promo3("secuencia") & ")")

                            For idx4 As Integer = 0 To found4.Length - 1
                                Dim promo4 As DataRow = found4(idx4)

                                importe6 = promo("precio_unitario") + promo2("precio_unitario") + promo3("precio_unitario") + promo4("precio_unitario")

                                contados6 += 1

                                ' The first fourth candidate completes the bundle.
                                If contados6 = 4 Then
                                    ' The charged total is the first three units in select order.
                                    ' Example: 60, 40, 20, 40 gives importe6 160, precio4_3x1 120,
                                    ' factor 0.75, P_4x3 45, 30, 15, 30 (sum 120), 25 percent off
                                    ' each.
                                    precio4_3x1 = promo("precio_unitario") + promo2("precio_unitario") + promo3("precio_unitario")

                                    promo("P_4x3") = promo("precio_unitario") * (precio4_3x1 / importe6)
                                    promo("proc_descuento_4x3") = ((promo("precio_unitario") - (promo("precio_unitario") * (precio4_3x1 / importe6))) * 100) / promo("precio_unitario")
                                    promo("descuento_4x3") = promo("precio_unitario") - (promo("precio_unitario") * (precio4_3x1 / importe6))

                                    promo2("P_4x3") = promo2("precio_unitario") * (precio4_3x1 / importe6)
                                    promo2("proc_descuento_4x3") = ((promo2("precio_unitario") - (promo2("precio_unitario") * (precio4_3x1 / importe6))) * 100) / promo2("precio_unitario")
                                    promo2("descuento_4x3") = promo2("precio_unitario") - (promo2("precio_unitario") * (precio4_3x1 / importe6))

                                    promo3("P_4x3") = promo3("precio_unitario") * (precio4_3x1 / importe6)
                                    promo3("proc_descuento_4x3") = ((promo3("precio_unitario") - (promo3("precio_unitario") * (precio4_3x1 / importe6))) * 100) / promo3("precio_unitario")
                                    promo3("descuento_4x3") = promo3("precio_unitario") - (promo3("precio_unitario") * (precio4_3x1 / importe6))

                                    promo4("P_4x3") = promo4("precio_unitario") * (precio4_3x1 / importe6)
                                    promo4("proc_descuento_4x3") = ((promo4("precio_unitario") - (promo4("precio_unitario") * (precio4_3x1 / importe6))) * 100) / promo4("precio_unitario")
                                    promo4("descuento_4x3") = promo4("precio_unitario") - (promo4("precio_unitario") * (precio4_3x1 / importe6))

                                    ' Zero is read after both the third- and second-unit loops so
                                    ' the search for this anchor ends.
                                    contados6 = 0

                                    If ck4x3 = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("4x3", "4x3"))
                                        RadioGroupPromociones.Visible = True
                                        ck4x3 = True
                                    End If

                                    Exit For

                                End If
                            Next

                            ' Stops the third-unit scan once the bundle is written.
                            If contados6 = 0 Then
                                Exit For
                            End If

                        Next

                        ' Stops the second-unit scan; with fewer than four free units P_4x3 stays
                        ' 0.
                        If contados6 = 0 Then
                            Exit For
                        End If

                    Next

                End If
            Next
        Next

        ' These run after all six passes, on the same unit rows and the same radio group.
        PromocionesCombos()
        Promociones2doProducto()

        'DESMARCAR PRODUCTOS SELECCIONADOS
        For Each row As DataRow In TablaUnitaria.Rows
            ' Sequence numbers are cleared only after every pass that selects by SECUENCIA in this
            ' method has finished.
            row("secuencia") = ""

            ' Called once per unit with its codigo_producto, so a product sold in several units is
            ' passed several times.
            ActualizarUnitarias(row("codigo_producto"))
        Next

        ' Selects the first option; Simple is the first item this method adds.
        RadioGroupPromociones.SelectedIndex = 0

    End Sub
End Class
