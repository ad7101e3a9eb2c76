Imports TelviZo.BusinessEntities.Definiciones

''' <summary>Imports the counted quantities of a stock count: product, quantity (and zone); the rows are numbered in sheet order.</summary>
Public Class Importar_TomaInventario
    Inherits Importar_Excel

    Public Property Tipo_Validador As eImportar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar toma de inventario"
        Columna("secuencia", GetType(Integer))
        Columna("codigo_producto", GetType(String))
        Columna("producto", GetType(String))
        Columna("cantidad", GetType(Decimal))
        Columna("idzona", GetType(Integer))
    End Sub

    Protected Overrides Function Validar(ByVal TB As DataTable) As String
        Dim errores = MyBase.Validar(TB)
        For i = 0 To TB.Rows.Count - 1
            TB.Rows(i)("secuencia") = i + 1
            If IsDBNull(TB.Rows(i)("cantidad")) OrElse TB.Rows(i)("cantidad") < 0 Then errores &= "Fila " & (i + 1) & ": cantidad no válida" & vbCrLf
        Next
        Return errores
    End Function
End Class
