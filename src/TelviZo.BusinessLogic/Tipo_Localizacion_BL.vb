''' <summary>Kinds of location (tipo_localizacion) and their level.</summary>
Public Class Tipo_Localizacion_BL

    Public Shared Function Listar_Tipo_Localizacion() As DataTable
        ' DESNIVEL is a label built from the level, for example nivel 2 gives "NIVEL 2". Rows are
        ' sorted by level, then by name.
        Return Datos.Tabla("SELECT idtipo_localizacion AS IDTIPO_LOCALIZACION, tipo_localizacion AS TIPO_LOCALIZACION, nivel AS NIVEL, 'NIVEL ' || CAST(nivel AS varchar(5)) AS DESNIVEL " &
                           "FROM tipo_localizacion ORDER BY nivel, tipo_localizacion")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As TipoLocalizacion_BE
        ' Here a missing row is not replaced by an empty object.
        Return Datos.Obtener(Of TipoLocalizacion_BE)("SELECT idtipo_localizacion, tipo_localizacion, nivel FROM tipo_localizacion WHERE idtipo_localizacion = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As TipoLocalizacion_BE) As Boolean
        ' No audit entry is written for this table. Success means the new id is above zero.
        BE.IdTipo_Localizacion = Datos.Insertar("INSERT INTO tipo_localizacion (tipo_localizacion, nivel) VALUES (@Tipo_Localizacion, @Nivel)", Datos.DeBE(BE))
        Return BE.IdTipo_Localizacion > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As TipoLocalizacion_BE) As Boolean
        ' Success means at least one row was updated.
        Return Datos.Ejecutar("UPDATE tipo_localizacion SET tipo_localizacion = @Tipo_Localizacion, nivel = @Nivel WHERE idtipo_localizacion = @IdTipo_Localizacion", Datos.DeBE(BE)) > 0
    End Function

End Class
