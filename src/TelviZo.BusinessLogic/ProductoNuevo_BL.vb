Imports System.Collections.Generic

''' <summary>Product data loaded from a spreadsheet (the descriptive columns of producto) and the packaging of a product.</summary>
Public Class ProductoNuevo_BL

    Private Shared ReadOnly Descriptivas As String() = {"producto", "codigo_padre", "producto_padre", "codigo_marca", "marca", "linea", "sublinea", "categoria", "coleccion",
                                                         "temporada", "color", "talla", "origen", "precio"}

    ''' <summary>The box (C) or bottle (B) product of a product.</summary>
    Public Shared Function buscarCodigoEnvase(ByVal Codigo_Producto As Object, ByVal Tipo As Object) As Producto_BE
        Return Producto_BL.buscarCodigoEnvase(Codigo_Producto, CStr(If(Tipo, "")))
    End Function

    ''' <summary>Writes the descriptive columns of each row (codigo_producto and any of producto, marca, linea ... precio) onto its product,
    ''' adding the products that don't exist yet.</summary>
    Public Shared Sub DetalleProductos(ByVal dt As DataTable)
        If dt Is Nothing OrElse Not dt.Columns.Contains("codigo_producto") Then Return
        Dim columnas = Array.FindAll(Descriptivas, Function(c) dt.Columns.Contains(c))
        Using l As New Datos.Lote()
            For Each r As DataRow In dt.Rows
                If r.RowState = DataRowState.Deleted OrElse r.IsNull("codigo_producto") OrElse CStr(r("codigo_producto")).Trim() = "" Then Continue For
                Dim p As New List(Of Object) From {"@codigo_producto", CStr(r("codigo_producto")).Trim()}
                For Each c In columnas
                    p.Add("@" & c)
                    If r.IsNull(c) Then
                        p.Add(Nothing)
                    ElseIf c = "precio" Then
                        p.Add(CDec(Val(r(c))))
                    ElseIf c = "codigo_marca" Then
                        p.Add(CInt(Val(r(c))))
                    Else
                        p.Add(CStr(r(c)))
                    End If
                Next
                l.Ejecutar("INSERT INTO producto (codigo_producto) SELECT @codigo_producto WHERE NOT EXISTS (SELECT 1 FROM producto WHERE codigo_producto = @codigo_producto)", p.ToArray())
                If columnas.Length > 0 Then
                    l.Ejecutar("UPDATE producto SET " & String.Join(", ", Array.ConvertAll(columnas, Function(c) c & " = @" & c)) & " WHERE codigo_producto = @codigo_producto", p.ToArray())
                End If
            Next
            l.Confirmar()
        End Using
    End Sub

End Class
