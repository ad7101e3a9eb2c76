''' <summary>Sales channels (canal) of customers, with their price type and discount.</summary>
Public Class Canal_BL

    Public Shared Function traerCanales() As DataTable
        ' Lists every channel except those with estado '05'.
        Return Datos.Tabla("SELECT a.idcanal, a.canal, a.abreviado, a.flag_precio, a.tipo_precios, a.porc_descuento, a.codigo_estado, a.idauditoria FROM canal a " &
                           "WHERE a.codigo_estado <> '05' ORDER BY a.canal")
    End Function

    Public Function traerCanalPoriD(ByVal IdCanal As Object) As Canal_BE
        ' Returns an empty Canal_BE instead of Nothing when the id is not found.
        Return If(Datos.Obtener(Of Canal_BE)("SELECT * FROM canal WHERE idcanal = @id", "@id", CInt(Val(If(IdCanal, 0)))), New Canal_BE)
    End Function

    Public Function nuevo(ByVal BE As Canal_BE) As Boolean
        ' The audit record is created first so that its id is saved with the new row.
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' Defaults a missing flag_precio to 'N' and a missing estado to '01'; the new id goes back
        ' into BE.
        BE.Idcanal = Datos.Insertar("INSERT INTO canal (canal, abreviado, flag_precio, tipo_precios, porc_descuento, codigo_estado, idauditoria) VALUES (@Canal, @Abreviado, " &
                                    "COALESCE(@Flag_precio, 'N'), @Tipo_precios, @Porc_descuento, COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
        Return BE.Idcanal > 0
    End Function

    Public Function actualizar(ByVal BE As Canal_BE) As Boolean
        ' Adds a MODIFICACION movement under the channel's audit id and stores the returned id. A
        ' null flag_precio or estado keeps the stored value.
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE canal SET canal = @Canal, abreviado = @Abreviado, flag_precio = COALESCE(@Flag_precio, flag_precio), tipo_precios = @Tipo_precios, " &
                              "porc_descuento = @Porc_descuento, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @Idauditoria WHERE idcanal = @Idcanal", Datos.DeBE(BE)) > 0
    End Function

End Class
