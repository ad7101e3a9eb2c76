' Splits each sale line of Tabla into single-unit rows in TablaUnitaria, then groups eligible
' units into "buy M, pay N" promotions (2x1, 3x1, 4x1, 3x2, 4x2, 4x3). Each promotion is a
' separate pass with its own marker column (P_2X1, P_3X1, …), so a unit grouped in one pass can
' still join a group in another. Inside a group the charged price is spread over the member units
' in proportion to their prices, and each one gets a paid amount, a discount amount and a discount
' percentage. RadioGroupPromociones gets one item per promotion that formed at least one group.
' Other promotion routines run after that, and then ActualizarUnitarias is called once for each
' unit row.
Imports DevExpress.XtraEditors.Repository
Imports System.Runtime.InteropServices
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports System.Net.Mail
Imports DevExpress.XtraBars
Imports SPM.Pos.ValueObjects
Imports SPM.Pos.BusinessLogic
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports SPM.Pos.Access
Imports DevExpress.XtraTab
Imports TelviZo.EstructurasComunes
Imports System.Data.Common
Imports Reportes.Win
Imports SPM.Pos.Entidades
Imports SPM
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization
Imports SPM.Contabilidad


Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' TablaUnitaria is cloned from Tabla, so it has Tabla's columns but none of its rows. This
    ''' method rebuilds it from scratch on every call.
    ''' </summary>
    Sub PromocionesMxN()
        'Promociones 2x1,3x1,4x1,3x2,4x2,4x3,2da unidad
        TablaUnitaria = Tabla.Clone
        ' A P_ column of zero is how every pass below tells that a unit is not yet in a group.
        ' These columns are therefore reset on Tabla itself before copying, and the copies start
        ' out unassigned.
        For Each row As DataRow In Tabla.Rows
            row("P_2X1") = 0
            row("P_3X1") = 0
            row("P_4X1") = 0
            row("P_3X2") = 0
            row("P_4X2") = 0
            row("P_4X3") = 0
        Next
        ' ImportRow copies a whole row, so a line with cantidad 3 becomes three identical rows in
        ' TablaUnitaria. When cantidad is 0 the loop runs no times and the line adds no units.
        For Each row As DataRow In Tabla.Rows
            For x = 1 To row("cantidad")
                TablaUnitaria.ImportRow(row)
            Next
        Next
        ' Each copy is normalised to a single unit with no line discount and no gift quantity, and
        ' gets a running secuencia of 1, 2, 3… across all units. The passes below exclude units
        ' already chosen for a group by this number, so the values must be unique.
        Dim cont As Integer = 0
        For Each m As DataRow In TablaUnitaria.Rows
            m("cantidad") = 1
            m("porc_descuento") = 0.0
            cont += 1
            m("secuencia") = cont
            m("cantidad_regalo") = 0
        Next
        ' The radio items are rebuilt on every call. GroupContSimple starts False as a local, so
        ' "Simple" is always added first and the group stays hidden unless some promotion turns it
        ' visible.
        RadioGroupPromociones.Properties.Items.Clear()
        ' Each cont counter counts the units gathered so far for the group being built in its
        ' pass. A counter is set to 0 once a group is completed, and the enclosing loops use that
        ' 0 to stop looking for more members.
        Dim cont2X1, cont3X1, cont4X1, cont3X2, cont4X2, cont4X3 As Integer
        ' Each GroupCont flag makes sure its promotion's radio item is added only once, however
        ' many groups of that type are formed.
        Dim GroupContSimple, GroupCont2x1, GroupCont3x1, GroupCont4x1, GroupCont3x2, GroupCont4x2, GroupCont4x3 As Boolean
        If GroupContSimple = False Then
            RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Simple", "Simple"))
            RadioGroupPromociones.Visible = False
            GroupContSimple = True
        End If
        ' Distinct promotion ids (IDMOTOR_2X1) present among the units; groups are only formed
        ' among units that share the same id.
        Dim Tabla2x1 As DataTable = TablaUnitaria.DefaultView.ToTable(True, "IDMOTOR_2X1")
        For Each m As DataRow In Tabla2x1.Rows
            ' The id is concatenated into the filter as a bare literal, so the expression compares
            ' it as a number. This array is taken once per id, which is why each row is re-checked
            ' for P_2x1 = 0 before it starts a group.
            Dim filasModificadas As DataRow() = TablaUnitaria.Select("PRO_2x1='OK' AND IDMOTOR_2X1=" & m("IDMOTOR_2X1"))
            Dim SumaPrecios2x1, PrecioCombo2x1 As Decimal
            For Each r As DataRow In filasModificadas
                ' Mixed-case column names such as P_2x1 and P_2X1 resolve to the same column,
                ' because DataTable lookups ignore case when no other column differs only by case.
                ' A row with a non-zero value here was already paired as a partner earlier in this
                ' loop.
                If r("P_2x1") = 0 Then
                    cont2X1 = 1
                    ' Partner candidates are re-queried here so that they reflect pairs marked so
                    ' far: same id, still unpaired, and not the starting unit itself, excluded by
                    ' its secuencia.
                    For Each rr As DataRow In TablaUnitaria.Select("PRO_2x1='OK' AND P_2X1=0  AND IDMOTOR_2X1=" & m("IDMOTOR_2X1") & " AND SECUENCIA NOT IN (" & r("secuencia") & ")")
                        SumaPrecios2x1 = r("precio_unitario") + rr("precio_unitario")
                        cont2X1 = cont2X1 + 1
                        ' cont2X1 starts at 1 and the first candidate raises it to 2, so the
                        ' starting unit always pairs with the first unpaired candidate returned. A
                        ' unit with no candidate left keeps P_2x1 = 0.
                        If cont2X1 = 2 Then
                            ' The price charged for the pair is the price of the unit that started
                            ' it. The ratio combo/sum then scales both units so that their paid
                            ' amounts add up to that price. Example: prices 10 and 6 give sum 16
                            ' and ratio 0.625, so P_2x1 is 6.25 and 3.75, descuento_2x1 is 3.75
                            ' and 2.25, and both get proc_descuento_2x1 = 37.5.
                            PrecioCombo2x1 = r("precio_unitario")
                            r("P_2x1") = r("precio_unitario") * (PrecioCombo2x1 / SumaPrecios2x1)
                            ' The percentage works out to (1 − combo/sum) × 100. It is therefore
                            ' the same for every unit of a group; only the amounts differ with
                            ' price.
                            r("proc_descuento_2x1") = ((r("precio_unitario") - (r("precio_unitario") * (PrecioCombo2x1 / SumaPrecios2x1))) * 100) / r("precio_unitario")
                            r("descuento_2x1") = r("precio_unitario") - (r("precio_unitario") * (PrecioCombo2x1 / SumaPrecios2x1))
                            rr("P_2x1") = rr("precio_unitario") * (PrecioCombo2x1 / SumaPrecios2x1)
                            rr("proc_descuento_2x1") = ((rr("precio_unitario") - (rr("precio_unitario") * (PrecioCombo2x1 / SumaPrecios2x1))) * 100) / rr("precio_unitario")
                            rr("descuento_2x1") = rr("precio_unitario") - (rr("precio_unitario") * (PrecioCombo2x1 / SumaPrecios2x1))
                            cont2X1 = 0
                            If GroupCont2x1 = False Then
                                RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("2x1", "2x1"))
                                RadioGroupPromociones.Visible = True
                                GroupCont2x1 = True
                            End If
                            ' The pair is complete, so the search for a partner stops. The
                            ' starting unit now has a non-zero P_2x1 and will not start another
                            ' pair.
                            Exit For
                        End If
                    Next
                    Liberar()
                End If
            Next
            Liberar()
        Next

        'Promocion 3x1
        Dim Tabla3x1 As DataTable = TablaUnitaria.DefaultView.ToTable(True, "IDMOTOR_3X1")
        ' The 3x1 pass works like 2x1 but nests one level deeper. A second member is picked from
        ' the unassigned units, then a third from those that are neither the start nor the second.
        For Each m As DataRow In Tabla3x1.Rows
            Dim filasModificadas3 As DataRow() = TablaUnitaria.Select("PRO_3x1='OK' AND IDMOTOR_3X1=" & m("IDMOTOR_3X1"))
            Dim SumaPrecios3x1, PrecioCombo3x1 As Decimal
            For Each r3 As DataRow In filasModificadas3
                If r3("P_3x1") = 0 Then
                    cont3X1 = 1
                    ' Entering this loop brings cont3X1 to 2 for the chosen second member. The
                    ' next level's first match brings it to 3 and completes the group.
                    For Each r3Condition As DataRow In TablaUnitaria.Select("PRO_3x1='OK' AND P_3X1=0  AND IDMOTOR_3X1=" & m("IDMOTOR_3X1") & " AND SECUENCIA NOT IN (" & r3("secuencia") & ")")
                        cont3X1 = cont3X1 + 1
                        ' This query excludes both members chosen so far by secuencia, so no unit
                        ' can appear twice in one group.
                        For Each r3Condition2 As DataRow In TablaUnitaria.Select("PRO_3x1='OK' AND P_3X1=0  AND IDMOTOR_3X1=" & m("IDMOTOR_3X1") & " AND SECUENCIA NOT IN (" & r3("secuencia") & ", " & r3Condition("secuencia") & ")")
                            SumaPrecios3x1 = r3("precio_unitario") + r3Condition("precio_unitario") + r3Condition2("precio_unitario")
                            cont3X1 = cont3X1 + 1
                            ' With three or more unassigned units sharing the id, the first third
                            ' candidate always reaches 3. If fewer remain, no group forms and the
                            ' start keeps P_3x1 = 0.
                            If cont3X1 = 3 Then
                                ' For 3x1 only the starting unit's price is charged. Example:
                                ' prices 10, 8 and 6 give sum 24 and ratio 10/24, so the paid
                                ' amounts are about 4.17, 3.33 and 2.50, together 10, with about
                                ' 58.33 % off each.
                                PrecioCombo3x1 = r3("precio_unitario")
                                r3("P_3x1") = r3("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1)
                                r3("proc_descuento_3x1") = ((r3("precio_unitario") - (r3("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1))) * 100) / r3("precio_unitario")
                                r3("descuento_3x1") = r3("precio_unitario") - (r3("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1))
                                r3Condition("P_3x1") = r3Condition("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1)
                                r3Condition("proc_descuento_3x1") = ((r3Condition("precio_unitario") - (r3Condition("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1))) * 100) / r3Condition("precio_unitario")
                                r3Condition("descuento_3x1") = r3Condition("precio_unitario") - (r3Condition("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1))
                                r3Condition2("P_3x1") = r3Condition2("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1)
                                r3Condition2("proc_descuento_3x1") = ((r3Condition2("precio_unitario") - (r3Condition2("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1))) * 100) / r3Condition2("precio_unitario")
                                r3Condition2("descuento_3x1") = r3Condition2("precio_unitario") - (r3Condition2("precio_unitario") * (PrecioCombo3x1 / SumaPrecios3x1))
                                cont3X1 = 0
                                If GroupCont3x1 = False Then
                                    RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("3x1", "3x1"))
                                    RadioGroupPromociones.Visible = True
                                    GroupCont3x1 = True
                                End If
                                Exit For
                            Else
                                Liberar()
                            End If
                        Next
                        ' A counter of 0 means the inner loop just completed a group, so the
                        ' search for further second members for this start ends as well.
                        If cont3X1 = 0 Then Exit For
                    Next
                    Liberar()
                End If
            Next
            Liberar()
        Next

        'Promocion 4x1
        Dim Tabla4x1 As DataTable = TablaUnitaria.DefaultView.ToTable(True, "IDMOTOR_4X1")
        ' The 4x1 pass adds a third nesting level so that four distinct unassigned units sharing
        ' IDMOTOR_4x1 are gathered. Only the starting unit's price is charged for all four.
        For Each m As DataRow In Tabla4x1.Rows
            Dim filasModificadas4x1 As DataRow() = TablaUnitaria.Select("PRO_4x1='OK' AND IDMOTOR_4x1=" & m("IDMOTOR_4x1"))
            Dim SumaPrecios4x1, PrecioCombo4x1 As Decimal
            For Each r4x1 As DataRow In filasModificadas4x1
                If r4x1("P_4x1") = 0 Then
                    cont4X1 = 1
                    For Each r4x1Condition1 As DataRow In TablaUnitaria.Select("PRO_4x1='OK' AND P_4x1=0  AND IDMOTOR_4x1=" & m("IDMOTOR_4x1") & " AND SECUENCIA NOT IN (" & r4x1("secuencia") & ")")
                        cont4X1 = cont4X1 + 1
                        For Each r4x1Condition2 As DataRow In TablaUnitaria.Select("PRO_4x1='OK' AND P_4x1=0  AND IDMOTOR_4x1=" & m("IDMOTOR_4x1") & " AND SECUENCIA NOT IN (" & r4x1("secuencia") & ", " & r4x1Condition1("secuencia") & ")")
                            cont4X1 = cont4X1 + 1
                            ' The fourth member must differ from the three already chosen. Its
                            ' query lists all three secuencia values, and the deepest match raises
                            ' cont4X1 to 4.
                            For Each r4x1Condition3 As DataRow In TablaUnitaria.Select("PRO_4x1='OK' AND P_4x1=0  AND IDMOTOR_4x1=" & m("IDMOTOR_4x1") & " AND SECUENCIA NOT IN (" & r4x1("secuencia") & ", " & r4x1Condition1("secuencia") & ", " & r4x1Condition2("secuencia") & ")")
                                SumaPrecios4x1 = r4x1("precio_unitario") + r4x1Condition1("precio_unitario") + r4x1Condition2("precio_unitario") + r4x1Condition3("precio_unitario")
                                cont4X1 = cont4X1 + 1
                                If cont4X1 = 4 Then
                                    ' Example: prices 10, 10, 5 and 5 give sum 30 and ratio 1/3.
                                    ' The paid amounts are about 3.33, 3.33, 1.67 and 1.67,
                                    ' totalling 10, with about 66.67 % off each.
                                    PrecioCombo4x1 = r4x1("precio_unitario")
                                    r4x1("P_4x1") = r4x1("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1)
                                    r4x1("proc_descuento_4x1") = ((r4x1("precio_unitario") - (r4x1("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))) * 100) / r4x1("precio_unitario")
                                    r4x1("descuento_4x1") = r4x1("precio_unitario") - (r4x1("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))
                                    r4x1Condition1("P_4x1") = r4x1Condition1("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1)
                                    r4x1Condition1("proc_descuento_4x1") = ((r4x1Condition1("precio_unitario") - (r4x1Condition1("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))) * 100) / r4x1Condition1("precio_unitario")
                                    r4x1Condition1("descuento_4x1") = r4x1Condition1("precio_unitario") - (r4x1Condition1("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))
                                    r4x1Condition2("P_4x1") = r4x1Condition2("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1)
                                    r4x1Condition2("proc_descuento_4x1") = ((r4x1Condition2("precio_unitario") - (r4x1Condition2("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))) * 100) / r4x1Condition2("precio_unitario")
                                    r4x1Condition2("descuento_4x1") = r4x1Condition2("precio_unitario") - (r4x1Condition2("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))
                                    r4x1Condition3("P_4x1") = r4x1Condition3("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1)
                                    r4x1Condition3("proc_descuento_4x1") = ((r4x1Condition3("precio_unitario") - (r4x1Condition3("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))) * 100) / r4x1Condition3("precio_unitario")
                                    r4x1Condition3("descuento_4x1") = r4x1Condition3("precio_unitario") - (r4x1Condition3("precio_unitario") * (PrecioCombo4x1 / SumaPrecios4x1))
                                    cont4X1 = 0
                                    If GroupCont4x1 = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("4x1", "4x1"))
                                        RadioGroupPromociones.Visible = True
                                        GroupCont4x1 = True
                                    End If
                                    Exit For
                                Else
                                    Liberar()
                                End If
                            Next
                            ' Once the group is complete the counter is 0, and each enclosing loop
                            ' checks for this to stop looking for more members for this start.
                            If cont4X1 = 0 Then Exit For
                            Liberar()
                        Next
                        If cont4X1 = 0 Then Exit For
                    Next
                    Liberar()
                End If
            Next
            Liberar()
        Next

        'Promocion 3x2
        Dim Tabla3x2 As DataTable = TablaUnitaria.DefaultView.ToTable(True, "IDMOTOR_3X2")
        ' The 3x2 pass gathers three units the same way as 3x1. The charged price, however, is the
        ' sum of the first two chosen units rather than the first alone.
        For Each m As DataRow In Tabla3x2.Rows
            Dim filasModificadas3x2 As DataRow() = TablaUnitaria.Select("PRO_3X2='OK' AND IDMOTOR_3X2=" & m("IDMOTOR_3X2"))
            Dim SumaPrecios3x2, PrecioCombo3x2 As Decimal
            For Each r3x2 As DataRow In filasModificadas3x2
                If r3x2("P_3X2") = 0 Then
                    cont3X2 = 1
                    For Each r3x2Condition1 As DataRow In TablaUnitaria.Select("PRO_3X2='OK' AND P_3X2=0  AND IDMOTOR_3X2=" & m("IDMOTOR_3X2") & " AND SECUENCIA NOT IN (" & r3x2("secuencia") & ")")
                        cont3X2 = cont3X2 + 1
                        For Each r3x2Condition2 As DataRow In TablaUnitaria.Select("PRO_3X2='OK' AND P_3X2=0  AND IDMOTOR_3X2=" & m("IDMOTOR_3X2") & " AND SECUENCIA NOT IN (" & r3x2("secuencia") & ", " & r3x2Condition1("secuencia") & ")")
                            SumaPrecios3x2 = r3x2("precio_unitario") + r3x2Condition1("precio_unitario") + r3x2Condition2("precio_unitario")
                            cont3X2 = cont3X2 + 1
                            If cont3X2 = 3 Then
                                ' Example: prices 10, 8 and 6 give combo 18, sum 24 and ratio
                                ' 0.75. The paid amounts are 7.5, 6 and 4.5, and each unit gets 25
                                ' % off. Which two prices are charged depends on the order in
                                ' which Select returns the candidates.
                                PrecioCombo3x2 = r3x2("precio_unitario") + r3x2Condition1("precio_unitario")
                                r3x2("P_3X2") = r3x2("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2)
                                r3x2("proc_descuento_3X2") = ((r3x2("precio_unitario") - (r3x2("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2))) * 100) / r3x2("precio_unitario")
                                r3x2("descuento_3X2") = r3x2("precio_unitario") - (r3x2("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2))
                                r3x2Condition1("P_3X2") = r3x2Condition1("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2)
                                r3x2Condition1("proc_descuento_3X2") = ((r3x2Condition1("precio_unitario") - (r3x2Condition1("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2))) * 100) / r3x2Condition1("precio_unitario")
                                r3x2Condition1("descuento_3X2") = r3x2Condition1("precio_unitario") - (r3x2Condition1("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2))
                                r3x2Condition2("P_3X2") = r3x2Condition2("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2)
                                r3x2Condition2("proc_descuento_3X2") = ((r3x2Condition2("precio_unitario") - (r3x2Condition2("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2))) * 100) / r3x2Condition2("precio_unitario")
                                r3x2Condition2("descuento_3X2") = r3x2Condition2("precio_unitario") - (r3x2Condition2("precio_unitario") * (PrecioCombo3x2 / SumaPrecios3x2))
                                cont3X2 = 0
                                If GroupCont3x2 = False Then
                                    RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("3x2", "3x2"))
                                    RadioGroupPromociones.Visible = True
                                    GroupCont3x2 = True
                                End If
                                Exit For
                            Else
                                Liberar()
                            End If
                        Next
                        If cont3X2 = 0 Then Exit For
                    Next
                    Liberar()
                End If
            Next
            Liberar()
        Next

        'Promocion 4x2
        Dim Tabla4x2 As DataTable = TablaUnitaria.DefaultView.ToTable(True, "IDMOTOR_4x2")
        ' The 4x2 pass gathers four units like 4x1 and charges the prices of the first two chosen.
        For Each m As DataRow In Tabla4x2.Rows
            Dim filasModificadas4x2 As DataRow() = TablaUnitaria.Select("PRO_4x2='OK' AND IDMOTOR_4x2=" & m("IDMOTOR_4x2"))
            Dim SumaPrecios4x2, PrecioCombo4x2 As Decimal
            For Each r4x2 As DataRow In filasModificadas4x2
                If r4x2("P_4x2") = 0 Then
                    cont4X2 = 1
                    For Each r4x2Condition1 As DataRow In TablaUnitaria.Select("PRO_4x2='OK' AND P_4x2=0  AND IDMOTOR_4x2=" & m("IDMOTOR_4x2") & " AND SECUENCIA NOT IN (" & r4x2("secuencia") & ")")
                        cont4X2 = cont4X2 + 1
                        For Each r4x2Condition2 As DataRow In TablaUnitaria.Select("PRO_4x2='OK' AND P_4x2=0  AND IDMOTOR_4x2=" & m("IDMOTOR_4x2") & " AND SECUENCIA NOT IN (" & r4x2("secuencia") & ", " & r4x2Condition1("secuencia") & ")")
                            cont4X2 = cont4X2 + 1
                            For Each r4x2Condition3 As DataRow In TablaUnitaria.Select("PRO_4x2='OK' AND P_4x2=0  AND IDMOTOR_4x2=" & m("IDMOTOR_4x2") & " AND SECUENCIA NOT IN (" & r4x2("secuencia") & ", " & r4x2Condition1("secuencia") & ", " & r4x2Condition2("secuencia") & ")")
                                SumaPrecios4x2 = r4x2("precio_unitario") + r4x2Condition1("precio_unitario") + r4x2Condition2("precio_unitario") + r4x2Condition3("precio_unitario")
                                cont4X2 = cont4X2 + 1
                                If cont4X2 = 4 Then
                                    ' Example: prices 10, 8, 6 and 6 give combo 18, sum 30 and
                                    ' ratio 0.6. The paid amounts are 6, 4.8, 3.6 and 3.6,
                                    ' totalling 18, with 40 % off each.
                                    PrecioCombo4x2 = r4x2("precio_unitario") + r4x2Condition1("precio_unitario")
                                    r4x2("P_4x2") = r4x2("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2)
                                    r4x2("proc_descuento_4x2") = ((r4x2("precio_unitario") - (r4x2("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))) * 100) / r4x2("precio_unitario")
                                    r4x2("descuento_4x2") = r4x2("precio_unitario") - (r4x2("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))
                                    r4x2Condition1("P_4x2") = r4x2Condition1("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2)
                                    r4x2Condition1("proc_descuento_4x2") = ((r4x2Condition1("precio_unitario") - (r4x2Condition1("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))) * 100) / r4x2Condition1("precio_unitario")
                                    r4x2Condition1("descuento_4x2") = r4x2Condition1("precio_unitario") - (r4x2Condition1("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))
                                    r4x2Condition2("P_4x2") = r4x2Condition2("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2)
                                    r4x2Condition2("proc_descuento_4x2") = ((r4x2Condition2("precio_unitario") - (r4x2Condition2("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))) * 100) / r4x2Condition2("precio_unitario")
                                    r4x2Condition2("descuento_4x2") = r4x2Condition2("precio_unitario") - (r4x2Condition2("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))
                                    r4x2Condition3("P_4x2") = r4x2Condition3("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2)
                                    r4x2Condition3("proc_descuento_4x2") = ((r4x2Condition3("precio_unitario") - (r4x2Condition3("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))) * 100) / r4x2Condition3("precio_unitario")
                                    r4x2Condition3("descuento_4x2") = r4x2Condition3("precio_unitario") - (r4x2Condition3("precio_unitario") * (PrecioCombo4x2 / SumaPrecios4x2))
                                    cont4X2 = 0
                                    If GroupCont4x2 = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("4x2", "4x2"))
                                        RadioGroupPromociones.Visible = True
                                        GroupCont4x2 = True
                                    End If
                                    Exit For
                                Else
                                    Liberar()
                                End If
                            Next
                            If cont4X2 = 0 Then Exit For
                            Liberar()
                        Next
                        If cont4X2 = 0 Then Exit For
                    Next
                    Liberar()
                End If
            Next
            Liberar()
        Next

        'Promocion 4x3
        Dim Tabla4x3 As DataTable = TablaUnitaria.DefaultView.ToTable(True, "IDMOTOR_4x3")
        ' The 4x3 pass gathers four units like 4x1 and charges the prices of the first three
        ' chosen.
        For Each m As DataRow In Tabla4x3.Rows
            Dim filasModificadas4x3 As DataRow() = TablaUnitaria.Select("PRO_4x3='OK' AND IDMOTOR_4x3=" & m("IDMOTOR_4x3"))
            Dim SumaPrecios4x3, PrecioCombo4x3 As Decimal
            For Each r4x3 As DataRow In filasModificadas4x3
                If r4x3("P_4x3") = 0 Then
                    cont4X3 = 1
                    For Each r4x3Condition1 As DataRow In TablaUnitaria.Select("PRO_4x3='OK' AND P_4x3=0  AND IDMOTOR_4x3=" & m("IDMOTOR_4x3") & " AND SECUENCIA NOT IN (" & r4x3("secuencia") & ")")
                        cont4X3 = cont4X3 + 1
                        For Each r4x3Condition2 As DataRow In TablaUnitaria.Select("PRO_4x3='OK' AND P_4x3=0  AND IDMOTOR_4x3=" & m("IDMOTOR_4x3") & " AND SECUENCIA NOT IN (" & r4x3("secuencia") & ", " & r4x3Condition1("secuencia") & ")")
                            cont4X3 = cont4X3 + 1
                            For Each r4x3Condition3 As DataRow In TablaUnitaria.Select("PRO_4x3='OK' AND P_4x3=0  AND IDMOTOR_4x3=" & m("IDMOTOR_4x3") & " AND SECUENCIA NOT IN (" & r4x3("secuencia") & ", " & r4x3Condition1("secuencia") & ", " & r4x3Condition2("secuencia") & ")")
                                SumaPrecios4x3 = r4x3("precio_unitario") + r4x3Condition1("precio_unitario") + r4x3Condition2("precio_unitario") + r4x3Condition3("precio_unitario")
                                cont4X3 = cont4X3 + 1
                                If cont4X3 = 4 Then
                                    ' Example: four units at 5 give combo 15, sum 20 and ratio
                                    ' 0.75. Each pays 3.75 with 25 % off, and the four together
                                    ' pay 15.
                                    PrecioCombo4x3 = r4x3("precio_unitario") + r4x3Condition1("precio_unitario") + r4x3Condition2("precio_unitario")
                                    r4x3("P_4x3") = r4x3("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3)
                                    r4x3("proc_descuento_4x3") = ((r4x3("precio_unitario") - (r4x3("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))) * 100) / r4x3("precio_unitario")
                                    r4x3("descuento_4x3") = r4x3("precio_unitario") - (r4x3("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))
                                    r4x3Condition1("P_4x3") = r4x3Condition1("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3)
                                    r4x3Condition1("proc_descuento_4x3") = ((r4x3Condition1("precio_unitario") - (r4x3Condition1("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))) * 100) / r4x3Condition1("precio_unitario")
                                    r4x3Condition1("descuento_4x3") = r4x3Condition1("precio_unitario") - (r4x3Condition1("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))
                                    r4x3Condition2("P_4x3") = r4x3Condition2("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3)
                                    r4x3Condition2("proc_descuento_4x3") = ((r4x3Condition2("precio_unitario") - (r4x3Condition2("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))) * 100) / r4x3Condition2("precio_unitario")
                                    r4x3Condition2("descuento_4x3") = r4x3Condition2("precio_unitario") - (r4x3Condition2("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))
                                    r4x3Condition3("P_4x3") = r4x3Condition3("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3)
                                    r4x3Condition3("proc_descuento_4x3") = ((r4x3Condition3("precio_unitario") - (r4x3Condition3("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))) * 100) / r4x3Condition3("precio_unitario")
                                    r4x3Condition3("descuento_4x3") = r4x3Condition3("precio_unitario") - (r4x3Condition3("precio_unitario") * (PrecioCombo4x3 / SumaPrecios4x3))
                                    cont4X3 = 0
                                    If GroupCont4x3 = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("4x3", "4x3"))
                                        RadioGroupPromociones.Visible = True
                                        GroupCont4x3 = True
                                    End If
                                    Exit For
                                Else
                                    Liberar()
                                End If
                            Next
                            If cont4X3 = 0 Then Exit For
                            Liberar()
                        Next
                        If cont4X3 = 0 Then Exit For
                    Next
                    Liberar()
                End If
            Next
            Liberar()
        Next

        ' These routines run only after every M-for-N pass has written its P_ columns, and while
        ' secuencia still holds the running unit numbers.
        PromocionesCombos()
        Promociones2doProducto()
        PromocionesXGrupo()
        ' secuencia is blanked only here, after all promotion routines have run.
        ' ActualizarUnitarias is then called once per unit row, so a product sold with cantidad 3
        ' is passed three times.
        For Each r As DataRow In TablaUnitaria.Rows
            r("secuencia") = ""
            ActualizarUnitarias(r("codigo_producto"))
        Next
        ' Index 0 is "Simple", because it is always the first item added after the list is
        ' cleared.
        RadioGroupPromociones.SelectedIndex = 0
        Liberar()
    End Sub

End Class
