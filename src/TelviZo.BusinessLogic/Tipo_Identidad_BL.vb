''' <summary>Kinds of identity document (table tipo_identidad: DNI, RUC, passport ...).</summary>
Public Class Tipo_Identidad_BL

    ''' <summary>Active kinds for combos (tipo_identidad, identidad, abreviado, flag_validacion, codigo_sunat).</summary>
    Public Shared Function Lista_CB() As DataTable
        ' Only active kinds are listed, in code order.
        Return Datos.Tabla("SELECT tipo_identidad, identidad, abreviado, flag_validacion, codigo_sunat, codigo_estado, idauditoria FROM tipo_identidad " &
                           "WHERE codigo_estado = '01' ORDER BY tipo_identidad")
    End Function

    Public Shared Function Obtener(ByVal Tipo_Identidad As String) As Tipo_Identidad_BE
        ' Unlike the other lookups, no empty object replaces a missing row, so callers get
        ' Datos.Obtener's result as it is.
        Return Datos.Obtener(Of Tipo_Identidad_BE)("SELECT * FROM tipo_identidad WHERE tipo_identidad = @t", "@t", Tipo_Identidad)
    End Function

    Public Shared Function Nuevo(ByVal BE As Tipo_Identidad_BE) As Boolean
        ' The BE's existing audit id is passed on to the "CREACION" entry.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' The tipo_identidad key is supplied by the caller, not generated. A null state is stored
        ' as '01'.
        Return Datos.Ejecutar("INSERT INTO tipo_identidad (tipo_identidad, identidad, abreviado, flag_validacion, codigo_sunat, codigo_estado, idauditoria) " &
                              "VALUES (@Tipo_Identidad, @Identidad, @Abreviado, @Flag_Validacion, @Codigo_Sunat, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Tipo_Identidad_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' The key tipo_identidad is only matched and never changed. A null state keeps the stored
        ' one.
        Return Datos.Ejecutar("UPDATE tipo_identidad SET identidad = @Identidad, abreviado = @Abreviado, flag_validacion = @Flag_Validacion, codigo_sunat = @Codigo_Sunat, " &
                              "codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), idauditoria = @IdAuditoria WHERE tipo_identidad = @Tipo_Identidad", Datos.DeBE(BE)) > 0
    End Function

End Class
