' Reads per-store stock limits through the base dialog, whose product check flags unknown codes.
' Validar also requires the store and the maximum. When the user accepts, Procesar saves each row
' through ParametroMaximo_BL and reports how many rows were saved.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Imports the maximum and minimum stock of products per store (idlocal, codigo_producto, parametro_maximo,
''' parametro_minimo) and saves them: a pair already held is updated, a new one inserted.</summary>
Public Class ImportarLocalProducto
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar parámetros máximos por local"
        Columna("idlocal", GetType(Integer))
        Columna("codigo_producto", GetType(String))
        Columna("parametro_maximo", GetType(Decimal))
        Columna("parametro_minimo", GetType(Decimal))
    End Sub

    Protected Overrides Function Validar(ByVal TB As DataTable) As String
        ' The base check lists unknown products and fills in empty names, and this method appends
        ' its own problems to that text.
        Dim errores = MyBase.Validar(TB)
        For Each r As DataRow In TB.Rows
            If IsDBNull(r("idlocal")) OrElse IsDBNull(r("parametro_maximo")) Then errores &= "Producto " & CStr(r("codigo_producto")) & ": falta el local o el máximo" & vbCrLf
        Next
        Return errores
    End Function

    Protected Overrides Function Procesar(ByVal TB As DataTable) As Boolean
        Dim n As Integer = 0
        For Each r As DataRow In TB.Rows
            Dim BE As New ParametroMaximo_BE
            BE.IdLocal = r("idlocal")
            BE.Codigo_Producto = r("codigo_producto")
            BE.ParametroMaximo = r("parametro_maximo")
            ' A missing minimum is saved as 0.
            BE.ParametroMinimo = If(IsDBNull(r("parametro_minimo")), 0D, r("parametro_minimo"))
            ' An existing store/product pair is updated and a new one inserted; only calls that
            ' return True are counted.
            If If(ParametroMaximo_BL.Obtener(BE.IdLocal, BE.Codigo_Producto) Is Nothing, ParametroMaximo_BL.Nuevo(BE), ParametroMaximo_BL.Actualiza(BE)) Then n += 1
        Next
        AlertControl1.Show(Me, "Importación", "Se grabaron " & n & " de " & TB.Rows.Count & " parámetros", "OK", My.Resources.ok)
        ' Returns True even when some saves failed, so the dialog still closes with Tag "1";
        ' failures show only in the count.
        Return True
    End Function
End Class
