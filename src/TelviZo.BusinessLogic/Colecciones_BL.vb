''' <summary>Collections of products (table coleccion).</summary>
Public Class Colecciones_BL

    ''' <summary>
    ''' Each query appends its own WHERE or ORDER BY to this text, so it must end right after the
    ''' table name.
    ''' </summary>
    Private Const Columnas As String = "SELECT idcoleccion, coleccion, abreviado, codigo_estado, idauditoria FROM coleccion"

    Public Shared Function Lista_CB() As DataTable
        ' Only rows whose codigo_estado is '01' are returned, sorted by name. Listar_Todos below
        ' returns every state.
        Return Datos.Tabla(Columnas & " WHERE codigo_estado = '01' ORDER BY coleccion")
    End Function

    Public Shared Function Listar_Todos(Optional ByVal Flag As Boolean = False) As DataTable
        Return Datos.Tabla(Columnas & " ORDER BY coleccion")
    End Function

    Public Shared Function Obtener(ByVal IdColeccion As Object, Optional ByVal Flag As Boolean = False) As Colecciones_BE
        ' A null id becomes 0 through If, and Val turns non-numeric text into 0. When no row
        ' matches, an empty entity is returned, not Nothing.
        Return If(Datos.Obtener(Of Colecciones_BE)(Columnas & " WHERE idcoleccion = @id", "@id", CInt(Val(If(IdColeccion, 0)))), New Colecciones_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Colecciones_BE, Optional ByVal Flag As Boolean = False) As Boolean
        Using l As New Datos.Lote()
            ' The audit record is opened first so its id is stored with the new row. In SQL, a
            ' null codigo_estado falls back to '01'.
            Dim aud = l.Auditar(0, "CREACION")
            BE.idcoleccion = l.Insertar("INSERT INTO coleccion (coleccion, abreviado, codigo_estado, idauditoria) VALUES (@coleccion, @abreviado, COALESCE(@codigo_estado, '01'), @aud)",
                                        Datos.DeBE(BE, "@aud", aud))
            l.Confirmar()
        End Using
        ' Success means that Insertar gave back an id above 0.
        Return BE.idcoleccion > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Colecciones_BE) As Boolean
        Using l As New Datos.Lote()
            ' The row's stored audit id goes to Auditar with the MODIFICACION label. The result is
            ' true only when the UPDATE matched a row.
            Dim aud = l.Auditar(CInt(Val(BE.idauditoria)), "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE coleccion SET coleccion = @coleccion, abreviado = @abreviado, codigo_estado = @codigo_estado, idauditoria = @aud WHERE idcoleccion = @idcoleccion",
                               Datos.DeBE(BE, "@aud", aud))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
