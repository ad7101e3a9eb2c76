' Handles the grid and toolbar events of a stock movement edit form whose lines live in the
' DataTable TB. Editing quantity, local cost, converted cost, boxes or bottles recomputes the
' linked columns on every TB row sharing the focused code, then commits with AcceptChanges.
' Editing is allowed only after the context menu sets Editar, and lines tied to a purchase order
' or a consignment cannot be edited or deleted. The toolbar buttons hand off to save, export,
' print, receive and delete routines, and a change of issue date reloads the exchange rate and
' reruns the period and warehouse checks.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Configuration

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos"

    ''' <summary>
    ''' Runs after a GridView1 cell is committed; each branch rewrites all TB rows matching the
    ''' focused code, not just the focused row, so repeated lines of one product stay equal.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

        ' Rows with an empty product code skip recalculation but still reach the AcceptChanges and
        ' column fit at the end.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Select Case e.Column.FieldName
                Case "cantidad"
                    ' Leaves before the final AcceptChanges and BestFitColumns, so the grid is not
                    ' refitted after this alert.
                    If BE.Flag_consignacion = "S" Then
                        AlertControl1.Show(Me, "Denegado", "No puede modificar un item relacionada a una consignación.", "", My.Resources.problema)
                        Exit Sub
                    End If

                    If BE.Codigo_Documento <> "007" Then
                        ' The stock limit applies only to documents other than "007" and only when
                        ' the setting is exactly "N"; a missing setting skips the check.
                        If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                            If GridView1.GetFocusedRowCellValue("cantidad") > GridView1.GetFocusedRowCellValue("stock_fecha") Then

                                AlertControl1.Show(Me, "Proceso denegado", "El código " & GridView1.GetFocusedRowCellValue("codigo_producto") & " no tiene Stock disponible.", "", My.Resources.problema)
                                Dim drCant() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                                For Each drc As DataRow In drCant
                                    ' Puts the rejected quantity back to cantidad_old on every
                                    ' matching row, then clears that field to 0.
                                    drc("cantidad") = cantidad_old
                                Next
                                cantidad_old = 0
                                GridView1.UpdateCurrentRow()

                            End If
                        End If
                    End If
                    ' Costs are recomputed even after a revert. Example: price 2.50, quantity 4,
                    ' rate 3.5 gives costo_movimiento 10 and costo_movimientod 2.50 / 3.5 * 4 ≈
                    ' 2.857.
                    Dim dr() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each dr1 As DataRow In dr
                        dr1("costo_movimiento") = dr1("precio_unitario") * dr1("cantidad")
                        dr1("costo_movimientod") = dr1("precio_unitario") / txtTipoCambio.EditValue * dr1("cantidad")
                    Next

                    ' Marks the edited rows as unchanged, so TB keeps no pending changes from this
                    ' edit.
                    TB.AcceptChanges()

                Case "costo_movimiento"
                    Dim dr() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each dr1 As DataRow In dr
                        ' Derives the unit price back from the total; a zero quantity divides by
                        ' 1, so the price equals the total. Example: cost 12, quantity 3, rate 3
                        ' gives price 4 and costo_movimientod 4.
                        dr1("precio_unitario") = dr1("costo_movimiento") / IIf(dr1("cantidad") = 0, 1, dr1("cantidad"))
                        dr1("costo_movimientod") = dr1("costo_movimiento") / txtTipoCambio.EditValue
                    Next

                Case "costo_movimientod"

                    Dim dr() As DataRow = TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                    For Each dr1 As DataRow In dr
                        ' Example: costo_movimientod 6, quantity 2, rate 3.5 gives precio_unitario
                        ' 3 and costo_movimiento 21.
                        dr1("precio_unitario") = dr1("costo_movimientod") / IIf(dr1("cantidad") = 0, 1, dr1("cantidad"))
                        dr1("costo_movimiento") = dr1("costo_movimientod") * txtTipoCambio.EditValue
                    Next

                ' Sums the boxes of all lines in the same box group and writes that total onto the
                ' rows whose product code is the box code or the bottle code; bottles are then
                ' totalled the same way by bottle group.
                Case "botellas", "cajas"

                    Dim cant_cajas As Integer = 0
                    For Each dr0 As DataRow In TB.Select("codigo_caja='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                        cant_cajas += dr0("cajas")
                    Next

                    For Each dr1 As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                        dr1("cajas") = cant_cajas
                    Next

                    For Each dr1 As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                        dr1("cajas") = cant_cajas
                    Next

                    Dim cant_botellas As Integer = 0
                    For Each dr2 As DataRow In TB.Select("codigo_botella='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                        cant_botellas += dr2("botellas")
                    Next

                    For Each dr1 As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_botella") & "'")
                        dr1("botellas") = cant_botellas
                    Next

                    ' After the totals are written, each line of the box group with nonzero
                    ' bottles adds one more box to the box product row. Example: box total 2 and
                    ' two such lines gives 4.
                    If cant_botellas > 0 Then
                        TB.AcceptChanges()
                        For Each dr1 As DataRow In TB.Select("botellas<>0 and codigo_caja='" & GridView1.GetFocusedRowCellValue("codigo_caja") & "'")
                            For Each dr_pres As DataRow In TB.Select("codigo_producto='" & dr1("codigo_caja") & "' ")
                                dr_pres("cajas") += 1
                            Next
                        Next
                    End If

                    ' Accumulates across every matching row and every presentation of its unit;
                    ' unit "04" instead overwrites the sum with the row's boxes.
                    Dim cant As Decimal

                    For Each dr1 As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        If dr1("codigo_unimed") <> "04" Then

                            ' Reassigns the form-level TBPresentaciones with the presentations of
                            ' this row's unit.
                            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr1("codigo_unimed"))
                            If TBPresentaciones.Rows.Count > 0 Then
                                For Each dr_pres As DataRow In TBPresentaciones.Rows
                                    If dr_pres("flag_predeterminado") = "S" Then
                                        cant = cant + dr1("botellas")
                                    Else
                                        ' Format with pattern 0 rounds boxes times factor to a
                                        ' whole number. Example: a default presentation with 5
                                        ' bottles plus another with 2 boxes and factor 12 gives 5
                                        ' + 24 = 29.
                                        cant = cant + Format(dr1("cajas") * dr_pres("factor_alm_multiplica_por"), 0)
                                    End If
                                Next
                            End If
                        Else
                            cant = dr1("cajas")
                        End If
                    Next

                    For Each dr As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        dr("cantidad") = cant
                    Next
                    ' Reset is needed because cant is declared inside the handler and the branch
                    ' may run again on the next edit.
                    cant = 0

                    Actualizar(GridView1.GetFocusedRowCellValue("codigo_producto"))

            End Select
        End If
        ' Runs after every handled edit, so TB keeps no pending changes and the columns are
        ' refitted to the new values.
        TB.AcceptChanges()
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

        ' Opens product entry only when Validar_Cabecera returns False.
        If Validar_Cabecera() = False Then
            Producto()
        End If

    End Sub

    Private Sub menuModificar1_Click(sender As Object, e As EventArgs) Handles menuModificar1.Click
        ' Editar stays True after this, so later editors are allowed until something resets it.
        Editar = True
        GridView1.ShowEditor()
    End Sub

    ''' <summary>
    ''' The checks are independent and none sets Cancel back to False, so any failing condition
    ''' blocks the editor, and the later alerts still show when Editar already cancelled it.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        If Editar = False Then
            e.Cancel = True
        End If
        If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
            AlertControl1.Show(Me, "Denegado", "No puede modificar un item que ingreso con Orden de Compra.", "", My.Resources.problema)
            e.Cancel = True
        End If
        If BE.Flag_consignacion = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede modificar un item que salio desde una Consignación.", "", My.Resources.problema)
            e.Cancel = True
        Else

        End If
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Ignores focus changes.
        Exit Sub
    End Sub


    Private Sub menuEliminar1_Click(sender As Object, e As EventArgs) Handles menuEliminar1.Click
        Eliminar()
    End Sub

    Private Sub btnRepcepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRepcepcionar.ItemClick
        Recepcionar()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir("N")
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged

        ' The exchange rate is reloaded only for a new record and only when the date really
        ' changed; the period and warehouse checks are skipped while the form is initializing.
        If _IdRegistro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            Tipo_Cambio("02", deFechaEmision.EditValue)
        End If

        If Not IsInitializing Then
            validaPeriodo()
            validaBloqueoAlmacen()
        End If

    End Sub


