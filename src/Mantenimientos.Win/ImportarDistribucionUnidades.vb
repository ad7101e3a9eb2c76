''' <summary>Imports the distribution by company and brand of one product of a purchase order (ProdImportar): idempresa,
''' codigo_marca, cantidad, porcentaje, responsable, categoria, linea. The companies and brands must be among TBEmpresa and
''' TBMarca, and the units already distributed (CantProductos) plus those imported can't exceed those bought (CantProd).</summary>
Public Class ImportarDistribucionUnidades
    Inherits Importar_Excel

    Public Property idOrden As Integer
    Public Property NroOrden As Integer
    Public Property TB_OC As DataTable
    Public Property TBEmpresa As DataTable
    Public Property TBMarca As DataTable
    Public Property ProdImportar As String
    Public Property CantProd As Decimal
    Public Property CantProductos As Decimal

    Protected Overrides Sub Definir()
        Text = "Importar distribución por unidades"
        ValidarProductos = False
        ' Each row must carry idempresa; a row without it makes Convertir throw "Fila n: falta
        ' idempresa" and the whole read is rejected.
        Clave = "idempresa"
        Columna("idempresa", GetType(Integer))
        Columna("codigo_marca", GetType(String))
        Columna("cantidad", GetType(Decimal))
        Columna("porcentaje", GetType(Decimal))
        Columna("responsable", GetType(String))
        Columna("categoria", GetType(String))
        Columna("linea", GetType(String))
    End Sub

    Private Shared Function Existe(ByVal TB As DataTable, ByVal Columna As String, ByVal Valor As Object) As Boolean
        ' With no lookup table, or one lacking the column, every value counts as existing; values
        ' are compared as strings, so 5 matches "5".
        If TB Is Nothing OrElse Not TB.Columns.Contains(Columna) Then Return True
        Return TB.AsEnumerable().Any(Function(r) Not IsDBNull(r(Columna)) AndAlso CStr(r(Columna)) = CStr(Valor))
    End Function

    Protected Overrides Function Validar(ByVal TB As DataTable) As String
        Dim errores As New System.Text.StringBuilder
        Dim total As Decimal = 0
        For Each r As DataRow In TB.Rows
            ' An empty cantidad is derived from porcentaje, e.g. 25 with CantProd 80 gives 20.00;
            ' with both empty it becomes 0.
            If IsDBNull(r("cantidad")) Then r("cantidad") = If(IsDBNull(r("porcentaje")), 0D, Math.Round(r("porcentaje") * CantProd / 100, 2))
            ' An empty porcentaje is derived from cantidad, e.g. 20 of 80 gives 25.00; with
            ' CantProd 0 it stays empty, avoiding a division by zero.
            If IsDBNull(r("porcentaje")) AndAlso CantProd > 0 Then r("porcentaje") = Math.Round(r("cantidad") / CantProd * 100, 2)
            total += r("cantidad")
            If Not Existe(TBEmpresa, "idempresa", r("idempresa")) Then errores.AppendLine("No existe la empresa " & CStr(r("idempresa")))
            ' An empty brand is allowed and not looked up.
            If Not IsDBNull(r("codigo_marca")) AndAlso Not Existe(TBMarca, "codigo_marca", r("codigo_marca")) Then errores.AppendLine("No existe la marca " & CStr(r("codigo_marca")))
        Next
        ' The limit is checked once over all rows, e.g. 60 already distributed plus 50 imported of
        ' 100 bought gives 110 and fails, while exactly 100 passes.
        If CantProductos + total > CantProd Then errores.AppendLine("Se distribuyen " & (CantProductos + total) & " unidades de " & ProdImportar & " y se compraron " & CantProd)
        Return errores.ToString()
    End Function
End Class
