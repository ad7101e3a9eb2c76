''' <summary>Machinery (maquinaria) and what is consumed for it: warehouse outputs (kardex / detalle_kardex of group 2) whose lines name idmaquinaria.</summary>
Public Class ConsumoMaquinaria_BL

    ''' <summary>
    ''' Lists every machine in any state, annulled ones included; the LEFT JOIN keeps a machine
    ''' whose codigo_estado has no row in estado, with estado left null.
    ''' </summary>
    Public Shared Function traerMaquinarias() As DataTable
        Return Datos.Tabla("SELECT m.idmaquinaria, m.codigo, m.descripcion, m.modelo, m.marca, m.serie, m.codigo_estado, e.estado, m.idauditoria FROM maquinaria m " &
                           "LEFT JOIN estado e ON e.codigo_estado = m.codigo_estado ORDER BY m.codigo")
    End Function

    ''' <summary>Active machines (idmaquinaria, maquinaria = code - description).</summary>
    Public Shared Function cbMaquinarias() As DataTable
        ' Only state '01' is listed, so machines annulled by anulado (state '05') drop out of the
        ' combo; under standard SQL the || label is null if codigo or descripcion is null.
        Return Datos.Tabla("SELECT idmaquinaria, codigo || ' - ' || descripcion AS maquinaria, codigo, descripcion FROM maquinaria WHERE codigo_estado = '01' ORDER BY codigo")
    End Function

    Public Shared Function traerMaquinariaPorID(ByVal IdMaquinaria As Object) As DataTable
        ' Nothing or a non-numeric value becomes 0 through Val, so the query just returns no rows
        ' instead of failing on the conversion.
        Return Datos.Tabla("SELECT idmaquinaria, codigo, descripcion, modelo, marca, serie FROM maquinaria WHERE idmaquinaria = @id", "@id", CInt(Val(If(IdMaquinaria, 0))))
    End Function

    Public Shared Function traerMaquinariaPorID2(ByVal IdMaquinaria As Integer) As Maquinarias_BE
        ' Unlike traerMaquinariaPorID, this reads every column and maps it onto the entity through
        ' Datos.Obtener.
        Return Datos.Obtener(Of Maquinarias_BE)("SELECT * FROM maquinaria WHERE idmaquinaria = @id", "@id", IdMaquinaria)
    End Function

    Public Shared Function nuevo(ByVal BE As Maquinarias_BE) As Boolean
        ' The audit record is created first so its id is already on BE when Datos.DeBE builds the
        ' insert parameters.
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' A null state on the entity becomes '01', the active state cbMaquinarias lists.
        BE.Idmaquinaria = Datos.Insertar("INSERT INTO maquinaria (codigo, descripcion, modelo, marca, serie, codigo_estado, idauditoria) VALUES (@Codigo, @Descripcion, @Modelo, @Marca, " &
                                         "@Serie, COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
        ' Success means the insert gave back a positive id.
        Return BE.Idmaquinaria > 0
    End Function

    Public Shared Function actualizar(ByVal BE As Maquinarias_BE) As Boolean
        ' The id Datos.Auditar returns replaces the entity's one before DeBE reads it, so the
        ' update stores it.
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        ' A null state keeps the stored one; the result is True only if a row with that id was
        ' updated.
        Return Datos.Ejecutar("UPDATE maquinaria SET codigo = @Codigo, descripcion = @Descripcion, modelo = @Modelo, marca = @Marca, serie = @Serie, " &
                              "codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @Idauditoria WHERE idmaquinaria = @Idmaquinaria", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function anulado(ByVal IdMaquinaria As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulling only sets state '05' and a new audit id, so the row remains for joins such as
        ' listaConsumoMaquinaria's.
        Return Datos.Ejecutar("UPDATE maquinaria SET codigo_estado = '05', idauditoria = @aud WHERE idmaquinaria = @id",
                              "@aud", Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION"), "@id", CInt(Val(If(IdMaquinaria, 0)))) > 0
    End Function

    ''' <summary>Lines of the warehouse documents of the dates consumed for a machine.</summary>
    Public Shared Function listaConsumoMaquinaria(ByVal FechaInicio As Date, ByVal FechaFin As Date) As DataTable
        ' Both sides are cast to date, so the whole last day counts: FechaFin on the 31st includes
        ' a document at 18:00 that day. Inner joins keep only lines tied to an existing machine,
        ' annulled documents are left out, and documento joins series and number, e.g. 1 and 245
        ' give "1-245".
        Return Datos.Tabla("SELECT EXTRACT(YEAR FROM k.fecha) AS anio, k.fecha, k.codigo_documento AS tipo, CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS documento, " &
            "k.numero_documento, k.nombre AS persona, k.usuario_creador AS usuario_solicitante, d.codigo_producto, p.producto, d.cantidad, d.costo_movimiento, m.codigo, " &
            "m.descripcion AS descripcion_maquina, m.marca, m.modelo, m.serie FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex JOIN maquinaria m ON m.idmaquinaria = d.idmaquinaria " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' AND CAST(k.fecha AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) " &
            "ORDER BY k.fecha, m.codigo", "@fi", FechaInicio, "@ff", FechaFin)
    End Function

End Class