#End Region

    ''' <summary>
    ''' Deletes every TB row with the focused product code once the confirmation dialog returns Tag
    ''' "1" and Respuesta True; order-linked and consignment lines are refused first.
    ''' </summary>
    Sub Eliminar()

        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede Eliminar un item que ingreso con Orden de Compra.", "", My.Resources.problema)
                Exit Sub
            End If
            If BE.Flag_consignacion = "S" Then
                AlertControl1.Show(Me, "Denegado", "No puede Eliminar un item relacionada a una consignación.", "", My.Resources.problema)
                Exit Sub
            End If
            Dim oMensaje_Confirmacion As New Mensaje_Confirmacion

            oMensaje_Confirmacion.Titulo = "Eliminar"
            oMensaje_Confirmacion.Mensaje = "¿Esta seguro de eliminar el Producto: " & GridView1.GetFocusedRowCellValue("producto") & "?"
            oMensaje_Confirmacion.ShowDialog()

            If oMensaje_Confirmacion.Tag = "1" Then
                If oMensaje_Confirmacion.Respuesta = True Then
                    ' Keeps the name before deleting, because the focused row changes once its
                    ' rows are removed.
                    Dim producto As String = GridView1.GetFocusedRowCellValue("producto")
                    For Each dr As DataRow In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")

                        dr.Delete()

                    Next

                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Producto: " & producto, "ok", My.Resources.ok)

                End If
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' AcceptChanges after Delete removes the rows from TB outright instead of leaving them in
        ' the Deleted state.
        TB.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub


    Sub Exportar()

        Dim fileName As String = ""

        ' Only document codes "007", "008" and "005" get a file name.
        If _Codigo_Documento = "007" Then

            ' GetTempFileName creates a temporary file and returns its path; the appended text
            ' forms a new path next to it ending in ".xls".
            fileName = My.Computer.FileSystem.GetTempFileName() & "Parte de Entrada.xls"

        ElseIf _Codigo_Documento = "008" Then

            fileName = My.Computer.FileSystem.GetTempFileName() & "Parte de Salida.xls"

        ElseIf _Codigo_Documento = "005" Then

            fileName = My.Computer.FileSystem.GetTempFileName() & "Guia de Remision.xls"

        End If


        GridView1.ExportToXls(fileName)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported workbook with the program associated with ".xls" files.
        System.Diagnostics.Process.Start(fileName)

    End Sub


End Class
