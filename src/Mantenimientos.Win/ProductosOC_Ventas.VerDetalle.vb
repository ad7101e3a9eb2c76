' Loads and edits the receiving detail of a purchase order on a DevExpress form. verDetalle reads
' the detail lines of the order focused in the header grid of the selected tab into TBDet and adds
' working columns for the quantities still to receive. Under the SPOS credential, quantities whose
' unit has presentations are split into whole packs (quotient) and loose units (remainder) using
' the presentation factor. The detail grid's cell-change handler checks each entered quantity
' against the amount ordered, the amount already received and any tolerance. It then writes the
' result into the matching TBDet rows.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Win = Utilitarios
Imports Dev = DevExpress

Partial Public Class ProductosOC_Ventas
    Inherits Dev.XtraEditors.XtraForm

#Region "Declaraciones"
    Public Sub verDetalle()

        ' idcabecera stays 0 when neither tab page is selected or no header row is focused, and 0
        ' skips all loading below.
        Dim idcabecera As Integer
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            idcabecera = gvCabecera.GetFocusedRowCellValue("idorden")
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            idcabecera = gvCabeceraH.GetFocusedRowCellValue("idorden")
        End If

        If idcabecera > 0 Then
            ' TBDet is replaced on every call, so the added columns never clash with those of a
            ' previous load.
            TBDet = Compra_Orden_BL.Listar_Todos_Detalles(idcabecera)
            TBDet.Columns.Add("ok", GetType(Boolean))
            TBDet.Columns.Add("recepcionar", GetType(Decimal))
            TBDet.Columns.Add("porRecepcionar", GetType(Decimal))
            TBDet.AcceptChanges()
            ' The pack and bottle columns exist only under the SPOS credential, so anything
            ' reading them depends on that credential too.
            If General.CredencialSistema = General.eCredencial.SPOS Then
                TBDet.Columns.Add("cajas", GetType(Integer))
                TBDet.Columns.Add("botellas", GetType(Integer))
                TBDet.Columns.Add("botellasOC", GetType(Integer))
                TBDet.Columns.Add("atendidoBotellas", GetType(Integer))
                TBDet.Columns.Add("porRecepcionarBotellas", GetType(Integer))
                TBDet.Columns.Add("recepcionarBotellas", GetType(Integer))
                TBDet.AcceptChanges()

            End If
            ' The first pass sets defaults and computes pending as ordered minus received. It must
            ' run before the SPOS pass, which divides porRecepcionar.
            For Each row As DataRow In TBDet.Rows
                row("recepcionar") = 0
                row("porRecepcionar") = row("cantidad") - row("cantidad_atendida")
                row("ok") = False
                If General.CredencialSistema = General.eCredencial.SPOS Then
                    row("recepcionarBotellas") = 0
                    row("cajas") = 0
                    row("botellas") = 0
                    ' TBPresentaciones is a form-level table that is overwritten for each row, so
                    ' afterwards it holds the last row's presentations.
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                    Dim porRecepcionarBotellas As Decimal = 0
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each p As DataRow In TBPresentaciones.Rows

                            ' Presentations flagged 'S' are skipped. If several non-default ones
                            ' exist, the last in the list sets the value. Example: porRecepcionar
                            ' 18 with factor 12 gives 6.
                            If p("flag_predeterminado") <> "S" Then

                                porRecepcionarBotellas = row("porRecepcionar") Mod p("factor_alm_multiplica_por")
                            End If
                        Next
                    End If
                    row("porRecepcionarBotellas") = porRecepcionarBotellas
                End If
            Next
            If General.CredencialSistema = General.eCredencial.SPOS Then

                For Each row As DataRow In TBDet.Rows
                    Dim cantidadOc As Decimal = 0
                    Dim atendido As Decimal = 0
                    Dim porRecepcionar As Decimal = 0
                    Dim botellasoc As Decimal = 0
                    Dim atendidoBotellas As Decimal = 0
                    Dim porRecepcionarBotellas As Decimal = 0
                    ' Rows with unit code "04" are not split: their whole quantity goes to cajas.
                    If row("codigo_unimed") <> "04" Then
                        'verificando si es producto con presentaciones
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each p As DataRow In TBPresentaciones.Rows
                                If p("flag_predeterminado") <> "S" Then

                                    ' Example with factor 12, cantidad 25, cantidad_atendida 7 and
                                    ' porRecepcionar 18: the quotients are 25/12, 7/12 and 18/12,
                                    ' and the remainders are 1, 7 and 6.
                                    cantidadOc = row("cantidad") / p("factor_alm_multiplica_por")
                                    atendido = row("cantidad_atendida") / p("factor_alm_multiplica_por")
                                    porRecepcionar = row("porRecepcionar") / p("factor_alm_multiplica_por")
                                    botellasoc = row("cantidad") Mod p("factor_alm_multiplica_por")
                                    atendidoBotellas = row("cantidad_atendida") Mod p("factor_alm_multiplica_por")
                                    porRecepcionarBotellas = row("porRecepcionar") Mod p("factor_alm_multiplica_por")
                                End If
                            Next
                            ' Fix truncates toward zero, so the example becomes cantidad 2,
                            ' cantidad_atendida 0 and porRecepcionar 1. The original unit counts
                            ' are no longer in the row, and the checks in the cell handler compare
                            ' against these converted values.
                            row("cantidad") = Fix(cantidadOc)
                            row("cantidad_atendida") = Fix(atendido)
                            row("porRecepcionar") = Fix(porRecepcionar)
                            row("botellasOC") = botellasoc
                            row("atendidoBotellas") = atendidoBotellas
                            row("porRecepcionarBotellas") = porRecepcionarBotellas
                        End If
                    Else
                        row("cajas") = row("cantidad")
                        row("botellas") = 0
                    End If

                Next


            End If
            ' Leaves TBDet with no pending row changes after all the edits above.
            TBDet.AcceptChanges()
        End If


    End Sub

