''' <summary>Development orders (OD, orden_desarrollo): a new garment being developed for a collection and brand, with its
''' workshop, auditor, pattern maker, photo (foto_produccion), current phase and recipe (orden_desarrollo_receta), which
''' may start from a production template (plantilla_produccion).</summary>
Public Class OrdenDesarrollo_BL

    Public Shared Function Listar_Todos(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' Both dates are compared as dates only, so every order created on the first or last day
        ' is included. DIAS_FASE is whole days from the phase start to today; a phase started
        ' three days ago shows 3. persona appears twice, once aliased as TALLER. The newest orders
        ' come first.
        Return Datos.Tabla("SELECT o.idod, o.codigo, o.descripcion, o.unidades, o.fecha_creacion AS ""FECHA_CREACION"", c.coleccion, m.marca, au.auditor, p.persona AS ""TALLER"", " &
            "p.persona, o.idfase, f.fase, o.idresponsable, r.responsable, o.fecha_inicio_fase AS ""FECHA_INICIO_FASE"", " &
            "CAST(CURRENT_DATE - CAST(o.fecha_inicio_fase AS date) AS int) AS ""DIAS_FASE"", o.usuario_creacion AS ""USUARIO_CREACION"", o.codigo_estado, e.estado, o.idauditoria " &
            "FROM orden_desarrollo o LEFT JOIN coleccion c ON c.idcoleccion = o.idcoleccion LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca " &
            "LEFT JOIN auditor au ON au.codigo_auditor = o.idauditor LEFT JOIN persona p ON p.idpersona = o.idpersona LEFT JOIN fase f ON f.idfase = o.idfase " &
            "LEFT JOIN fase_responsable r ON r.idresponsable = o.idresponsable LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado " &
            "WHERE CAST(o.fecha_creacion AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) ORDER BY o.idod DESC", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

    Public Shared Function Obtener(ByVal IdOD As Integer) As OrdenDesarrollo_BE
        ' When no row matches, an empty OrdenDesarrollo_BE is returned instead of Nothing, so
        ' callers can read its fields without a null check.
        Return If(Datos.Obtener(Of OrdenDesarrollo_BE)("SELECT * FROM orden_desarrollo WHERE idod = @id", "@id", IdOD), New OrdenDesarrollo_BE)
    End Function

    ''' <summary>The last order number (the screen shows the next one).</summary>
    Public Shared Function Obtener_idod() As Integer
        ' A Nothing scalar becomes 0 before Val and CInt turn it into an integer, so on that path
        ' the screen shows 1 as the next number.
        Return CInt(Val(If(Datos.Escalar("SELECT MAX(idod) FROM orden_desarrollo"), 0)))
    End Function

    ''' <summary>Units of the order: its size/colour quantities (group 3's orden_desarrollo_talla_color), else its units.</summary>
    Public Shared Function Obtener_Cantidad_Desarrollo(ByVal IdOD As Integer) As Integer
        ' COALESCE prefers the sum of the size/colour rows and falls back to the header's unidades
        ' only when that sum is NULL, which happens when there are no rows. Rows of 10 and 15 give
        ' 25, whatever unidades holds.
        Return CInt(Val(If(Datos.Escalar("SELECT COALESCE((SELECT SUM(cantidad) FROM orden_desarrollo_talla_color WHERE idod = @id), (SELECT unidades FROM orden_desarrollo WHERE idod = @id))",
                                         "@id", IdOD), 0)))
    End Function

    ''' <summary>The number of another order that already uses the code; Nothing when the code is free.</summary>
    Public Shared Function Validar_Codigo_Idod(ByVal Codigo As Object) As String
        ' Annulled orders (05) are ignored. MIN picks the lowest order number among the matches.
        ' No order is excluded, so an order's own code returns its own number. A Nothing code is
        ' searched as an empty string.
        Dim v = Datos.Escalar("SELECT MIN(idod) FROM orden_desarrollo WHERE codigo = @c AND codigo_estado <> '05'", "@c", CStr(If(Codigo, "")))
        Return If(v Is Nothing, Nothing, CStr(v))
    End Function

    Public Shared Function Nuevo(ByVal BE As OrdenDesarrollo_BE, ByVal Foto As foto_produccion_be) As Boolean
        Using l As New Datos.Lote()
            GrabarFoto(l, BE, Foto)
            BE.idauditoria = l.Auditar(0, "CREACION")
            ' Values left NULL fall back: the creation date to now, the state to 01, the user to
            ' Datos.Usuario(). The company is BE.IDEMPRESA when positive, otherwise
            ' Datos.IdEmpresa().
            BE.idod = l.Insertar("INSERT INTO orden_desarrollo (codigo, descripcion, unidades, fecha_creacion, idcoleccion, codigo_marca, idauditor, idpersona, ancho_tela, codigo_tela, " &
                "proveedor, empaque, proceso, composicion, codigo_patronista, idfoto, codigo_estado, idempresa, usuario_creacion, idauditoria) VALUES (@codigo, @descripcion, @unidades, " &
                "COALESCE(@FECHA_CREACION, CURRENT_TIMESTAMP), @IDCOLECCION, @CODIGO_MARCA, @IDAUDITOR, @IDPERSONA, @ANCHO_TELA, @CODIGO_TELA, @PROVEEDOR, @EMPAQUE, @PROCESO, " &
                "@COMPOSICION, @CODIGO_PATRONISTA, @IDFOTO, COALESCE(@codigo_estado, '01'), @e, COALESCE(@USUARIO_CREACION, @u), @idauditoria)",
                Datos.DeBE(BE, "@e", If(BE.IDEMPRESA > 0, BE.IDEMPRESA, Datos.IdEmpresa()), "@u", Datos.Usuario()))
            ' Confirmar is reached only when the photo, the audit and the insert all ran without
            ' throwing.
            l.Confirmar()
        End Using
        Return BE.idod > 0
    End Function

    ''' <summary>
    ''' Updates the descriptive fields, the photo and the audit only. It leaves the state, the phase
    ''' and the creation data untouched.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As OrdenDesarrollo_BE, ByVal Foto As foto_produccion_be) As Boolean
        Using l As New Datos.Lote()
            GrabarFoto(l, BE, Foto)
            ' The existing audit id is passed in and the returned one is written back into BE
            ' before DeBE builds the parameters.
            BE.idauditoria = l.Auditar(BE.idauditoria, "MODIFICACION")
            l.Ejecutar("UPDATE orden_desarrollo SET codigo = @codigo, descripcion = @descripcion, unidades = @unidades, idcoleccion = @IDCOLECCION, codigo_marca = @CODIGO_MARCA, " &
                "idauditor = @IDAUDITOR, idpersona = @IDPERSONA, ancho_tela = @ANCHO_TELA, codigo_tela = @CODIGO_TELA, proveedor = @PROVEEDOR, empaque = @EMPAQUE, proceso = @PROCESO, " &
                "composicion = @COMPOSICION, codigo_patronista = @CODIGO_PATRONISTA, idfoto = @IDFOTO, idauditoria = @idauditoria WHERE idod = @idod", Datos.DeBE(BE))
            l.Confirmar()
        End Using
        ' Returns True whenever no statement threw, without checking how many rows the update
        ' changed.
        Return True
    End Function

    ''' <summary>Stores the photo when it has an image (a new row, or the one the order has) and ties it to the order.</summary>
    Private Shared Sub GrabarFoto(ByVal l As Datos.Lote, ByVal BE As OrdenDesarrollo_BE, ByVal Foto As foto_produccion_be)
        ' Without a photo or an image nothing is written, and BE.IDFOTO keeps whatever value it
        ' already had.
        If Foto Is Nothing OrElse Foto.image Is Nothing Then Return
        ' A positive idfoto means the photo row already exists, so it is updated and its own audit
        ' record is extended.
        If Foto.idfoto > 0 Then
            l.Ejecutar("UPDATE foto_produccion SET image = @img, idauditoria = @aud WHERE idfoto = @id", "@img", Foto.image, "@aud", l.Auditar(Foto.idauditoria, "MODIFICACION"), "@id", Foto.idfoto)
        Else
            ' The new id is stored back in Foto, so a later save with the same object updates this
            ' row instead of inserting another.
            Foto.idfoto = l.Insertar("INSERT INTO foto_produccion (image, idauditoria) VALUES (@img, @aud)", "@img", Foto.image, "@aud", l.Auditar(0, "CREACION"))
        End If
        BE.IDFOTO = Foto.idfoto
    End Sub

    Public Shared Function Anula(ByVal IdOD As Object, ByVal IdAuditoria As Object) As Boolean
        ' The state guard makes a repeated annulment change no rows and return False. Nothing for
        ' either argument becomes 0.
        Return Datos.Ejecutar("UPDATE orden_desarrollo SET codigo_estado = '05', idauditoria = @aud WHERE idod = @id AND codigo_estado <> '05'",
                              "@aud", Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION"), "@id", CInt(Val(If(IdOD, 0)))) > 0
    End Function

    ''' <summary>The order's recipe (codigo_producto, descripcion, cantidad, codigo_unimed/unidad_medida, idcategoria/categoria, costo_unitario, costo_total).</summary>
    Public Shared Function Listar_Todos_receta(ByVal IdOD As Integer) As DataTable
        ' costo_total is worked out per row: a cantidad of 2.5 at a costo_unitario of 4 gives 10.
        ' Rows follow secuencia, the order Actualiza_receta wrote them in.
        Return Datos.Tabla("SELECT r.codigo_producto, r.descripcion, r.cantidad, r.unimed AS codigo_unimed, u.unidad_medida, r.idcategoria, c.categoria, r.costo_unitario, " &
                           "r.cantidad * r.costo_unitario AS costo_total FROM orden_desarrollo_receta r LEFT JOIN unidad_medida u ON u.codigo_unimed = r.unimed " &
                           "LEFT JOIN familia_categoria c ON c.idcategoria = r.idcategoria WHERE r.idod = @id ORDER BY r.secuencia", "@id", IdOD)
    End Function

    ''' <summary>Replaces the recipe with BE.detalles; returns True when stored.</summary>
    Public Shared Function Actualiza_receta(ByVal BE As OrdenDesarrollo_BE) As Boolean
        ' Delete-then-insert inside one batch replaces the whole recipe.
        Using l As New Datos.Lote()
            l.Ejecutar("DELETE FROM orden_desarrollo_receta WHERE idod = @id", "@id", BE.idod)
            Dim i = 0
            ' A Nothing detalles list leaves the recipe empty after the delete.
            For Each d In If(BE.detalles, New List(Of OrdenDesarrollo_BE.DetalleBE))
                ' secuencia numbers the rows 1, 2, 3… in list order, whatever values they had
                ' before.
                i += 1
                l.Ejecutar("INSERT INTO orden_desarrollo_receta (idod, secuencia, codigo_producto, descripcion, cantidad, unimed, costo_unitario, idcategoria) VALUES (@id, @s, " &
                           "@codigo_producto, @descripcion, @cantidad, @unimed, @costo_unitario, @idcategoria)", Datos.DeBE(d, "@id", BE.idod, "@s", i))
            Next
            ' The recipe change is recorded on the order's own audit trail under RECETA.
            l.Ejecutar("UPDATE orden_desarrollo SET idauditoria = @aud WHERE idod = @id", "@aud", l.Auditar(BE.idauditoria, "RECETA"), "@id", BE.idod)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Active production templates of the company and brand (codigo_plantilla, glosa).</summary>
    Public Shared Function Listar_Plantillas_Produccion(ByVal CodigoEmpresa As Object, ByVal CodigoMarca As Object) As DataTable
        ' A template with a NULL company or brand applies to every company or brand. A Nothing
        ' brand becomes 0 and a Nothing company becomes an empty string.
        Return Datos.Tabla("SELECT codigo_plantilla, glosa FROM plantilla_produccion WHERE codigo_estado = '01' AND (codigo_empresa IS NULL OR codigo_empresa = @e) " &
                           "AND (codigo_marca IS NULL OR codigo_marca = @m) ORDER BY glosa", "@e", CStr(If(CodigoEmpresa, "")), "@m", CInt(Val(If(CodigoMarca, 0))))
    End Function

    ''' <summary>The template's products as recipe rows (costo_unitario 0: the screen prices them).</summary>
    Public Shared Function Listar_Detalle_Plantilla(ByVal CodigoPlantilla As Object) As DataTable
        ' Column names and order match Listar_Todos_receta, so the result can fill the same recipe
        ' grid. The cost columns are zero, typed numeric(18,4).
        Return Datos.Tabla("SELECT d.codigo_producto, p.producto AS descripcion, d.cantidad, p.codigo_unimed, u.unidad_medida, p.codigo_categoria AS idcategoria, c.categoria, " &
                           "CAST(0 AS numeric(18,4)) AS costo_unitario, CAST(0 AS numeric(18,4)) AS costo_total FROM plantilla_produccion_detalle d " &
                           "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN unidad_medida u ON u.codigo_unimed = p.codigo_unimed " &
                           "LEFT JOIN familia_categoria c ON c.idcategoria = p.codigo_categoria WHERE d.codigo_plantilla = @c ORDER BY d.codigo_producto", "@c", CInt(Val(If(CodigoPlantilla, 0))))
    End Function

    Public Shared Function Listar_Colecciones() As DataTable
        ' Only collections in state 01 are listed.
        Return Datos.Tabla("SELECT idcoleccion, coleccion FROM coleccion WHERE codigo_estado = '01' ORDER BY coleccion")
    End Function

    ''' <summary>The company's orders with their recipe cost.</summary>
    Public Shared Function Listar_Reporte_Od(ByVal IdEmpresa As Integer) As DataTable
        ' costo_total is the sum of cantidad × costo_unitario over the order's recipe, and it is
        ' NULL for an order with no recipe rows. Annulled orders are included, with no date
        ' filter.
        Return Datos.Tabla("SELECT o.idod, o.codigo, o.descripcion, o.unidades, o.fecha_creacion, c.coleccion, m.marca, au.auditor, p.persona, e.estado, " &
            "(SELECT SUM(r.cantidad * r.costo_unitario) FROM orden_desarrollo_receta r WHERE r.idod = o.idod) AS costo_total FROM orden_desarrollo o " &
            "LEFT JOIN coleccion c ON c.idcoleccion = o.idcoleccion LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca LEFT JOIN auditor au ON au.codigo_auditor = o.idauditor " &
            "LEFT JOIN persona p ON p.idpersona = o.idpersona LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado WHERE o.idempresa = @e ORDER BY o.idod DESC", "@e", IdEmpresa)
    End Function

    ''' <summary>Moves the order on to the phase, under the responsible person, from now; the move is kept in its audit trail.</summary>
    Public Shared Function CambiarFase(ByVal IdOD As Integer, ByVal IdFase As Integer, ByVal IdResponsable As Integer, ByVal IdAuditoria As Object) As Boolean
        ' There is no state check, so an annulled order can also change phase. Resetting
        ' fecha_inicio_fase restarts DIAS_FASE in Listar_Todos at 0.
        Return Datos.Ejecutar("UPDATE orden_desarrollo SET idfase = @f, idresponsable = @r, fecha_inicio_fase = CURRENT_TIMESTAMP, idauditoria = @aud WHERE idod = @id",
                              "@f", IdFase, "@r", IdResponsable, "@id", IdOD, "@aud", Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "CAMBIO DE FASE")) > 0
    End Function

End Class
