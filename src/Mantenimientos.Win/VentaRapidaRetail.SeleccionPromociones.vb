' Applies the promotion picked in a radio group to the sale lines in a grid, and switches between
' a grouped view and a per-unit promotional view. In the promotional path, the per-unit table
' TablaUnitaria is rewritten in place. Each unit row either takes the chosen promotion's discount
' columns, or is cleared and copied into TablaUnitariaSinPromocion. Those unpromoted copies then
' receive a quantity count and the discounts of their TablaAgrupada row, and are merged with the
' promoted unit rows into TablaTotal, which becomes the grid's source. The form fields Tabla,
' TablaAgrupada, TablaUnitaria, TablaUnitariaSinPromocion and TablaTotal carry data between these
' steps, so the order of their assignments matters.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports TelviZo.BusinessLogic.Support
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports DevExpress.Utils

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on each selection change of the promotion radio group. It either restores the grouped
    ''' table ("Simple") or rebuilds the grid from TablaUnitaria for the chosen promotion. Both
    ''' paths end by rebinding GridControl1 and calling Validar_Panel_Producto(False, 0). Quantity
    ''' editing and the delete button are allowed only in the grouped view.
    ''' </summary>
    Private Sub RadioGroupPromociones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroupPromociones.SelectedIndexChanged
        Dim Promocion As String
        Dim descuento As Decimal = 0
        Dim descuento2 As Decimal = 0
        Dim Cantidad As Integer
        Dim i As Integer
        ' Selection changes made while the group is hidden do nothing, so the grid and its tables
        ' stay as they are.
        If RadioGroupPromociones.Visible = False Then
            Exit Sub
        End If
        ' Each branch is chosen by the selected item's Description text, not its value. Changing
        ' an item's description text therefore changes which path runs.
        If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description = "Simple" Then
            colCantidad.OptionsColumn.AllowEdit = True
            btnEliminar.Enabled = True
            ' Tabla is pointed back at the same TablaAgrupada object rather than a copy, so edits
            ' made in the grouped view also change TablaAgrupada.
            Tabla = TablaAgrupada
            GridControl1.DataSource = Tabla
            GridView2.RefreshData()
            GridView2.BestFitColumns()
            Validar_Panel_Producto(False, 0)
            Exit Sub
        End If


        ' Clone copies only the columns of the current Tabla, without rows. Both work tables
        ' therefore start empty with Tabla's schema on every promotional selection, and rows from
        ' earlier selections do not accumulate.
        TablaUnitariaSinPromocion = Tabla.Clone
        TablaTotal = Tabla.Clone
        ' While a promotion is shown, the grid holds per-unit rows, so quantity editing and row
        ' deletion are switched off. The "Simple" branch turns them back on.
        btnEliminar.Enabled = False
        colCantidad.OptionsColumn.AllowEdit = False

        porc_descuento_editado = -1

        ' Each unit row of TablaUnitaria is changed in place. The cleared or promotional values
        ' stay in TablaUnitaria after this loop and decide which rows reach TablaTotal further
        ' down.
        For Each dRowTotal As DataRow In TablaUnitaria.Rows
            ' The description is read again for every row but does not change inside the loop. A
            ' description that matches none of the cases leaves the row untouched and keeps it out
            ' of TablaUnitariaSinPromocion.
            Promocion = RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description
            Select Case Promocion
                Case "2x1"
                    ' A positive P_2x1 value selects the promoted branch for this row. That branch
                    ' copies the motor id, percentage, amount and label from the _2x1 columns into
                    ' the active discount columns. Each case below repeats this pattern with its
                    ' own suffixed columns.
                    If dRowTotal("P_2x1") > 0 Then

                        dRowTotal("idmotor") = dRowTotal("idmotor_2x1")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_2x1")
                        ' The two percentages are chained: porc_descuento2 applies to the price
                        ' already reduced by porc_descuento1, not to the full price.
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        ' porc_descuento becomes the combined effective percentage. For example,
                        ' precio_unitario 100, porc_descuento1 50 and porc_descuento2 10 give
                        ' descuento 50 and descuento2 5, leaving 45, so porc_descuento = 100 - 45
                        ' = 55 rather than 60.
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_2x1")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_2x1")

                        ' The combined label adds " | " and the second label only when
                        ' glosa_descuento2 is non-empty. For example, labels "A" and "" give "A",
                        ' while "A" and "B" give "A | B".
                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        ' Units that do not qualify lose only the first discount. The columns
                        ' ending in 2 are left as they were, so a second discount and its label
                        ' survive on the row.
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        ' ImportRow runs after the clearing, so the copy in
                        ' TablaUnitariaSinPromocion carries the zeroed first discount and empty
                        ' labels.
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)

                    End If
                Case "3x1"
                    If dRowTotal("P_3x1") > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_3x1")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_3x1")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_3x1")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_3x1")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)

                    End If
                Case "4x1"
                    If dRowTotal("P_4x1") > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_4x1")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_4x1")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_4x1")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_4x1")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "3x2"
                    If dRowTotal("P_3x2") > 0 Then

                        dRowTotal("idmotor") = dRowTotal("idmotor_3x2")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_3x2")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_3x2")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_3x2")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "4x2"
                    If dRowTotal("P_4x2") > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_4x2")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_4x2")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_4x2")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_4x2")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "4x3"
                    If dRowTotal("P_4x3") > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_4x3")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_4x3")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_4x3")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_4x3")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "Combo 1"
                    ' The combo cases guard against DBNull with IIf and treat a null P_2 as 0. The
                    ' fixed-ratio cases above compare their P_ columns directly.
                    If (IIf(IsDBNull(dRowTotal("P_2")), 0, dRowTotal("P_2"))) > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_2")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_2")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_2")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_2")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        ' Unlike the fixed-ratio cases, the combo cases also zero their P_ column
                        ' when the row does not qualify. A null P_2 therefore becomes 0, both on
                        ' the row and in its imported copy.
                        dRowTotal("P_2") = 0
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "Combo 2"
                    If (IIf(IsDBNull(dRowTotal("P_3")), 0, dRowTotal("P_3"))) > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_3")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_3")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_3")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_3")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("P_3") = 0
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "Combo 3"
                    If (IIf(IsDBNull(dRowTotal("P_4")), 0, dRowTotal("P_4"))) > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_4")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_4")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_4")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_4")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("P_4") = 0
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
                Case "Dsc 2do Pro"
                    ' This case selects the promoted branch when the amount column descuento_2DO
                    ' is itself positive, rather than using a P_ column, and copies that same
                    ' amount into descuento1.
                    If dRowTotal("descuento_2DO") > 0 Then
                        dRowTotal("idmotor") = dRowTotal("idmotor_2DO")
                        dRowTotal("porc_descuento1") = dRowTotal("proc_descuento_2DO")
                        descuento = dRowTotal("precio_unitario") * (dRowTotal("porc_descuento1") / 100)
                        descuento2 = (dRowTotal("precio_unitario") - descuento) * (dRowTotal("porc_descuento2") / 100)
                        dRowTotal("porc_descuento") = 100 - (((dRowTotal("precio_unitario") - descuento - descuento2) / dRowTotal("precio_unitario")) * 100)

                        dRowTotal("descuento1") = dRowTotal("descuento_2DO")
                        dRowTotal("glosa_descuento1") = dRowTotal("glosa_descuento_2DO")

                        If dRowTotal("glosa_descuento2") = "" Then
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1")
                        Else
                            dRowTotal("glosa_descuento") = dRowTotal("glosa_descuento1") & " | " & dRowTotal("glosa_descuento2")
                        End If
                    Else
                        dRowTotal("idmotor") = 0
                        dRowTotal("porc_descuento1") = 0
                        dRowTotal("porc_descuento") = 0
                        dRowTotal("descuento1") = 0
                        dRowTotal("glosa_descuento1") = ""
                        dRowTotal("glosa_descuento") = ""
                        TablaUnitariaSinPromocion.ImportRow(dRowTotal)
                    End If
            End Select

            ' ActualizarUnitarias is called once per unit row with its product code, after that
            ' row's columns have been set, whichever branch ran.
            ActualizarUnitarias(dRowTotal("codigo_producto"))
        Next

        ' From here on, Tabla and TablaUnitariaSinPromocion are the same object, so the quantity
        ' and discount updates below land in TablaUnitariaSinPromocion.
        Tabla = TablaUnitariaSinPromocion

        ' Cantidad counts the unpromoted copies of one product at a time. It grows only on a
        ' match, and every match path resets it, so it is 0 whenever a new grouped row starts.
        Cantidad = 0
        i = 0

        ' Walks the grouped lines and pushes each one's count and discounts onto the unpromoted
        ' copies with the same product code.
        For Each dRow As DataRow In TablaAgrupada.Rows
            i = i + 1

            ' For example, if product A has three unit rows and two of them did not qualify, Tabla
            ' holds two rows for A and Cantidad becomes 2.
            For Each fila As DataRow In Tabla.Rows
                'SI HAY MAS DE UN PRODUCTOS CON LA MISMA PROMOCION
                If dRow("codigo_producto") = fila("codigo_producto") Then
                    Cantidad = Cantidad + 1
                End If
            Next

            ' Only the first matching row receives the count and discounts. Exit For stops the
            ' search there, so later rows for the same product keep their cleared values.
            For Each dConsulta As DataRow In Tabla.Rows
                If dRow("codigo_producto") = dConsulta("codigo_producto") Then

                    ' The first copy carries the number of unpromoted units for the product, such
                    ' as 2 in the example above.
                    dConsulta("cantidad") = Cantidad

                    ' The discount columns are overwritten with those of the grouped line,
                    ' replacing the cleared first discount from the loop above with the grouped
                    ' row's discount values.
                    dConsulta("idmotor") = dRow("idmotor")
                    dConsulta("porc_descuento1") = dRow("porc_descuento1")
                    dConsulta("porc_descuento2") = dRow("porc_descuento2")
                    dConsulta("porc_descuento") = dRow("porc_descuento")
                    dConsulta("descuento1") = dRow("descuento1")
                    dConsulta("descuento2") = dRow("descuento2")
                    dConsulta("glosa_descuento1") = dRow("glosa_descuento1")
                    dConsulta("glosa_descuento2") = dRow("glosa_descuento2")
                    dConsulta("glosa_descuento") = dRow("glosa_descuento")

                    ' ModificarDescuento is False only during the Actualizar call for this
                    ' product. It is set to True afterwards regardless of its earlier value.
                    ModificarDescuento = False
                    Actualizar(dConsulta("codigo_producto"))
                    ModificarDescuento = True


                    ' Resetting here, before Exit For, is what lets the next grouped product start
                    ' counting from zero.
                    Cantidad = 0
                    i = 0

                    Exit For
                End If
            Next
        Next

        ' Both names already refer to the same table, so this assignment makes no copy.
        TablaUnitariaSinPromocion = Tabla

        ' Rows come from TablaUnitaria after the loop above. Unqualified units had glosa_descuento
        ' cleared there, so they are excluded, as are promoted rows whose two labels are both
        ' empty.
        For Each dRow As DataRow In TablaUnitaria.Rows
            If dRow("glosa_descuento") <> "" Then
                TablaTotal.ImportRow(dRow)
            End If
        Next

        ' Only the first row per product, the collapsed one, gets in. The later rows with the
        ' same code are not shown in the grid.
        Dim Importados As New System.Collections.Generic.List(Of Object)
        ' Importados holds boxed product codes. List.Contains compares them with Equals, so equal
        ' codes of the same type count as duplicates.
        For Each dRow As DataRow In TablaUnitariaSinPromocion.Rows
            If Not Importados.Contains(dRow("codigo_producto")) Then
                Importados.Add(dRow("codigo_producto"))
                TablaTotal.ImportRow(dRow)
            End If
        Next
        ' The merged promoted and unpromoted rows are ordered by unit price from highest to lowest
        ' through SortedDataTable, and TablaTotal is replaced with its result.
        TablaTotal = SortedDataTable(TablaTotal, "precio_unitario DESC")
        ' Tabla now refers to TablaTotal. The next promotional selection clones its schema at the
        ' start of this handler, and a "Simple" selection replaces it with TablaAgrupada.
        Tabla = TablaTotal
        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        ' Both branches end with this same call, so the product panel is reset the same way
        ' whichever view is shown.
        Validar_Panel_Producto(False, 0)
    End Sub

End Class
