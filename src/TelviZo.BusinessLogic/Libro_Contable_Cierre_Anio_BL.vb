''' <summary>Closed periods of each book (libro_contable_cierre): no voucher may be written in them.</summary>
Public Class Libro_Contable_Cierre_Anio_BL

    ''' <summary>"S" when the year and month are closed for the book, else "N".</summary>
    Public Shared Function Obtener_Periodo_Cerrado(ByVal Anio As Object, ByVal Mes As Object, ByVal Codigo_Libro As Object) As String
        Return CStr(If(Datos.Escalar("SELECT flag_cerrado FROM libro_contable_cierre WHERE anio = @a AND mes = @m AND codigo_libro = @l",
                                     "@a", CInt(Val(If(Anio, 0))), "@m", CInt(Val(If(Mes, 0))), "@l", CStr(If(Codigo_Libro, ""))), "N"))
    End Function

End Class
