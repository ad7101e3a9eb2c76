''' <summary>Operators (operador); Filtro is given SQL.</summary>
Public Class Operadores_BL

    ''' <summary>
    ''' The WHERE 1 = 1 base lets whatever Datos.Filtro returns for Filtro be appended straight
    ''' after it. Rows come back sorted by operator name.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT idoperador, operador FROM operador WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY operador")
    End Function

    Public Shared Function Obtener(ByVal IdOperador As Integer) As Operadores_BE
        Return Datos.Obtener(Of Operadores_BE)("SELECT idoperador, operador FROM operador WHERE idoperador = @id", "@id", IdOperador)
    End Function

    Public Shared Function Nuevo(ByVal BE As Operadores_BE) As Boolean
        ' The id returned by the insert is written back into BE, so the caller's object carries
        ' its new key.
        BE.IdOperador = Datos.Insertar("INSERT INTO operador (operador) VALUES (@Operador)", Datos.DeBE(BE))
        ' A returned id of 0 or less makes the method report False.
        Return BE.IdOperador > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Operadores_BE) As Boolean
        ' True only when a row with BE.IdOperador exists and was updated; an unknown id gives
        ' False.
        Return Datos.Ejecutar("UPDATE operador SET operador = @Operador WHERE idoperador = @IdOperador", Datos.DeBE(BE)) > 0
    End Function

End Class