#End Region
#Region "Botones"
    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick

        ' Tag 0 tells the code that opened this form that it was closed through the exit button.
        Me.Tag = 0
        Me.Close()

    End Sub
    Private Sub gridCabecera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcCabecera.Click
        ' Only one query runs at a time: a click during a running query shows a warning and
        ' changes nothing.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, Espere por favor.", "", My.Resources.problema)
        Else
            BarEditItem1.Visibility = Dev.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
            ' The detail grid is emptied as the worker starts, so lines of the previously selected
            ' order are not left on screen.
            gcDetalle.DataSource = Nothing
        End If
    End Sub
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As Dev.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        ' Any exception is caught and discarded, so a failed Decimal.Parse or a null cell leaves
        ' TBDet as far as it got, without a message.
        Try
            Dim row2 As DataRow
            Dim row As DataRow
            Dim recepcionado As Decimal
            Dim recepcionadoBotella As Decimal
            Dim recepcionadoCaja As Decimal
            ' An edit of the ok column itself triggers nothing.
            If e.Column.FieldName = "ok" Then
            ElseIf e.Column.FieldName = "recepcionarBotellas" Then

                ' Val turns both values into Doubles. Example with botellasOC 10 and
                ' atendidoBotellas 3: entering 8 gives 11, which is above 10, so the entry is
                ' rejected.
                recepcionadoBotella = Val(e.Value) + Val(gvDetalle.GetFocusedRowCellValue("atendidoBotellas"))

                If recepcionadoBotella > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
                    AlertControl1.Show(Me, "Proceso denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                    ' The reset covers every TBDet row with the focused warehouse and product. The
                    ' Return also skips clearing editor.
                    For Each row In TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                        row("recepcionarBotellas") = 0
                        row("porRecepcionarBotellas") = row("botellasOC") - row("atendidoBotellas")
                        row("ok") = False
                    Next
                    TBDet.AcceptChanges()
                    gvDetalle.RefreshData()
                    Return
                ElseIf Val(e.Value) < 0 Then

                    ' UpdateCurrentRow commits the edit first, so the Select, which searches for
                    ' rows holding the entered negative value, can find the focused row and set it
                    ' back to 0.
                    gvDetalle.UpdateCurrentRow()

                    For Each row2 In TBDet.Select("codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and recepcionarBotellas=" & e.Value)
                        row2("recepcionarBotellas") = 0
                    Next

                    gvDetalle.UpdateCurrentRow()
                ElseIf Val(e.Value) > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
                    ' Rows of the same product holding the entered value are capped at their own
                    ' botellasOC.
                    gvDetalle.UpdateCurrentRow()
                    For Each row2 In TBDet.Select("codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and recepcionarBotellas=" & e.Value)

                        row2("recepcionarBotellas") = row2("botellasOC")
                    Next
                    AlertControl1.Show(Me, "Proceso denegado", "La cantidad por recepcionar no puede ser mayor a lo comprado", "", My.Resources.problema)
                    gvDetalle.UpdateCurrentRow()
                Else 'esto es cuando cambia el valor del recepcionado guardamos en la fila actual 

                    ' Example with botellasOC 10 and atendidoBotellas 3: entering 4 gives 7, which
                    ' passes. The pending bottles, 10 - 7 = 3, are then written with ok True to
                    ' every row of that warehouse and product.
                    recepcionadoBotella = Val(e.Value) + gvDetalle.GetFocusedRowCellValue("atendidoBotellas")

                    If recepcionadoBotella > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
                        AlertControl1.Show(Me, "Proceso denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                        Return
                    End If
                    Dim porRecepcionarBotella As Decimal = gvDetalle.GetFocusedRowCellValue("botellasOC") - (Val(e.Value) + gvDetalle.GetFocusedRowCellValue("atendidoBotellas"))

                    For Each row In TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                        row("porRecepcionarBotellas") = porRecepcionarBotella
                        row("recepcionarBotellas") = Decimal.Parse(e.Value)
                        row("ok") = True

                    Next
                    TBDet.AcceptChanges()
                    gvDetalle.RefreshData()
                End If




                ' The editor flag is cleared after any bottle branch that does not return early.
                editor = False
            ElseIf e.Column.FieldName = "recepcionar" Then

                ' Status "38" is refused before any quantity check runs.
                If gvDetalle.GetFocusedRowCellValue("codigo_estado") = "38" Then 'liquidado
                    editor = False
                    AlertControl1.Show(Me, "Denegado", "No puede seleccionar un item en el estado Liquidado.", "", My.Resources.problema)
                    Return
                End If
                Dim tolerancia As Decimal
                Dim cantidadtolerancia As Decimal
                ' tolerancia_ingreso is a fraction of the ordered quantity. Example: cantidad 100
                ' and 0.05 give a limit of 105. With 90 received, entering 20 gives 110, which is
                ' rejected with the message "5%". The focused recepcionar cell already holds the
                ' new value, and Math.Abs checks negative entries by their size.
                If gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso") > 0 Then
                    tolerancia = gvDetalle.GetFocusedRowCellValue("cantidad") + (gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso") * gvDetalle.GetFocusedRowCellValue("cantidad"))
                    cantidadtolerancia = Math.Abs(gvDetalle.GetFocusedRowCellValue("recepcionar")) + gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
                    If cantidadtolerancia > tolerancia Then
                        AlertControl1.Show(Me, "Denegado", "El ingreso supero la tolerancia de " & Math.Round(gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso") * 100, 2) & "%.", "", My.Resources.problema)

                        For Each row In TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                            row("recepcionar") = 0
                            row("porRecepcionar") = row("cantidad") - row("cantidad_atendida")
                            row("ok") = False

                        Next
                        TBDet.AcceptChanges()
                        gvDetalle.RefreshData()
                        Return
                    End If
                Else

                    ' Without tolerance the limit is exactly cantidad. Example: 100 ordered and 30
                    ' received, so entering 80 gives 110, which is rejected, and the rows are
                    ' reset.
                    recepcionado = Val(e.Value) + Val(gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))

                    If recepcionado > gvDetalle.GetFocusedRowCellValue("cantidad") Then
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                        For Each row In TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                            row("recepcionar") = 0
                            row("porRecepcionar") = row("cantidad") - row("cantidad_atendida")
                            row("ok") = False

                        Next
                        TBDet.AcceptChanges()
                        gvDetalle.RefreshData()
                        Return
                    End If
                End If


                ' A negative entry that passed the checks above is set back to 0 in rows of the
                ' same product holding that value.
                If Val(e.Value) < 0 Then

                    gvDetalle.UpdateCurrentRow()

                    For Each row2 In TBDet.Select("codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and recepcionar=" & e.Value)
                        row2("recepcionar") = 0
                    Next

                    gvDetalle.UpdateCurrentRow()
                Else
                    ' Pending = ordered - (entered + received). Example: 100 - (50 + 30) = 20.
                    ' Under tolerance it can go below zero: 100 ordered at 5%, 90 received and 15
                    ' entered gives 105, which passes, leaving pending at -5.
                    recepcionadoCaja = gvDetalle.GetFocusedRowCellValue("cantidad") - (Val(e.Value) + gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))
                    ' Unlike the other updates, this filter also matches idsolicitud, so lines of
                    ' the same product from another request keep their values.
                    For Each row In TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and idsolicitud='" & gvDetalle.GetFocusedRowCellValue("idsolicitud") & "'")
                        row("porRecepcionar") = recepcionadoCaja
                        row("recepcionar") = Decimal.Parse(e.Value)
                        row("ok") = True
                    Next
                    TBDet.AcceptChanges()
                    gvDetalle.RefreshData()
                End If
                ' editor is cleared only on paths that reach the end of the recepcionar branch.
                editor = False
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Controls Disign"

#End Region

End Class
