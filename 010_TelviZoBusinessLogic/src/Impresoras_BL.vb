''' <summary>Printers (impresoras) the warehouse and the register print on.</summary>
Public Class Impresoras_BL

    Private Const Columnas As String = "SELECT idimpresora, codigo, marca, ruta, observaciones, uso, cantidad_columnas, codigo_estado, idauditoria FROM impresoras"

    Public Function traerImpresoras() As DataTable
        Return Datos.Tabla(Columnas & " WHERE codigo_estado = '01' ORDER BY idimpresora")
    End Function

    Public Function traerimpresoraPoriD(ByVal IdImpresora As Object) As Impresoras_BE
        Return If(Datos.Obtener(Of Impresoras_BE)(Columnas & " WHERE idimpresora = @id", "@id", CInt(Val(If(IdImpresora, 0)))), New Impresoras_BE)
    End Function

    Public Function eliminar(ByVal IdImpresora As Object) As Boolean
        Return Datos.Ejecutar("DELETE FROM impresoras WHERE idimpresora = @id", "@id", CInt(Val(If(IdImpresora, 0)))) > 0
    End Function

End Class
