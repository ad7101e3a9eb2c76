''' <summary>Automatic vouchers (vale_automatico): a sale of importe_consumo or more, of the brands, categories and seasons listed, earns
''' vouchers of importe_vale.</summary>
Public Class ValeAutomatico_BL

    ''' <summary>
    ''' Shared select list that traerPorID, traerTodos and ValesAutomaticosVigentes extend with
    ''' their own WHERE. idvaleauto is also returned as idpartida. The joins are LEFT, so a rule
    ''' whose motivo or estado has no row still comes back, with null names.
    ''' </summary>
    Private Const Columnas As String = "SELECT v.idvaleauto, v.idvaleauto AS idpartida, v.descripcion, v.abreviado, v.fecha_inicio, v.fecha_fin, v.importe_consumo, v.importe_vale, v.fecha_emision_vale, " &
        "v.fecha_caducidad_vale, v.idmotivo, m.motivo, v.cant_min_siembra, v.importe_redencion, v.cant_min_redencion, v.codigo_estado, e.estado, v.idauditoria, v.restricciones FROM vale_automatico v " &
        "LEFT JOIN vales_motivo m ON m.idmotivo = v.idmotivo LEFT JOIN estado e ON e.codigo_estado = v.codigo_estado"

    Public Function nuevo(ByVal BE As ValeAutomatico_BE) As Boolean
        Using l As New Datos.Lote()
            ' A new rule has no audit record, so 0 is passed. The result goes into BE before the
            ' insert so that @idauditoria carries it.
            BE.idauditoria = l.Auditar(0, "CREACION")
            ' The SQL binds codigo_estado to @estado, which is supplied apart from BE as
            ' Estado(BE.codigo_estado). The returned id is kept in BE.idvaleauto.
            BE.idvaleauto = l.Insertar("INSERT INTO vale_automatico (descripcion, abreviado, fecha_inicio, fecha_fin, importe_consumo, importe_vale, fecha_emision_vale, fecha_caducidad_vale, " &
                                       "idmotivo, cant_min_siembra, importe_redencion, cant_min_redencion, codigo_estado, idauditoria) VALUES (@descripcion, @abreviado, @fecha_inicio, " &
                                       "@fecha_fin, @importe_consumo, @importe_vale, @fecha_emision_vale, @fecha_caducidad_vale, @idmotivo, @cant_min_siembra, @importe_redencion, " &
                                       "@cant_min_redencion, @estado, @idauditoria)", Datos.DeBE(BE, "@estado", Estado(BE.codigo_estado)))
            ' Must follow the insert, because Listas writes its child rows under BE.idvaleauto.
            Listas(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Function actualizar(ByVal BE As ValeAutomatico_BE) As Boolean
        Using l As New Datos.Lote()
            BE.idauditoria = l.Auditar(BE.idauditoria, "MODIFICACION")
            ' When no row has this idvaleauto, the method returns before Listas and Confirmar, so
            ' the audit step and lists are not confirmed.
            If l.Ejecutar("UPDATE vale_automatico SET descripcion = @descripcion, abreviado = @abreviado, fecha_inicio = @fecha_inicio, fecha_fin = @fecha_fin, importe_consumo = @importe_consumo, " &
                          "importe_vale = @importe_vale, fecha_emision_vale = @fecha_emision_vale, fecha_caducidad_vale = @fecha_caducidad_vale, idmotivo = @idmotivo, " &
                          "cant_min_siembra = @cant_min_siembra, importe_redencion = @importe_redencion, cant_min_redencion = @cant_min_redencion, codigo_estado = @estado, " &
                          "idauditoria = @idauditoria WHERE idvaleauto = @idvaleauto", Datos.DeBE(BE, "@estado", Estado(BE.codigo_estado))) = 0 Then Return False
            Listas(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Function anula(ByVal IdValeAuto As Object, ByVal IdAuditoria As Object) As Boolean
        ' Nothing or non-numeric text becomes 0 through Val. For example, "12" gives 12 and "abc"
        ' gives 0.
        Dim a = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        ' Annulling keeps the row and only sets state '05'. The result is True only when a row
        ' matched the id.
        Return Datos.Ejecutar("UPDATE vale_automatico SET codigo_estado = '05', idauditoria = @a WHERE idvaleauto = @id", "@a", a, "@id", CInt(Val(If(IdValeAuto, 0)))) > 0
    End Function

    Public Function eliminar(ByVal IdValeAuto As Object) As Boolean
        Dim id = CInt(Val(If(IdValeAuto, 0)))
        Using l As New Datos.Lote()
            ' Child rows of all four lists are removed before the header. This includes branches,
            ' which Listas never writes.
            For Each t In {"vale_automatico_marca", "vale_automatico_categoria", "vale_automatico_temporada", "vale_automatico_sucursal"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idvaleauto = @id", "@id", id)
            Next
            ' A missing header returns False before Confirmar, leaving the child deletes in the
            ' Lote unconfirmed.
            If l.Ejecutar("DELETE FROM vale_automatico WHERE idvaleauto = @id", "@id", id) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Function traerPorID(ByVal IdValeAuto As Object) As ValeAutomatico_BE
        ' Gives an empty ValeAutomatico_BE rather than Nothing when the id is not found.
        Return If(Datos.Obtener(Of ValeAutomatico_BE)(Columnas & " WHERE v.idvaleauto = @id", "@id", CInt(Val(If(IdValeAuto, 0)))), New ValeAutomatico_BE)
    End Function

    ''' <summary>All the rules; the screen's dates, when set, keep the rules in force on some day of the range.</summary>
    Public Function traerTodos(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' This is an overlap test, and a null date drops that side. For example, a range of Mar
        ' 1–31 keeps a rule of Feb 20–Mar 5, since Mar 5 >= Mar 1 and Feb 20 <= Mar 31.
        Return Datos.Tabla(Columnas & " WHERE (CAST(@d AS timestamp) IS NULL OR v.fecha_fin >= @d) AND (CAST(@h AS timestamp) IS NULL OR v.fecha_inicio <= @h) ORDER BY v.fecha_inicio DESC",
                           "@d", DocumentoVenta_BL.Fecha(Desde), "@h", DocumentoVenta_BL.Fecha(Hasta))
    End Function

    ''' <summary>The rule's own brands (0: none; the screen adds rows to this table).</summary>
    Public Function traerMarcasPorID(ByVal IdValeAuto As Object) As DataTable
        ' The LEFT JOIN keeps a code whose marca row is missing, with null names. The name is also
        ' returned as descripcion.
        Return Datos.Tabla("SELECT x.codigo_marca, m.marca, m.marca AS descripcion FROM vale_automatico_marca x LEFT JOIN marca m ON m.codigo_marca = x.codigo_marca " &
                           "WHERE x.idvaleauto = @id ORDER BY m.marca", "@id", CInt(Val(If(IdValeAuto, 0))))
    End Function

    ''' <summary>The rule's own categories (idcategoria), which the screen ticks in its list of all.</summary>
    Public Function traerCategoriasPorID(ByVal IdValeAuto As Object) As DataTable
        Return Datos.Tabla("SELECT x.idcategoria, c.categoria FROM vale_automatico_categoria x LEFT JOIN familia_categoria c ON c.idcategoria = x.idcategoria " &
                           "WHERE x.idvaleauto = @id ORDER BY c.categoria", "@id", CInt(Val(If(IdValeAuto, 0))))
    End Function

    ''' <summary>The rule's own seasons (idtemporada), which the screen ticks in its list of all.</summary>
    Public Function traerTemporadasPorID(ByVal IdValeAuto As Object) As DataTable
        ' Seasons match on temporada.codigotemporada, not on an idtemporada column.
        Return Datos.Tabla("SELECT x.idtemporada, t.temporada FROM vale_automatico_temporada x LEFT JOIN temporada t ON t.codigotemporada = x.idtemporada " &
                           "WHERE x.idvaleauto = @id ORDER BY t.temporada", "@id", CInt(Val(If(IdValeAuto, 0))))
    End Function

    ''' <summary>The active rules in force today for the branch (a rule without branches applies to all).</summary>
    Public Function ValesAutomaticosVigentes(ByVal IdSucursal As Object) As DataTable
        ' A rule with no branch rows applies to every branch. Otherwise it needs a row for @s. For
        ' example, a rule listing branches 1 and 2 is left out for branch 3. BETWEEN includes both
        ' the start and end dates.
        Return Datos.Tabla(Columnas & " WHERE v.codigo_estado = '01' AND @hoy BETWEEN v.fecha_inicio AND v.fecha_fin AND (NOT EXISTS (SELECT 1 FROM vale_automatico_sucursal s " &
                           "WHERE s.idvaleauto = v.idvaleauto) OR EXISTS (SELECT 1 FROM vale_automatico_sucursal s WHERE s.idvaleauto = v.idvaleauto AND s.idsucursal = @s)) " &
                           "ORDER BY v.fecha_inicio", "@hoy", Today, "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>
    ''' A list left as Nothing keeps its stored rows untouched. A non-null list, even an empty one,
    ''' replaces them completely. Branch rows are never written here.
    ''' </summary>
    Private Shared Sub Listas(l As Datos.Lote, BE As ValeAutomatico_BE)
        If BE.marcas IsNot Nothing Then
            l.Ejecutar("DELETE FROM vale_automatico_marca WHERE idvaleauto = @id", "@id", BE.idvaleauto)
            For Each m In BE.marcas
                ' ON CONFLICT DO NOTHING turns an insert that breaks a unique key, such as a
                ' repeated code, into a no-op instead of an error.
                l.Ejecutar("INSERT INTO vale_automatico_marca (idvaleauto, codigo_marca) VALUES (@id, @m) ON CONFLICT DO NOTHING", "@id", BE.idvaleauto, "@m", m.codigo_marca)
            Next
        End If
        If BE.categorias IsNot Nothing Then
            l.Ejecutar("DELETE FROM vale_automatico_categoria WHERE idvaleauto = @id", "@id", BE.idvaleauto)
            For Each c In BE.categorias
                l.Ejecutar("INSERT INTO vale_automatico_categoria (idvaleauto, idcategoria) VALUES (@id, @c) ON CONFLICT DO NOTHING", "@id", BE.idvaleauto, "@c", c.idcategoria)
            Next
        End If
        If BE.temporadas IsNot Nothing Then
            l.Ejecutar("DELETE FROM vale_automatico_temporada WHERE idvaleauto = @id", "@id", BE.idvaleauto)
            For Each t In BE.temporadas
                l.Ejecutar("INSERT INTO vale_automatico_temporada (idvaleauto, idtemporada) VALUES (@id, @t) ON CONFLICT DO NOTHING", "@id", BE.idvaleauto, "@t", t.idtemporada)
            Next
        End If
    End Sub

    ''' <summary>The screen's "Activo" check (True/False) or a state code as the state stored.</summary>
    Private Shared Function Estado(v As Object) As String
        ' Nothing defaults to the active code "01". A Boolean arrives here as "True" or "False".
        Dim s = CStr(If(v, "01"))
        ' "True" and "False" are compared ignoring case, but "S" and "N" are case-sensitive. So
        ' "s" falls through unchanged.
        If s.Equals("True", StringComparison.OrdinalIgnoreCase) OrElse s = "S" Then Return "01"
        If s.Equals("False", StringComparison.OrdinalIgnoreCase) OrElse s = "N" Then Return "02"
        ' Any other value, such as "02" or "05", is stored as given.
        Return s
    End Function

End Class
