' Validates the receive quantities a user types into the purchase-order detail grid gvDetalle,
' whose rows live in the DataTable TBDet. Unit quantities (recepcionar) and bottle quantities
' (recepcionarBotellas) are checked against what was bought minus what was already received, and
' units may also get a percentage tolerance. Accepted values are copied to the TBDet rows that
' share the focused row's warehouse and product. Ticking the ok column fills or clears the pending
' quantity for the row. The toolbar buttons then use the ticked rows, either closing the form with
' Tag set to 1 or handing off to ingresoAlmacen, and ValidaPrivilegios checks warehouse write
' rights for ticked rows.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTreeList.Nodes
Partial Public Class ProductosOC
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Detalle"
    ''' <summary>
    ''' Runs after a grid cell is committed and works from the focused row's values. On rejection it
    ''' resets the quantity in every TBDet row with the same idalmacen and codigo_producto, restores
    ''' the pending amount to ordered minus received, and unticks ok. Any exception is shown as an
    ''' alert instead of propagating.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        Try
            Dim porRecepcionarBotellas As Decimal = 0
            Dim porRecepcionar As Decimal = 0
            Dim acumOrdenRecepcion As Decimal = 0
            Dim acumOrdenRecepcionBotellas As Decimal = 0
            Select Case e.Column.FieldName
                Case "ok"
                Case "recepcionarBotellas"
                    ' Bought 10 bottles with 4 already received: typing 7 gives 11, which exceeds
                    ' 10, so the entry is rejected and the pending count is reset to 6.
                    acumOrdenRecepcionBotellas = Val(e.Value) + Val(gvDetalle.GetFocusedRowCellValue("atendidoBotellas"))
                    If acumOrdenRecepcionBotellas > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
                        AlertControl1.Show(Me, "Proceso denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                        For Each row As DataRow In Me.TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                            row.Item("recepcionarBotellas") = 0
                            row.Item("porRecepcionarBotellas") = row.Item("botellasOC") - row.Item("atendidoBotellas")
                            row.Item("ok") = False
                        Next
                        ' AcceptChanges marks the rewritten rows as unchanged before the grid is
                        ' refreshed to show them.
                        Me.TBDet.AcceptChanges()
                        gvDetalle.RefreshData()
                        Exit Sub
                    ElseIf Val(e.Value) < 0 Then
                        gvDetalle.UpdateCurrentRow()
                        ' A negative entry zeroes every row of this product, in any warehouse,
                        ' whose bottle quantity equals the value typed.
                        For Each row As DataRow In Me.TBDet.Select("codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and recepcionarBotellas=" & e.Value)
                            row.Item("recepcionarBotellas") = 0
                        Next
                        gvDetalle.UpdateCurrentRow()

                    ElseIf Val(e.Value) > gvDetalle.GetFocusedRowCellValue("botellasOC") Then

                        gvDetalle.UpdateCurrentRow()
                        For Each row As DataRow In Me.TBDet.Select("codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and recepcionarBotellas=" & e.Value)
                            row.Item("recepcionarBotellas") = row.Item("botellasOC")
                        Next
                        AlertControl1.Show(Me, "Proceso denegado", "La cantidad por recepcionar no puede ser mayor a lo comprado", "", My.Resources.problema)
                        gvDetalle.UpdateCurrentRow()
                    Else

                        ' The received-plus-typed total is checked again here before any row is
                        ' written.
                        acumOrdenRecepcionBotellas = Val(e.Value) + gvDetalle.GetFocusedRowCellValue("atendidoBotellas")
                        If acumOrdenRecepcionBotellas > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
                            AlertControl1.Show(Me, "Proceso denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                            Exit Sub
                        End If

                        ' With 10 bought, 4 received and 3 typed, 3 bottles stay pending and the
                        ' rows are ticked.
                        porRecepcionarBotellas = gvDetalle.GetFocusedRowCellValue("botellasOC") -
                                                                   (Val(e.Value) +
                                                                    gvDetalle.GetFocusedRowCellValue("atendidoBotellas"))


                        For Each row As DataRow In Me.TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                            row.Item("porRecepcionarBotellas") = porRecepcionarBotellas
                            row.Item("recepcionarBotellas") = Decimal.Parse(e.Value)
                            row.Item("ok") = True
                        Next
                        Me.TBDet.AcceptChanges()
                        gvDetalle.RefreshData()
                    End If
                    Me.editor = False
                Case "recepcionar"
                    ' Rows whose codigo_estado is 38 cannot take a quantity; the alert calls that
                    ' state Liquidado.
                    If (gvDetalle.GetFocusedRowCellValue("codigo_estado") = "38") Then
                        editor = False
                        AlertControl1.Show(Me, "Denegado", "No puede seleccionar un item en el estado Liquidado.", "", My.Resources.problema)
                        Exit Sub
                    End If
                    Dim deMas As Decimal = 0.0
                    Dim acumOrdenRecepcion2 As Decimal = 0.0
                    If (gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso") > 0) Then
                        ' The ceiling is cantidad times one plus tolerancia_ingreso. Ordering 100
                        ' with 0.05 allows 105, so with 90 already received, entering 20 reaches
                        ' 110 and is rejected with the message showing 5%. The cell value is taken
                        ' as an absolute value for this sum.
                        deMas = gvDetalle.GetFocusedRowCellValue("cantidad") + gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso") * gvDetalle.GetFocusedRowCellValue("cantidad")
                        acumOrdenRecepcion2 = Math.Abs(gvDetalle.GetFocusedRowCellValue("recepcionar")) + gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
                        If acumOrdenRecepcion2 > deMas Then
                            AlertControl1.Show(Me, "Denegado", "El ingreso supero la tolerancia de " & Math.Round(gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso") * 100, 2) & "%.", "", My.Resources.problema)
                            For Each row As DataRow In Me.TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                                row.Item("recepcionar") = 0
                                row.Item("porRecepcionar") = row.Item("cantidad") - row.Item("cantidad_atendida")
                                row.Item("ok") = False
                            Next
                            Me.TBDet.AcceptChanges()
                            gvDetalle.RefreshData()
                            Exit Sub
                        End If
                    Else
                        ' Without a tolerance the limit is exactly the ordered quantity, so 100
                        ' ordered with 90 received accepts at most 10.
                        acumOrdenRecepcion = Val(e.Value) + Val(gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))

                        If acumOrdenRecepcion > gvDetalle.GetFocusedRowCellValue("cantidad") Then
                            AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                            For Each row As DataRow In Me.TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                                row.Item("recepcionar") = 0
                                row.Item("porRecepcionar") = row.Item("cantidad") - row.Item("cantidad_atendida")
                                row.Item("ok") = False
                            Next
                            Me.TBDet.AcceptChanges()
                            gvDetalle.RefreshData()
                            Exit Sub
                        End If
                    End If

                    ' Values that passed the limit checks but are negative are zeroed in the rows
                    ' of this product that hold the same value.
                    If Val(e.Value) < 0 Then
                        gvDetalle.UpdateCurrentRow()
                        For Each row As DataRow In Me.TBDet.Select("codigo_producto = '" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and recepcionar=" & e.Value)
                            row.Item("recepcionar") = 0
                        Next
                        gvDetalle.UpdateCurrentRow()
                    Else
                        ' Under tolerance this can go negative: 100 ordered, 90 received and 14
                        ' entered leaves -4 pending.
                        porRecepcionar = gvDetalle.GetFocusedRowCellValue("cantidad") - (Val(e.Value) + gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))

                        ' Unlike the rejection paths, the accepted value is written only to rows
                        ' that also share the focused row's idsolicitud.
                        For Each row As DataRow In Me.TBDet.Select("idalmacen=" & gvDetalle.GetFocusedRowCellValue("idalmacen") & " and codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and idsolicitud='" & gvDetalle.GetFocusedRowCellValue("idsolicitud") & "'")
                            row.Item("porRecepcionar") = porRecepcionar

                            row.Item("recepcionar") = Decimal.Parse(e.Value)
                            row.Item("ok") = True
                        Next
                        Me.TBDet.AcceptChanges()
                        gvDetalle.RefreshData()

                    End If
                    Me.editor = False
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message, "", My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs while the ok checkbox is being toggled, before the new value is committed to the row.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanging
        Dim porRecepcionar As Decimal = 0
        Dim acumOrdenRecepcion As Decimal = 0
        Select Case e.Column.FieldName
            Case "ok"
                ' Ticking is refused when the quantity already entered plus what was received
                ' meets or exceeds the order. This means a fully received line cannot be ticked
                ' even with recepcionar at 0.
                acumOrdenRecepcion = gvDetalle.GetFocusedRowCellValue("recepcionar") + gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
                If CType(e.Value, Boolean) Then
                    If acumOrdenRecepcion >= gvDetalle.GetFocusedRowCellValue("cantidad") Then
                        AlertControl1.Show(Me, "Proceso denegado", "No puede ingresar una cantidad mayor a lo comprado", "", My.Resources.problema)
                        gvDetalle.SetFocusedRowCellValue("recepcionar", 0)
                        gvDetalle.SetFocusedRowCellValue("ok", False)
                        ' SetFocusedValue pushes False into the active editor so the checkbox
                        ' itself reverts, not only the underlying row.
                        gvDetalle.SetFocusedValue(False)
                        gvDetalle.ShowEditor()
                        gvDetalle.UpdateCurrentRow()
                        gvDetalle.RefreshData()
                        Exit Sub
                    End If
                End If

                If CType(e.Value, Boolean) = True Then
                    gvDetalle.SetFocusedValue(e.Value)
                    porRecepcionar = 0
                    ' Ticking fills recepcionar with the whole outstanding amount: 50 ordered and
                    ' 20 received puts 30 to receive and 0 pending. Unticking reverses this,
                    ' leaving 0 to receive and 30 pending.
                    gvDetalle.SetFocusedRowCellValue("recepcionar", gvDetalle.GetFocusedRowCellValue("cantidad") - gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))
                    gvDetalle.SetFocusedRowCellValue("porRecepcionar", porRecepcionar)
                Else
                    gvDetalle.SetFocusedValue(e.Value)
                    porRecepcionar = gvDetalle.GetFocusedRowCellValue("cantidad") - gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
                    gvDetalle.SetFocusedRowCellValue("recepcionar", 0)
                    gvDetalle.SetFocusedRowCellValue("porRecepcionar", porRecepcionar)
                End If
                gvDetalle.UpdateCurrentRow()
                Me.editor = False

        End Select
    End Sub
    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' The filter compares ok with the text True. Filas is left holding the ticked rows that
        ' have a nonzero quantity.
        Filas = TBDet.Select("ok='" & True & "' and recepcionar<>0")
        If Filas.Length = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debes elegido al menos un producto", "", My.Resources.problema)
            Exit Sub
        End If
        ' Tag becomes 1 only on this path, after at least one usable row was found.
        Me.Tag = 1
        Me.Close()
    End Sub
    ''' <summary>
    ''' Checks write privilege on the warehouse of every checked row. Returns True when no row is
    ''' checked.
    ''' </summary>
    Public Function ValidaPrivilegios() As Boolean
        Dim mitabla() As DataRow
        mitabla = TBDet.Select("ok='" & True & "'")
        For Each fila In mitabla
            ' The first row whose warehouse fails the write check stops the loop with False. The
            ' denial is skipped when the usuario_id app setting equals Q.
            If Not Almacen_Privilegio_BL.ValidarPrivilegios(CType(fila.Item("idalmacen"), Integer), 1, "W") And Not System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                Return False
            End If
        Next
        Return True
    End Function
    Private Sub btnGeneraIngreso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGeneraIngreso.ItemClick
        ' Updating the row, moving focus to cboProveedor and updating again commits any value
        ' still open in a grid editor before the quantities are read.
        gvProductos.UpdateCurrentRow()
        cboProveedor.Focus()
        gvProductos.UpdateCurrentRow()

        ' Every ticked row must carry a nonzero recepcionar. The first row that does not is named
        ' by its product code in the alert, and ingresoAlmacen is then not called.
        For Each fila In TBDet.Select("ok='" & True & "'")
            If fila.Item("recepcionar") = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una cantidad mayor a 0 para el código " & fila("codigo_producto") & ".", "", My.Resources.problema)
                Exit Sub
            End If
        Next
        ingresoAlmacen()

    End Sub
#End Region

End Class
