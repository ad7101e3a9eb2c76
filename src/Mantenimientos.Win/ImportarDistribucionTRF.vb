''' <summary>Imports the store distribution of a purchase order (codigo_producto, idsucursal, cantidad); every product must
''' belong to the order (TB_OC) and the units given to a product can't exceed those bought.</summary>
Public Class ImportarDistribucionTRF
    Inherits Importar_Excel

    Public Property idOrden As Integer
    Public Property NroOrden As Integer
    Public Property TB_OC As DataTable

    Protected Overrides Sub Definir()
        Text = "Importar distribución por tienda"
        Columna("codigo_producto", GetType(String))
        Columna("idsucursal", GetType(Integer))
        Columna("cantidad", GetType(Decimal))
    End Sub

    Protected Overrides Function Validar(ByVal TB As DataTable) As String
        Dim errores As New System.Text.StringBuilder(MyBase.Validar(TB))
        If TB_OC Is Nothing OrElse Not TB_OC.Columns.Contains("codigo_producto") Then Return errores.ToString()
        For Each codigo In TB.AsEnumerable().Select(Function(r) CStr(r("codigo_producto"))).Distinct()
            Dim filtro = "codigo_producto = '" & codigo.Replace("'", "''") & "'"
            Dim linea = TB_OC.Select(filtro)
            If linea.Length = 0 Then
                errores.AppendLine("El producto " & codigo & " no está en la orden " & NroOrden)
            ElseIf TB_OC.Columns.Contains("cantidad") AndAlso CDec(If(TB.Compute("SUM(cantidad)", filtro), 0)) > CDec(TB_OC.Compute("SUM(cantidad)", filtro)) Then
                errores.AppendLine("El producto " & codigo & ": se distribuye más de lo comprado")
            End If
        Next
        Return errores.ToString()
    End Function
End Class
