' Keeps a customer's consignment terms as a header row plus numbered brand and category lines,
' which traerMarca and traerCategoria read back in sequence order. nuevo and actualizar write the
' header and then every line inside one Datos.Lote, calling Confirmar only after the last
' statement. actualizar deletes all brand and category lines and rebuilds them from the given
' tables through Lineas, so those tables must hold the complete current set. anula only marks the
' header 05, while eliminar removes the lines before the header in a single batch.
Imports System.Collections.Generic

''' <summary>Consignment terms per customer (consignacion_parametro): the insured share for the period, in general or per
''' brand (consignacion_parametro_marca) and category (consignacion_parametro_categoria).</summary>
Public Class ConsignacionParametros_BL

    Public Function traerTodos(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' The period condition from Pedidos_BL.Periodo is applied to fecha_inicio, with the newest
        ' terms first. There is no state filter, so annulled terms are listed too.
        Return Datos.Tabla("SELECT a.idconsignacion_parametro, a.idpersona, p.persona, a.idtipo_consignacion AS ""IDTIPO_CONSIGNACION"", a.flag_marca, a.fecha_inicio, a.fecha_fin, " &
                           "a.porc_asegurado, a.codigo_estado, e.estado, a.idauditoria FROM consignacion_parametro a LEFT JOIN persona p ON p.idpersona = a.idpersona " &
                           "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_inicio") &
                           " ORDER BY a.fecha_inicio DESC", "@ini", FechaIni, "@fin", FechaFin)
    End Function

    Public Function traerPorID(ByVal Id As Object) As ConsignacionParametros_BE
        ' A missing or non-numeric Id becomes 0. With no match, an empty entity is returned
        ' instead of Nothing.
        Return If(Datos.Obtener(Of ConsignacionParametros_BE)("SELECT * FROM consignacion_parametro WHERE idconsignacion_parametro = @id", "@id", CInt(Val(If(Id, 0)))), New ConsignacionParametros_BE)
    End Function

    Public Function traerMarca(ByVal Id As Object) As DataTable
        Return Datos.Tabla("SELECT a.idconsignacion_parametro, a.secuencia, a.codigo_marca, m.marca, a.porc_asegurado, a.flag_marca FROM consignacion_parametro_marca a LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca " &
                           "WHERE a.idconsignacion_parametro = @id ORDER BY a.secuencia", "@id", CInt(Val(If(Id, 0))))
    End Function

    Public Function traerCategoria(ByVal Id As Object) As DataTable
        ' Category lines carry their own codigo_marca, so a category share can be tied to one
        ' brand.
        Return Datos.Tabla("SELECT a.idconsignacion_parametro, a.secuencia, a.codigo_marca, a.idcategoria, c.categoria, a.porc_asegurado FROM consignacion_parametro_categoria a LEFT JOIN familia_categoria c ON c.idcategoria = a.idcategoria " &
                           "WHERE a.idconsignacion_parametro = @id ORDER BY a.secuencia", "@id", CInt(Val(If(Id, 0))))
    End Function

    ''' <summary>Adds the terms with the brands and categories of the tables (columns codigo_marca / idcategoria, porc_asegurado).</summary>
    Public Function nuevo(ByVal BE As ConsignacionParametros_BE, ByVal TBMarca As DataTable, ByVal TBCategorias As DataTable) As Boolean
        Using l As New Datos.Lote()
            ' The audit id must exist before the header insert, since that insert binds
            ' @idauditoria from BE.
            BE.idauditoria = l.Auditar(0, "CREACION")
            BE.idconsignacion_parametro = l.Insertar("INSERT INTO consignacion_parametro (idpersona, idtipo_consignacion, flag_marca, fecha_inicio, fecha_fin, porc_asegurado, idauditoria) " &
                "VALUES (@idpersona, @IDTIPO_CONSIGNACION, COALESCE(@flag_marca, 'N'), @fecha_inicio, @fecha_fin, @porc_asegurado, @idauditoria)", Datos.DeBE(BE))
            ' The lines use the header id just generated and run in the same batch, so an
            ' exception in any line leaves Confirmar unreached.
            Lineas(l, BE.idconsignacion_parametro, TBMarca, TBCategorias)
            l.Confirmar()
        End Using
        ' Success is judged on the header id alone.
        Return BE.idconsignacion_parametro > 0
    End Function

    Public Function actualizar(ByVal BE As ConsignacionParametros_BE, ByVal TBMarca As DataTable, ByVal TBCategorias As DataTable) As Boolean
        Using l As New Datos.Lote()
            BE.idauditoria = l.Auditar(BE.idauditoria, "MODIFICACION")
            ' n counts only the header rows updated. Even when no header matches, the lines of
            ' that id are still deleted and reinserted before Confirmar.
            Dim n = l.Ejecutar("UPDATE consignacion_parametro SET idpersona = @idpersona, idtipo_consignacion = @IDTIPO_CONSIGNACION, flag_marca = COALESCE(@flag_marca, flag_marca), " &
                "fecha_inicio = @fecha_inicio, fecha_fin = @fecha_fin, porc_asegurado = @porc_asegurado, idauditoria = @idauditoria WHERE idconsignacion_parametro = @idconsignacion_parametro", Datos.DeBE(BE))
            ' Lines are replaced wholesale rather than matched, so rows the caller removed
            ' disappear and secuencia is renumbered from 1.
            l.Ejecutar("DELETE FROM consignacion_parametro_marca WHERE idconsignacion_parametro = @id", "@id", BE.idconsignacion_parametro)
            l.Ejecutar("DELETE FROM consignacion_parametro_categoria WHERE idconsignacion_parametro = @id", "@id", BE.idconsignacion_parametro)
            Lineas(l, BE.idconsignacion_parametro, TBMarca, TBCategorias)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' A Nothing table inserts nothing. Rows marked Deleted are skipped, because reading their
    ''' current values would throw. The remaining rows are numbered 1, 2, 3 ... per table: brand
    ''' rows A, deleted B and C become secuencia 1 and 2.
    ''' </summary>
    Private Shared Sub Lineas(ByVal l As Datos.Lote, ByVal Id As Integer, ByVal TBMarca As DataTable, ByVal TBCategorias As DataTable)
        Dim s = 0
        If TBMarca IsNot Nothing Then
            For Each r As DataRow In TBMarca.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                s += 1
                ' codigo_marca must exist in every brand row, or the read throws. porc_asegurado
                ' and flag_marca go through Campo: a missing column or DBNull gives Nothing, so
                ' the share is stored as Val(Nothing) = 0 and the flag is passed as Nothing.
                l.Ejecutar("INSERT INTO consignacion_parametro_marca (idconsignacion_parametro, secuencia, codigo_marca, porc_asegurado, flag_marca) VALUES (@id, @s, @m, @p, @f)",
                           "@id", Id, "@s", s, "@m", CInt(Val(r("codigo_marca").ToString())), "@p", CDec(Val(Campo(r, "porc_asegurado"))), "@f", Campo(r, "flag_marca"))
            Next
        End If
        ' The counter restarts, so category lines are numbered from 1 independently of the brand
        ' lines.
        s = 0
        If TBCategorias IsNot Nothing Then
            For Each r As DataRow In TBCategorias.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                s += 1
                ' In category rows it is codigo_marca that is optional (0 when absent) and
                ' idcategoria that is required.
                l.Ejecutar("INSERT INTO consignacion_parametro_categoria (idconsignacion_parametro, secuencia, codigo_marca, idcategoria, porc_asegurado) VALUES (@id, @s, @m, @c, @p)",
                           "@id", Id, "@s", s, "@m", CInt(Val(Campo(r, "codigo_marca"))), "@c", CInt(Val(r("idcategoria").ToString())), "@p", CDec(Val(Campo(r, "porc_asegurado"))))
            Next
        End If
    End Sub

    Private Shared Function Campo(ByVal r As DataRow, ByVal c As String) As String
        ' Nothing is returned for an absent column as well as for DBNull, so tables without the
        ' optional columns can still be saved.
        If Not r.Table.Columns.Contains(c) OrElse IsDBNull(r(c)) Then Return Nothing
        Return r(c).ToString()
    End Function

    Public Function anula(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' The annulment opens its own audit entry from the given id, and a null IdAuditoria is
        ' passed as 0.
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        Return Datos.Ejecutar("UPDATE consignacion_parametro SET codigo_estado = '05', idauditoria = @aud WHERE idconsignacion_parametro = @id", "@aud", aud, "@id", CInt(Val(If(Id, 0)))) > 0
    End Function

    Public Function eliminar(ByVal Id As Object) As Boolean
        Using l As New Datos.Lote()
            ' Both line tables are cleared before the header, and all three deletes are confirmed
            ' together. n reports only whether the header row was deleted.
            Dim i = CInt(Val(If(Id, 0)))
            l.Ejecutar("DELETE FROM consignacion_parametro_marca WHERE idconsignacion_parametro = @id", "@id", i)
            l.Ejecutar("DELETE FROM consignacion_parametro_categoria WHERE idconsignacion_parametro = @id", "@id", i)
            Dim n = l.Ejecutar("DELETE FROM consignacion_parametro WHERE idconsignacion_parametro = @id", "@id", i)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
