''' <summary>Ports of arrival of imports (table puerto).</summary>
Public Class Puerto_BL

    ''' <summary>The ports not annulled (idpuerto, concepto, abreviado ...).</summary>
    Public Function traerTodos() As DataTable
        ' Annulled ports ('05') are left out; idpuerto is also returned as idimportacion_concepto.
        Return Datos.Tabla("SELECT idpuerto, idpuerto AS idimportacion_concepto, concepto, abreviado, codigo_estado, idauditoria FROM puerto WHERE codigo_estado <> '05' ORDER BY concepto")
    End Function

    Public Function traerPoriD(ByVal Id As Object) As Puerto_BE
        ' A missing row gives an empty entity.
        Return If(Datos.Obtener(Of Puerto_BE)("SELECT * FROM puerto WHERE idpuerto = @id", "@id", FilasCompras.Id(Id)), New Puerto_BE)
    End Function

    Public Function nuevo(ByVal BE As Puerto_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "CREACION")
        ' A null codigo_estado defaults to '01'.
        BE.idpuerto = Datos.Insertar("INSERT INTO puerto (concepto, abreviado, codigo_estado, idauditoria) VALUES (@concepto, @abreviado, COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
        Return BE.idpuerto > 0
    End Function

    Public Function actualizar(ByVal BE As Puerto_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' A null codigo_estado keeps the stored state.
        Return Datos.Ejecutar("UPDATE puerto SET concepto = @concepto, abreviado = @abreviado, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria " &
                              "WHERE idpuerto = @idpuerto", Datos.DeBE(BE)) > 0
    End Function

    Public Function anular(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulling sets state '05' and records an ANULADO audit built on the given audit id; both
        ' ids are converted by FilasCompras.Id.
        Return Datos.Ejecutar("UPDATE puerto SET codigo_estado = '05', idauditoria = @a WHERE idpuerto = @id", "@a", Datos.Auditar(FilasCompras.Id(IdAuditoria), "ANULADO"), "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
