' Spreads a product row's total units across its sizes according to a dash-separated curve typed
' into txtCurva. It only applies a curve whose entry count matches the sizes selected in cbTallas.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ProductoBA
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub txtCurva_EditValueChanged(sender As Object, e As EventArgs) Handles txtCurva.EditValueChanged
        If Not drowEdit Is Nothing Then
            ' A null total becomes 0 so the share calculation below can convert it.
            If drowEdit.Item("unds_totales").ToString = "" Then 'campo nulo
                drowEdit.Item("unds_totales") = 0
            End If
                If txtCurva.EditValue <> "" Then
                    ' Removing every "-0" drops zero weights after the first entry before they are
                    ' counted against the size list.
                    Dim curvaText As String = txtCurva.EditValue.ToString.Replace("-0", "")
                    If curvaText.Split("-").Length = cbTallas.EditValue.ToString.Split("-").Length Then 'la cantidad de tallas que divisó es la misma que de la curva?
                        'datos xa cant x talle
                        Dim index As Integer = 0
                        Dim uds_total As Decimal = 0
                        For Each itemTalla As String In curvaText.Split("-")
                            index += 1
                            drowEdit.Item("talla" & index) = itemTalla
                            uds_total += CDec(itemTalla)
                        Next
                        ''datos x unds
                        For indice As Integer = 1 To 7
                            ' All seven unds columns are cleared first, so sizes past the curve
                            ' keep no stale units.
                            drowEdit.Item("unds" & indice.ToString) = 0
                        Next
                        index = 0
                        For Each itemTalla As String In curvaText.Split("-")
                            index += 1
                            ' Each size gets its weight's share of the total, e.g. curve 1-2-1
                            ' with 40 units gives 10, 20, 10.
                            drowEdit.Item("unds" & index) = ((CDec(drowEdit.Item("talla" & index)) / uds_total) * CDec(drowEdit.Item("unds_totales")))
                        Next
                    End If
                End If
        End If
    End Sub
End Class
