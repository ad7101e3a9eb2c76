''' <summary>Imports the quantities to receive of a purchase order (codigo_producto, cantidad): each one is set as the
''' quantity to receive of the order's detail line of that product, and the warehouse entry of the marked lines is made.</summary>
Public Class Importar_EntradaOC
    Inherits Importar_Excel

    Public Property TBDetalle As DataTable
    Public Property Padre As ProductosOC

    Protected Overrides Sub Definir()
        Text = "Importar entrada de orden de compra"
        Columna("codigo_producto", GetType(String))
        Columna("cantidad", GetType(Decimal))
        ' Repeated codes are merged with their quantities summed before Validar, so the pending
        ' check sees the total per product.
        flag_suma_cantidades = "S"
    End Sub

    Private Function Lineas(ByVal Codigo As String) As DataRow()
        ' Apostrophes are doubled so a code containing one still filters correctly; callers use
        ' only the first matching line.
        Return TBDetalle.Select("codigo_producto = '" & Codigo.Replace("'", "''") & "'")
    End Function

    Protected Overrides Function Validar(ByVal TB As DataTable) As String
        Dim errores As New System.Text.StringBuilder
        For Each r As DataRow In TB.Rows
            Dim filas = Lineas(r("codigo_producto"))
            Dim cantidad = If(IsDBNull(r("cantidad")), 0D, CDec(r("cantidad")))
            If filas.Length = 0 Then
                errores.AppendLine("El producto " & CStr(r("codigo_producto")) & " no está en la orden")
            ElseIf CStr(filas(0)("codigo_estado")) = "38" Then
                errores.AppendLine("El producto " & CStr(r("codigo_producto")) & " está Liquidado")
            ElseIf cantidad <= 0 OrElse cantidad > filas(0)("cantidad") - filas(0)("cantidad_atendida") Then
                errores.AppendLine("El producto " & CStr(r("codigo_producto")) & ": cantidad mayor a lo pendiente o no válida")
            End If
        Next
        Return errores.ToString()
    End Function

    Protected Overrides Function Procesar(ByVal TB As DataTable) As Boolean
        For Each r As DataRow In TB.Rows
            ' Every code has a line here because Aceptar is enabled only after Validar returned no
            ' errors.
            Dim linea = Lineas(r("codigo_producto"))(0)
            linea("recepcionar") = r("cantidad")
            ' Pending after this receipt, e.g. 10 − 4 − 6 = 0.
            linea("porRecepcionar") = linea("cantidad") - linea("cantidad_atendida") - r("cantidad")
            linea("ok") = True
        Next
        ' The detail edits are committed before the parent screen makes the entry of the marked
        ' lines.
        TBDetalle.AcceptChanges()
        Padre.ingresoAlmacen()
        Return True
    End Function
End Class
