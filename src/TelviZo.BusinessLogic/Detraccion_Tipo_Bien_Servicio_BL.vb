''' <summary>Kinds of goods and services subject to detraction (detraccion_tipo_bien_servicio) with their percentage and threshold.</summary>
Public Class Detraccion_Tipo_Bien_Servicio_BL

    ''' <summary>
    ''' Every row, whatever its state, sorted by code.
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT codigo_detraccion, descripcion, porcentaje, flag_editar_porcentaje, flag_editar_importe, tope_detraccion, codigo_estado, idauditoria " &
                           "FROM detraccion_tipo_bien_servicio ORDER BY codigo_detraccion")
    End Function

    Public Shared Function Obtener(ByVal Codigo_Detraccion As Object) As Detraccion_Tipo_Bien_Servicio_BE
        ' Never returns Nothing: a missing code gives an empty BE, and a Nothing code is searched
        ' as "".
        Return If(Datos.Obtener(Of Detraccion_Tipo_Bien_Servicio_BE)("SELECT * FROM detraccion_tipo_bien_servicio WHERE codigo_detraccion = @c", "@c", CStr(If(Codigo_Detraccion, ""))),
                  New Detraccion_Tipo_Bien_Servicio_BE)
    End Function

    ''' <summary>Inserts the kind; one that comes with no code of its own (the screen's new record) takes the next number.</summary>
    Public Shared Function Nuevo(ByVal BE As Detraccion_Tipo_Bien_Servicio_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(0, "CREACION")
        ' Only all-digit codes are taken into account (the PostgreSQL ~ regex match). The highest
        ' one plus 1 is left-padded to three digits: a highest code of "017" gives "018", and none
        ' gives "001".
        If String.IsNullOrEmpty(BE.Codigo_Detraccion) Then BE.Codigo_Detraccion = CStr(Datos.Escalar("SELECT LPAD(CAST(COALESCE(MAX(CAST(codigo_detraccion AS int)), 0) + 1 AS varchar(3)), 3, '0') " &
            "FROM detraccion_tipo_bien_servicio WHERE codigo_detraccion ~ '^[0-9]+$'"))
        Return Datos.Ejecutar("INSERT INTO detraccion_tipo_bien_servicio (codigo_detraccion, descripcion, porcentaje, flag_editar_porcentaje, flag_editar_importe, tope_detraccion, " &
                              "codigo_estado, idauditoria) VALUES (@Codigo_Detraccion, @Descripcion, @Porcentaje, @Flag_Editar_Porcentaje, @Flag_Editar_Importe, @Tope_Detraccion, " &
                              "COALESCE(@Codigo_Estado, '01'), @IdAuditoria)", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Detraccion_Tipo_Bien_Servicio_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' The code is the key and is never changed. A Nothing state keeps the stored state.
        Return Datos.Ejecutar("UPDATE detraccion_tipo_bien_servicio SET descripcion = @Descripcion, porcentaje = @Porcentaje, flag_editar_porcentaje = @Flag_Editar_Porcentaje, " &
                              "flag_editar_importe = @Flag_Editar_Importe, tope_detraccion = @Tope_Detraccion, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), " &
                              "idauditoria = @IdAuditoria WHERE codigo_detraccion = @Codigo_Detraccion", Datos.DeBE(BE)) > 0
    End Function

End Class
