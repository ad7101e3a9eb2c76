''' <summary>Shipment types of imports (table tipo_embarque).</summary>
Public Class TipoEmbarque_BL

    ''' <summary>The shipment types not annulled (idtipo_embarque, concepto, abreviado ...).</summary>
    Public Function traerTodos() As DataTable
        ' Annulment only sets codigo_estado to '05' (see anular), so this list hides annulled
        ' types and keeps every other state.
        Return Datos.Tabla("SELECT idtipo_embarque, concepto, abreviado, codigo_estado, idauditoria FROM tipo_embarque WHERE codigo_estado <> '05' ORDER BY concepto")
    End Function

    Public Function traerPoriD(ByVal Id As Object) As TipoEmbarque_BE
        ' When no row matches, an empty TipoEmbarque_BE comes back instead of Nothing, so callers
        ' can read its properties without a null check.
        Return If(Datos.Obtener(Of TipoEmbarque_BE)("SELECT * FROM tipo_embarque WHERE idtipo_embarque = @id", "@id", FilasCompras.Id(Id)), New TipoEmbarque_BE)
    End Function

    Public Function nuevo(ByVal BE As TipoEmbarque_BE) As Boolean
        ' The audit record is written first so that its id can be stored with the new row; the
        ' BE's current idauditoria is passed on to Auditar.
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "CREACION")
        ' A null codigo_estado is stored as '01'. Success means the insert returned an id above
        ' zero.
        BE.idtipo_embarque = Datos.Insertar("INSERT INTO tipo_embarque (concepto, abreviado, codigo_estado, idauditoria) VALUES (@concepto, @abreviado, COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
        Return BE.idtipo_embarque > 0
    End Function

    Public Function actualizar(ByVal BE As TipoEmbarque_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' A null codigo_estado keeps the stored state. The call succeeds only when at least one
        ' row was updated.
        Return Datos.Ejecutar("UPDATE tipo_embarque SET concepto = @concepto, abreviado = @abreviado, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria " &
                              "WHERE idtipo_embarque = @idTipo_Embarque", Datos.DeBE(BE)) > 0
    End Function

    Public Function anular(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' The row is kept with state '05', which hides it from traerTodos. The audit id given is
        ' carried into an "ANULADO" audit entry.
        Return Datos.Ejecutar("UPDATE tipo_embarque SET codigo_estado = '05', idauditoria = @a WHERE idtipo_embarque = @id", "@a", Datos.Auditar(FilasCompras.Id(IdAuditoria), "ANULADO"), "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
