''' <summary>Pattern makers of the development orders (patronista).</summary>
Public Class Patronistas_BL

    Public Shared Function Lista_CB() As DataTable
        ' Only active pattern makers (01) are listed, by name.
        Return Datos.Tabla("SELECT codigo_patronista, patronista FROM patronista WHERE codigo_estado = '01' ORDER BY patronista")
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT codigo_patronista, patronista, abreviado, codigo_estado, idauditoria FROM patronista ORDER BY patronista")
    End Function

    Public Shared Function Obtener(ByVal CodigoPatronista As Integer) As Patronistas_BE
        Return Datos.Obtener(Of Patronistas_BE)("SELECT codigo_patronista, patronista, abreviado, codigo_estado, idauditoria FROM patronista WHERE codigo_patronista = @id", "@id", CodigoPatronista)
    End Function

    Public Shared Function Nuevo(ByVal BE As Patronistas_BE) As Boolean
        ' No Datos.Lote is used here, so the audit record and the insert are separate calls.
        BE.idauditoria = Datos.Auditar(0, "CREACION")
        ' The generated id is kept as text in codigo_patronista. A null state becomes 01.
        BE.codigo_patronista = CStr(Datos.Insertar("INSERT INTO patronista (patronista, abreviado, codigo_estado, idauditoria) VALUES (@patronista, @abreviado, COALESCE(@codigo_estado, '01'), " &
                                                   "@idauditoria)", Datos.DeBE(BE)))
        ' Success means the id reads as a number above 0; Val of empty text is 0, which gives
        ' False.
        Return Val(BE.codigo_patronista) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Patronistas_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' The key is Val of codigo_patronista, so non-numeric text gives 0 and matches no row, and
        ' the method returns False. A null codigo_estado keeps the current state.
        Return Datos.Ejecutar("UPDATE patronista SET patronista = @patronista, abreviado = @abreviado, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria " &
                              "WHERE codigo_patronista = @id", Datos.DeBE(BE, "@id", CInt(Val(BE.codigo_patronista)))) > 0
    End Function

End Class
