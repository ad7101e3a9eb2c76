' Handles the promotion selector on the quick-sale form and rebuilds the sale grid from it:
' "Simple" rebinds the grid to the grouped per-product table, and any other choice recomputes
' discounts over the per-unit table. Each unit row that qualifies for the chosen promotion takes
' that promotion's engine id, first-level percentage and label, and is combined with its existing
' second-level discount. Non-qualifying units are cleared, copied into a side table and collapsed
' back to one row per product, taking their quantity and discounts from the grouped table.
' Promoted units and the collapsed rows are then merged, ordered by unit price descending and
' bound to GridControl1. The method reads and replaces the shared fields Tabla, TablaAgrupada,
' TablaUnitaria, TablaUnitariaSinPromocion and TablaTotal.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.LookAndFeel
Imports System.Drawing.Drawing2D
Imports DevExpress.Data.Filtering
Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Evento de Prueba Promociones"

    ''' <summary>
    ''' Runs on every selection change of RadioGroupPromociones and chooses the branch by the
    ''' selected item's Description text, so these string literals must match the radio group's item
    ''' descriptions exactly.
    ''' </summary>
    Private Sub RadioGroupPromociones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroupPromociones.SelectedIndexChanged
        ' Selection changes that happen while the group is hidden are ignored, so setting its
        ' index in code while it is not visible does not rebuild the grid.
        If Not RadioGroupPromociones.Visible Then
            Exit Sub
        End If
        ' valor and valor2 are reused for every unit row; each qualifying case overwrites both
        ' before reading them, so nothing carries over from one row to the next.
        Dim valor As Decimal = 0
        Dim valor2 As Decimal = 0
        ' cantidades counts the unit rows of one product during regrouping. cantidadesT is
        ' incremented and reset but never read.
        Dim cantidades As Integer = 0
        Dim cantidadesT As Integer = 0
        ' The "Simple" branch makes no recalculation; it only restores the grouped table and
        ' re-enables quantity editing and deletion.
        If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description = "Simple" Then
            colCantidad.OptionsColumn.AllowEdit = True
            btnEliminar.Enabled = True
            ' Tabla and TablaAgrupada now refer to the same DataTable, so edits made through the
            ' grid in simple mode change TablaAgrupada directly.
            Tabla = TablaAgrupada
            GridControl1.DataSource = Tabla
            GridView2.RefreshData()
            GridView2.BestFitColumns()
            Validar_Panel_Producto(False, 0)
        Else
            ' DataTable.Clone copies columns but no rows, so both tables start empty on every
            ' promotion choice and are rebuilt from scratch; their columns come from whatever
            ' Tabla holds at this moment.
            TablaUnitariaSinPromocion = Tabla.Clone
            TablaTotal = Tabla.Clone
            ' In promotion mode the grid shows per-unit and regrouped rows whose quantities come
            ' from this method, so deleting rows and editing quantity are blocked until "Simple"
            ' is chosen again.
            btnEliminar.Enabled = False
            colCantidad.OptionsColumn.AllowEdit = False
            ' Reset to -1 each time any promotion is chosen, before the rows are recalculated.
            porc_descuento_editado = -1
            ' TablaUnitaria rows are modified in place, so each promotion choice overwrites the
            ' discount fields set by the previous one.
            For Each _Filas As DataRow In TablaUnitaria.Rows
                ' A description that matches no Case leaves the row's fields as they were and does
                ' not copy it into TablaUnitariaSinPromocion; ActualizarUnitarias is still called
                ' for it.
                Select Case RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description()
                    Case "2x1"
                        ' A unit qualifies for 2x1 when its P_2x1 column is positive; every other
                        ' case follows the same pattern with its own column suffix.
                        If _Filas("P_2x1") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_2x1")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_2x1")
                            ' valor is the first-level discount amount taken from the full unit
                            ' price.
                            valor = _Filas("precio_unitario") * (_Filas("porc_descuento1") / 100)
                            ' The second-level percentage porc_descuento2 applies to the price
                            ' already reduced by the first discount, so the two discounts compound
                            ' and are not added together.
                            valor2 = (_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100)
                            ' The combined percentage is 100 minus the share of the price left
                            ' after both discounts. Example: price 10, porc_descuento1 50,
                            ' porc_descuento2 10 gives valor 5, valor2 0.5 and a net price of 4.5,
                            ' which is 45 % of the price, so porc_descuento is 55. precio_unitario
                            ' is the divisor.
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_2x1")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_2x1")
                            ' The displayed label joins the promotion label and the second-level
                            ' label with " | " only when a second-level label exists.
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            ' Fields are cleared before ImportRow, so the copy placed in
                            ' TablaUnitariaSinPromocion carries no first-level promotion.
                            ' porc_descuento2, descuento2 and glosa_descuento2 are left untouched
                            ' here.
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            ' ImportRow adds an independent copy; later changes to _Filas,
                            ' including anything ActualizarUnitarias does, do not reach this copy.
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    ' The 3x1, 4x1, 3x2, 4x2, 4x3 and Grupo cases repeat the 2x1 logic with their
                    ' own P_, idmotor_, proc_descuento_, descuento_ and glosa_descuento_ columns.
                    Case "3x1"
                        If _Filas("P_3x1") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_3x1")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_3x1")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_3x1")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_3x1")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If

                    Case "4x1"
                        If _Filas("P_4x1") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_4x1")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_4x1")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_4x1")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_4x1")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "3x2"
                        If _Filas("P_3x2") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_3x2")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_3x2")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_3x2")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_3x2")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "4x2"
                        If _Filas("P_4x2") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_4x2")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_4x2")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_4x2")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_4x2")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "4x3"
                        If _Filas("P_4x3") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_4x3")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_4x3")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_4x3")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_4x3")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "Combo 1"
                        ' Combo columns can hold DBNull, which is treated as 0 here, so a null
                        ' value counts as not qualifying.
                        If IIf(IsDBNull(_Filas("P_2")), 0, _Filas("P_2")) > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_2")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_2")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_2")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_2")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            ' For combos the null or non-positive flag is stored back as 0, so the
                            ' row no longer holds DBNull in that column.
                            _Filas("P_2") = 0
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "Combo 2"
                        If IIf(IsDBNull(_Filas("P_3")), 0, _Filas("P_3")) > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_3")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_3")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_3")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_3")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("P_3") = 0
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "Combo 3"
                        If IIf(IsDBNull(_Filas("P_4")), 0, _Filas("P_4")) > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_4")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_4")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_4")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_4")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("P_4") = 0
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "Dsc 2do Pro"
                        ' This case is gated by the discount amount descuento_2DO itself instead
                        ' of a P_ flag column, and the same column also feeds descuento1.
                        If _Filas("descuento_2DO") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_2DO")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_2DO")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_2DO")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_2DO")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                    Case "Grupo"
                        If _Filas("P_GRUPO") > 0 Then
                            _Filas("idmotor") = _Filas("idmotor_GRUPO")
                            _Filas("porc_descuento1") = _Filas("proc_descuento_GRUPO")
                            valor = (_Filas("precio_unitario") * (_Filas("porc_descuento1") / 100))
                            valor2 = ((_Filas("precio_unitario") - valor) * (_Filas("porc_descuento2") / 100))
                            _Filas("porc_descuento") = 100 - ((((_Filas("precio_unitario") - valor) - (valor2)) / _Filas("precio_unitario")) * 100)
                            _Filas("descuento1") = _Filas("descuento_GRUPO")
                            _Filas("glosa_descuento1") = _Filas("glosa_descuento_GRUPO")
                            If _Filas("glosa_descuento2") = "" Then
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1")
                            Else
                                _Filas("glosa_descuento") = _Filas("glosa_descuento1") & " | " & _Filas("glosa_descuento2")
                            End If
                        Else
                            _Filas("idmotor") = 0
                            _Filas("porc_descuento1") = 0
                            _Filas("porc_descuento") = 0
                            _Filas("descuento1") = 0
                            _Filas("glosa_descuento1") = ""
                            _Filas("glosa_descuento") = ""
                            TablaUnitariaSinPromocion.ImportRow(_Filas)
                        End If
                End Select
                ' Runs for each unit row after its case is applied and, for non-qualifying rows,
                ' after the copy is made.
                ActualizarUnitarias(_Filas("codigo_producto"))
            Next
            ' From here Tabla refers to the table of copied non-qualifying units, which the
            ' regrouping loop reads and edits.
            Tabla = TablaUnitariaSinPromocion
            ' Holds the row kept for each product during regrouping; Contains below finds these
            ' rows by reference, which works because they are the same objects as in
            ' TablaUnitariaSinPromocion.
            Dim filasReagrupadas As New System.Collections.Generic.List(Of DataRow)
            cantidades = 0
            cantidadesT = 0
            ' For every product in the grouped table, the non-qualifying units are collapsed into
            ' their first row. A product with no such units produces a count of 0 and no row is
            ' changed.
            For Each _filasAgrupada As DataRow In TablaAgrupada.Rows
                cantidadesT += 1
                ' First pass: counts how many non-qualifying unit rows share this product code.
                For Each _filas As DataRow In Tabla.Rows
                    If _filasAgrupada("codigo_producto") = _filas("codigo_producto") Then
                        cantidades += 1
                    End If
                Next
                ' Second pass: only the first matching row is updated and kept; Exit For stops at
                ' it, and the remaining duplicates keep their cleared label.
                For Each _filas As DataRow In Tabla.Rows
                    If _filasAgrupada("codigo_producto") = _filas("codigo_producto") Then
                        ' Example: product A has three unit rows, none qualifying. All three are
                        ' copied, the first gets cantidad 3 and is kept, and the other two are
                        ' dropped from TablaTotal below because their glosa_descuento is empty.
                        _filas("cantidad") = cantidades
                        filasReagrupadas.Add(_filas)
                        ' The kept row takes every discount field from the grouped row, so
                        ' whatever discounts the product had in simple mode apply to its
                        ' non-promoted units.
                        _filas("idmotor") = _filasAgrupada("idmotor")
                        _filas("porc_descuento1") = _filasAgrupada("porc_descuento1")
                        _filas("porc_descuento2") = _filasAgrupada("porc_descuento2")
                        _filas("porc_descuento") = _filasAgrupada("porc_descuento")
                        _filas("descuento1") = _filasAgrupada("descuento1")
                        _filas("descuento2") = _filasAgrupada("descuento2")
                        _filas("glosa_descuento1") = _filasAgrupada("glosa_descuento1")
                        _filas("glosa_descuento2") = _filasAgrupada("glosa_descuento2")
                        _filas("glosa_descuento") = _filasAgrupada("glosa_descuento")
                        ' ModificarDescuento is False only while Actualizar runs for this row and
                        ' is set to True afterwards, whatever value it held before.
                        ModificarDescuento = False
                        Actualizar(_filas("codigo_producto"))
                        ModificarDescuento = True
                        ' Resetting the counters inside the match is what starts the count at zero
                        ' for the next product; when no row matches, the count is already zero.
                        cantidades = 0
                        cantidadesT = 0
                        Exit For
                    End If
                Next
            Next
            ' Both fields now refer to the same table that now holds the regrouped rows.
            TablaUnitariaSinPromocion = Tabla
            ' Only promoted rows with a non-empty glosa_descuento and the regrouped rows reach
            ' TablaTotal. A regrouped row is kept even when its label from TablaAgrupada is empty.
            ' A promoted row whose promotion label is empty is left out.
            For Each _Filas As DataRow In TablaUnitaria.Rows
                ' Non-qualifying unit rows in TablaUnitaria had their label cleared in the loop
                ' above, so only promoted units pass this test; their non-promoted copies arrive
                ' through the next loop.
                If _Filas.Item("glosa_descuento") <> "" Then
                    TablaTotal.ImportRow(_Filas)
                End If
            Next
            For Each _Filas As DataRow In TablaUnitariaSinPromocion.Rows
                ' The duplicate unit rows left after regrouping have empty labels and are not in
                ' filasReagrupadas, so they are excluded; this test is what stops a product from
                ' showing up once per unit.
                If _Filas.Item("glosa_descuento") <> "" OrElse filasReagrupadas.Contains(_Filas) Then
                    TablaTotal.ImportRow(_Filas)
                End If
            Next
            ' SortedDataTable receives the expression "precio_unitario DESC", and its result
            ' replaces TablaTotal.
            TablaTotal = SortedDataTable(TablaTotal, "precio_unitario DESC")
            ' Tabla becomes the merged table, so a later "Simple" selection is needed to bring
            ' TablaAgrupada back to the grid.
            Tabla = TablaTotal
            GridControl1.DataSource = Tabla
            GridView2.RefreshData()
            GridView2.BestFitColumns()
            Validar_Panel_Producto(False, 0)
        End If
    End Sub

#End Region

End Class
