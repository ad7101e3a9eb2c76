''' <summary>Printers (impresoras) the warehouse and the register print on.</summary>
Public Class Impresoras_BL

    ''' <summary>
    ''' Both reads start from this SELECT, so the list and the single lookup return the same
    ''' columns; each caller appends its own WHERE and ORDER BY after it.
    ''' </summary>
    Private Const Columnas As String = "SELECT idimpresora, codigo, marca, ruta, observaciones, uso, cantidad_columnas, codigo_estado, idauditoria FROM impresoras"

    Public Function traerImpresoras() As DataTable
        ' Only rows whose codigo_estado is '01' are listed, in id order.
        Return Datos.Tabla(Columnas & " WHERE codigo_estado = '01' ORDER BY idimpresora")
    End Function

    Public Function traerimpresoraPoriD(ByVal IdImpresora As Object) As Impresoras_BE
        ' Nothing becomes 0 and Val reads the leading number of the text ("12abc" gives 12, ""
        ' gives 0); when no row matches, a new empty Impresoras_BE is returned instead of Nothing.
        Return If(Datos.Obtener(Of Impresoras_BE)(Columnas & " WHERE idimpresora = @id", "@id", CInt(Val(If(IdImpresora, 0)))), New Impresoras_BE)
    End Function

    Public Function nuevo(ByVal BE As Impresoras_BE) As Integer
        ' The audit entry is made first (0 starts a new trail) so its id can go into the insert.
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' New rows always get state '01', and the generated id is written back into BE.
        BE.Idimpresora = Datos.Insertar("INSERT INTO impresoras (codigo, marca, ruta, observaciones, uso, cantidad_columnas, codigo_estado, idauditoria) " &
                                        "VALUES (@Codigo, @Marca, @Ruta, @Observaciones, @Uso, @Cantidad_columnas, '01', @Idauditoria)", Datos.DeBE(BE))
        Return BE.Idimpresora
    End Function

    Public Function actualizar(ByVal BE As Impresoras_BE) As Boolean
        ' This continues BE's existing audit trail, and the new audit id is saved with the update.
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE impresoras SET codigo = @Codigo, marca = @Marca, ruta = @Ruta, observaciones = @Observaciones, uso = @Uso, " &
                              "cantidad_columnas = @Cantidad_columnas, idauditoria = @Idauditoria WHERE idimpresora = @Idimpresora", Datos.DeBE(BE)) > 0
    End Function

    Public Function eliminar(ByVal IdImpresora As Object) As Boolean
        ' This is a hard delete that converts the id as the lookup does, and it returns False when
        ' no row has that id.
        Return Datos.Ejecutar("DELETE FROM impresoras WHERE idimpresora = @id", "@id", CInt(Val(If(IdImpresora, 0)))) > 0
    End Function

End Class
