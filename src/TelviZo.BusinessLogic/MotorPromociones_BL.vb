' Keeps promotions in motor_promocion with twelve detail tables of rules, for three callers: the
' edit screen, which reads each rule table and saves them back; the point of sale, which asks what
' is in force at a branch; and sales reports. Vigente and EnSucursal decide what is in force and
' need @dia, @emp and @suc. Cabecera fills a promotion's zero amounts from its type. Grabar saves
' in one Datos.Lote: the header, then on update a clearing of every Detalles table, then each
' table rebuilt through Copiar. TraerPromocionesDelDiaPorSucursal also refreshes shared tables in
' General, which then hold the last branch asked for.
Imports System.Collections.Generic

''' <summary>The promotions engine: a promotion (motor_promocion, of a tipo_promocion) with its rules (parameters, branches,
''' categories/lines, customers, agreements, brands, product lists, combos, groups, payment methods), the promotions in force
''' at a branch for the point of sale, the tickets a customer used, and the reports of sales with promotions.
''' A promotion is in force from fecha_inicio to fecha_fin (none: no end) while codigo_estado is '01' or 'S'.</summary>
Public Class MotorPromociones_BL

    Private Const Vigente As String = "m.codigo_estado IN ('01', 'S') AND CAST(m.fecha_inicio AS date) <= @dia AND (m.fecha_fin IS NULL OR CAST(m.fecha_fin AS date) >= @dia)"
    Private Const EnSucursal As String = " AND EXISTS (SELECT 1 FROM motor_promocion_sucursal s WHERE s.idmotor = m.idmotor AND s.idempresa = @emp AND s.idsucursal = @suc)"

    ''' <summary>
    ''' Each amount is COALESCE(NULLIF(own, 0), type's, 0), so a zero on the promotion falls back to
    ''' the type. Example: own precio_oferta 0 and the type's 49.90 give 49.90; own 39.90 gives
    ''' 39.90; 0 with no type row gives 0. GLOSA falls back to descripcion when empty, and
    ''' topemaximo is not merged. The left join keeps promotions whose type row is absent.
    ''' </summary>
    Private Const Cabecera As String = "SELECT m.idmotor AS IDMOTOR, m.idtipo_promocion AS IDTIPO_PROMOCION, t.tipo_promocion AS TIPO_PROMOCION, m.descripcion AS DESCRIPCION, " &
        "COALESCE(NULLIF(m.glosa, ''), m.descripcion) AS GLOSA, m.codigo_estado AS CODIGO_ESTADO, m.fecha_inicio AS FECHA_INICIO, m.fecha_fin AS FECHA_FIN, " &
        "COALESCE(NULLIF(m.porc_descuento_minimo, 0), t.porc_descuento_minimo, 0) AS PORC_DESCUENTO_MINIMO, COALESCE(NULLIF(m.precio_oferta, 0), t.precio_oferta, 0) AS PRECIO_OFERTA, " &
        "m.topemaximo AS TOPEMAXIMO, COALESCE(NULLIF(m.cantidad_ticket_maximo, 0), t.cantidad_ticket_maximo, 0) AS CANTIDAD_TICKET_MAXIMO, " &
        "COALESCE(NULLIF(m.cantidad_pago, 0), t.cantidad_pago, 0) AS CANTIDAD_PAGO, COALESCE(NULLIF(m.cantidad_compra, 0), t.cantidad_compra, 0) AS CANTIDAD_COMPRA, " &
        "COALESCE(NULLIF(m.cantidad_minima_unidades, 0), t.cantidad_minima_unidades, 0) AS CANTIDAD_MINIMA_UNIDADES, " &
        "COALESCE(NULLIF(m.onomastico_cantidad_items_maximo, 0), t.onomastico_cantidad_items_maximo, 0) AS ONOMASTICO_CANTIDAD_ITEMS_MAXIMO, m.codigo_producto AS CODIGO_PRODUCTO, " &
        "m.flag_inafecto, m.flag_pago_puntos, m.idauditoria AS IDAUDITORIA FROM motor_promocion m LEFT JOIN tipo_promocion t ON t.idtipo_promocion = m.idtipo_promocion"

    ''' <summary>The tickets (sales) of the customer that used the promotion.</summary>
    Private Const Tickets As String = "SELECT COUNT(DISTINCT c.idtransaccion) FROM cabecera_documento c JOIN detalle_documento d ON d.idtransaccion = c.idtransaccion " &
        "WHERE c.idpersona = @per AND c.codigo_estado <> '05' AND (d.idmotor = m.idmotor OR d.idmotor2 = m.idmotor)"

#Region "Lists"

    ''' <summary>The promotions whose time overlaps the dates (CODIGO_ESTADO, IDMOTOR, DESCRIPCION, TIPO_PROMOCION, FECHA_INICIO, FECHA_FIN ...).</summary>
    Public Function TraerTodos(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' Overlap test: a promotion is dropped only if it ended before @ini or starts on or after
        ' @fin, which is the day after FechaFin; an open end always passes the first test. Example
        ' for 1 to 31 January: one ending 5 January stays, one starting at 18:00 on 31 January
        ' stays because it is before 1 February, and one starting 1 February goes. A missing or
        ' non-date bound switches that side off, and FechaFin is used only when FechaInicio is a
        ' date too.
        Return Datos.Tabla("SELECT * FROM (" & Cabecera & ") x WHERE (CAST(@ini AS timestamp) IS NULL OR x.FECHA_FIN IS NULL OR x.FECHA_FIN >= @ini) AND (CAST(@fin AS timestamp) IS NULL OR x.FECHA_INICIO < @fin) ORDER BY x.IDMOTOR DESC",
                           "@ini", Fecha(FechaInicio), "@fin", If(Fecha(FechaInicio) Is Nothing OrElse Fecha(FechaFin) Is Nothing, Nothing, CObj(CDate(Fecha(FechaFin)).AddDays(1))))
    End Function

    Public Function TraerTodosQueTienenFechaFin(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' Select hands back an array first, so removing its rows does not disturb the loop; every
        ' open-ended promotion is dropped.
        Dim dt = TraerTodos(FechaInicio, FechaFin)
        For Each r In dt.Select("FECHA_FIN IS NULL")
            dt.Rows.Remove(r)
        Next
        ' Marks the remaining rows unchanged so the table reaches the caller with no pending
        ' edits.
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>Closes (codigo_estado 'N') the promotions of the table (IDMOTOR).</summary>
    Public Sub ActualizarEstados(ByVal TB As DataTable)
        ' All rows are closed in one batch and confirmed together. Each row needs a numeric
        ' IDMOTOR, since CInt of a null throws and Confirmar is then never reached. No audit
        ' record is written here, unlike Anula. State 'N' is neither '01' nor 'S', so Vigente
        ' stops matching these promotions.
        Using l As New Datos.Lote()
            For Each r As DataRow In TB.Rows
                l.Ejecutar("UPDATE motor_promocion SET codigo_estado = 'N' WHERE idmotor = @id", "@id", CInt(r("IDMOTOR")))
            Next
            l.Confirmar()
        End Using
    End Sub

    Public Function TraerPorID(ByVal IdMotor As Object) As MotorPromociones_BE
        ' A Nothing or non-numeric id becomes 0. A missing row gives a new empty BE, returned
        ' before ESTADO is set.
        Dim BE = Datos.Obtener(Of MotorPromociones_BE)(Cabecera & " WHERE m.idmotor = @id", "@id", CInt(Val(If(IdMotor, 0))))
        If BE Is Nothing Then Return New MotorPromociones_BE
        ' ESTADO is True for the same two states that Vigente treats as active.
        BE.ESTADO = BE.CODIGO_ESTADO = "01" OrElse BE.CODIGO_ESTADO = "S"
        Return BE
    End Function

#End Region

#Region "Rules of a promotion (the tables of the edit screen, in the order the screen fills them)"

    Public Function TraerParametros(ByVal IdMotor As Object) As DataTable
        ' The Id helper turns Nothing, DBNull or text into a number. Columns come back upper-case.
        ' DataTable column lookup ignores case, so Copiar still finds them under the lower-case
        ' names when the screen passes these tables back to Grabar.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, idmotor_parametro AS IDMOTOR_PARAMETRO, flag_global AS FLAG_GLOBAL, flag_dni AS FLAG_DNI, flag_convenios AS FLAG_CONVENIOS, " &
            "flag_categorias AS FLAG_CATEGORIAS, flag_categorias2 AS FLAG_CATEGORIAS2, flag_marca AS FLAG_MARCA, flag_temporadas AS FLAG_TEMPORADAS, flag_tipocompra AS FLAG_TIPOCOMPRA, " &
            "flag_tipo_compra AS FLAG_TIPO_COMPRA, flag_lista_productos AS FLAG_LISTA_PRODUCTOS, flag_lista_productos2 AS FLAG_LISTA_PRODUCTOS2, flag_lista_negra AS FLAG_LISTA_NEGRA, " &
            "flag_lista_precio_oferta AS FLAG_LISTA_PRECIO_OFERTA, flag_2do_producto AS FLAG_2DO_PRODUCTO, flag_gratis AS FLAG_GRATIS, flag_vale_generico AS FLAG_VALE_GENERICO, " &
            "codigo_vale_generico AS CODIGO_VALE_GENERICO, flag_acumula_puntos AS FLAG_ACUMULA_PUNTOS, flag_3grupos AS FLAG_3GRUPOS, flag_combo AS FLAG_COMBO, flag_manual AS FLAG_MANUAL, " &
            "flag_vale_auto AS FLAG_VALE_AUTO, flag_referencial AS FLAG_REFERENCIAL FROM motor_promocion_parametro WHERE idmotor = @id", "@id", Id(IdMotor))
    End Function

    Public Function TraerParametrosCaracteristicas(ByVal IdMotor As Object, ByVal IdMotor_Parametro As Object) As DataTable
        ' Both keys are needed because characteristics are stored per promotion and per parameter.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, idmotor_parametro AS IDMOTOR_PARAMETRO, valor AS VALOR FROM motor_promocion_parametro_caracteristica " &
                           "WHERE idmotor = @id AND idmotor_parametro = @p", "@id", Id(IdMotor), "@p", Id(IdMotor_Parametro))
    End Function

    Public Function TraerSucursales(ByVal IdMotor As Object) As DataTable
        ' CODIGO_SUCURSAL repeats idsucursal under a second name.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, idempresa AS IDEMPRESA, idsucursal AS IDSUCURSAL, idsucursal AS CODIGO_SUCURSAL FROM motor_promocion_sucursal WHERE idmotor = @id",
                           "@id", Id(IdMotor))
    End Function

    Public Function TraerCategoriasLineas(ByVal IdMotor As Object) As DataTable
        ' Ordered by secuencia, which Copiar renumbers 1, 2, 3 on every save. CODIGO_CATEGORIA and
        ' CODIGO_LINEA are the ids as text.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, secuencia AS SECUENCIA, idcategoria AS IDCATEGORIA, idlinea AS IDLINEA, descuento AS DESCUENTO, " &
                           "CAST(idcategoria AS varchar(10)) AS CODIGO_CATEGORIA, CAST(idlinea AS varchar(10)) AS CODIGO_LINEA FROM motor_promocion_categoria_linea WHERE idmotor = @id ORDER BY secuencia",
                           "@id", Id(IdMotor))
    End Function

    Public Function TraerCategoriasLineas2(ByVal IdMotor As Object) As DataTable
        ' Same shape as TraerCategoriasLineas, read from the second table, with precio_oferta
        ' added.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, secuencia AS SECUENCIA, idcategoria AS IDCATEGORIA, idlinea AS IDLINEA, descuento AS DESCUENTO, precio_oferta AS PRECIO_OFERTA, " &
                           "CAST(idcategoria AS varchar(10)) AS CODIGO_CATEGORIA, CAST(idlinea AS varchar(10)) AS CODIGO_LINEA FROM motor_promocion_categoria_linea2 WHERE idmotor = @id ORDER BY secuencia",
                           "@id", Id(IdMotor))
    End Function

    Public Function TraerDNI(ByVal IdMotor As Object) As DataTable
        ' The left join keeps an identity number that matches no persona row, with PERSONA then
        ' empty.
        Return Datos.Tabla("SELECT x.idmotor AS IDMOTOR, x.secuencia AS SECUENCIA, x.numero_identidad AS NUMERO_IDENTIDAD, x.idpersona AS IDPERSONA, p.persona AS PERSONA " &
                           "FROM motor_promocion_dni x LEFT JOIN persona p ON p.idpersona = x.idpersona WHERE x.idmotor = @id ORDER BY x.secuencia", "@id", Id(IdMotor))
    End Function

    Public Function TraerConvenios(ByVal IdMotor As Object) As DataTable
        ' Ordered by secuencia, like the other numbered rule tables.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, secuencia AS SECUENCIA, ruc AS RUC, nombre AS NOMBRE, descuento AS DESCUENTO, topemaximo AS TOPEMAXIMO " &
                           "FROM motor_promocion_convenio WHERE idmotor = @id ORDER BY secuencia", "@id", Id(IdMotor))
    End Function

    Public Function TraerMarcas(ByVal IdMotor As Object) As DataTable
        ' CODIGO_PA repeats the brand code under a second name.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, codigo_marca AS CODIGO_MARCA, codigo_marca AS CODIGO_PA FROM motor_promocion_marca WHERE idmotor = @id", "@id", Id(IdMotor))
    End Function

    Public Function TraerProductos(ByVal IdMotor As Object) As DataTable
        ' Returns only the white list, lista 'B', with each product's name and collection; a code
        ' missing from producto keeps empty names.
        Return Datos.Tabla("SELECT x.idmotor AS IDMOTOR, x.codigo_producto AS CODIGO_PRODUCTO, p.producto AS PRODUCTO, x.tipo_promocion AS TIPO_PROMOCION, x.descuento AS DESCUENTO, " &
                           "x.precio_oferta AS PRECIO_OFERTA, p.coleccion AS COLECCION FROM motor_promocion_producto x LEFT JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE x.idmotor = @id AND x.lista = 'B' " &
                           "ORDER BY x.codigo_producto", "@id", Id(IdMotor))
    End Function

    Public Function TraerProductos2(ByVal IdMotor As Object) As DataTable
        ' List '2' is the second product list.
        Return ListaProductos(IdMotor, "2")
    End Function

    Public Function TraerProductosListaNegra(ByVal IdMotor As Object) As DataTable
        ' List 'N' is the black list.
        Return ListaProductos(IdMotor, "N")
    End Function

    Private Function ListaProductos(ByVal IdMotor As Object, ByVal Lista As String) As DataTable
        ' Only code and name are returned, even for list '2', whose rows also store descuento and
        ' precio_oferta.
        Return Datos.Tabla("SELECT x.idmotor AS IDMOTOR, x.codigo_producto AS CODIGO_PRODUCTO, p.producto AS PRODUCTO FROM motor_promocion_producto x " &
                           "LEFT JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE x.idmotor = @id AND x.lista = @l ORDER BY x.codigo_producto", "@id", Id(IdMotor), "@l", Lista)
    End Function

    Public Function TraerCombo(ByVal IdMotor As Object) As DataTable
        ' Up to four products per combo row, ordered by secuencia.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, secuencia AS SECUENCIA, codigo_producto1 AS CODIGO_PRODUCTO1, codigo_producto2 AS CODIGO_PRODUCTO2, codigo_producto3 AS CODIGO_PRODUCTO3, " &
                           "codigo_producto4 AS CODIGO_PRODUCTO4, descuento AS DESCUENTO, precio_oferta AS PRECIO_OFERTA FROM motor_promocion_combo WHERE idmotor = @id ORDER BY secuencia", "@id", Id(IdMotor))
    End Function

    Public Function TraerGrupo(ByVal IdMotor As Object) As DataTable
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, secuencia AS SECUENCIA, grupo1 AS GRUPO1, grupo2 AS GRUPO2, grupo3 AS GRUPO3 FROM motor_promocion_grupo WHERE idmotor = @id ORDER BY secuencia",
                           "@id", Id(IdMotor))
    End Function

    Public Function TraerFormaPago(ByVal IdMotor As Object) As DataTable
        ' CODIGO_FORMA repeats the payment code under a second name.
        Return Datos.Tabla("SELECT idmotor AS IDMOTOR, codigo_forma_pagoventa AS CODIGO_FORMA_PAGOVENTA, forma_pagoventa AS FORMA_PAGOVENTA, codigo_forma_pagoventa AS CODIGO_FORMA " &
                           "FROM motor_promocion_forma_pago WHERE idmotor = @id", "@id", Id(IdMotor))
    End Function

#End Region

#Region "Save"

    Public Function Nuevo(ByVal BE As MotorPromociones_BE, ByVal TBParametros As DataTable, ByVal TBParametrosCaracteristicas As DataTable, ByVal TBSucursales As DataTable,
                          ByVal TBCategoriasLineas As DataTable, ByVal TBDNI As DataTable, ByVal TBConvenios As DataTable, ByVal TBMarcas As DataTable, ByVal TBProductos As DataTable,
                          ByVal TBProductosLN As DataTable, ByVal TBCombo As DataTable, ByVal TBGrupo As DataTable, ByVal TBCategoriasLineas2 As DataTable, ByVal TBProductos2 As DataTable,
                          ByVal TBFormaPago As DataTable) As Boolean
        ' Nuevo and Actualizar differ only in the flag passed to Grabar, so both save every rule
        ' table the same way.
        Return Grabar(True, BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenios, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo,
                      TBCategoriasLineas2, TBProductos2, TBFormaPago)
    End Function

    Public Function Actualizar(ByVal BE As MotorPromociones_BE, ByVal TBParametros As DataTable, ByVal TBParametrosCaracteristicas As DataTable, ByVal TBSucursales As DataTable,
                               ByVal TBCategoriasLineas As DataTable, ByVal TBDNI As DataTable, ByVal TBConvenios As DataTable, ByVal TBMarcas As DataTable, ByVal TBProductos As DataTable,
                               ByVal TBProductosLN As DataTable, ByVal TBCombo As DataTable, ByVal TBGrupo As DataTable, ByVal TBCategoriasLineas2 As DataTable, ByVal TBProductos2 As DataTable,
                               ByVal TBFormaPago As DataTable) As Boolean
        Return Grabar(False, BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenios, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo,
                      TBCategoriasLineas2, TBProductos2, TBFormaPago)
    End Function

    ''' <summary>
    ''' These are the detail tables that Grabar clears before rebuilding and that Eliminar clears
    ''' before removing the header. A detail table left out of this list would keep its old rows
    ''' through an update and after a delete.
    ''' </summary>
    Private Shared ReadOnly Detalles As String() = {"motor_promocion_parametro", "motor_promocion_parametro_caracteristica", "motor_promocion_sucursal", "motor_promocion_categoria_linea",
        "motor_promocion_categoria_linea2", "motor_promocion_dni", "motor_promocion_convenio", "motor_promocion_marca", "motor_promocion_producto", "motor_promocion_combo",
        "motor_promocion_grupo", "motor_promocion_forma_pago"}

    Private Function Grabar(ByVal Nuevo As Boolean, ByVal BE As MotorPromociones_BE, ByVal TBParametros As DataTable, ByVal TBParametrosCaracteristicas As DataTable,
                            ByVal TBSucursales As DataTable, ByVal TBCategoriasLineas As DataTable, ByVal TBDNI As DataTable, ByVal TBConvenios As DataTable, ByVal TBMarcas As DataTable,
                            ByVal TBProductos As DataTable, ByVal TBProductosLN As DataTable, ByVal TBCombo As DataTable, ByVal TBGrupo As DataTable, ByVal TBCategoriasLineas2 As DataTable,
                            ByVal TBProductos2 As DataTable, ByVal TBFormaPago As DataTable) As Boolean
        Using l As New Datos.Lote()
            ' Dates with a year before 1753, such as an unset Date, are sent as NULL, and an empty
            ' state becomes '01'. The current user goes in @usuario. These extras are passed
            ' alongside BE to Datos.DeBE.
            Dim p = Datos.DeBE(BE, "@usuario", Datos.Usuario(), "@FECHA_FIN", If(BE.FECHA_FIN.Year < 1753, Nothing, CObj(BE.FECHA_FIN)),
                               "@FECHA_INICIO", If(BE.FECHA_INICIO.Year < 1753, Nothing, CObj(BE.FECHA_INICIO)),
                               "@CODIGO_ESTADO", If(String.IsNullOrEmpty(BE.CODIGO_ESTADO), "01", BE.CODIGO_ESTADO))
            ' COALESCE keeps the stored fecha_inicio when the new one is NULL. fecha_fin is always
            ' overwritten, so a NULL end makes the promotion open-ended. flag_inafecto defaults to
            ' 'N'.
            Const Campos As String = "idtipo_promocion = @IDTIPO_PROMOCION, descripcion = @DESCRIPCION, glosa = @GLOSA, fecha_inicio = COALESCE(@FECHA_INICIO, fecha_inicio), fecha_fin = @FECHA_FIN, codigo_estado = @CODIGO_ESTADO, " &
                "porc_descuento_minimo = @PORC_DESCUENTO_MINIMO, precio_oferta = @PRECIO_OFERTA, topemaximo = @TOPEMAXIMO, cantidad_ticket_maximo = @CANTIDAD_TICKET_MAXIMO, " &
                "cantidad_pago = @CANTIDAD_PAGO, cantidad_compra = @CANTIDAD_COMPRA, cantidad_minima_unidades = @CANTIDAD_MINIMA_UNIDADES, " &
                "onomastico_cantidad_items_maximo = @ONOMASTICO_CANTIDAD_ITEMS_MAXIMO, codigo_producto = @CODIGO_PRODUCTO, flag_inafecto = COALESCE(@flag_inafecto, 'N'), usuario = @usuario"
            If Nuevo Then
                ' A new promotion is first inserted with only usuario to obtain its id, then
                ' filled by the same UPDATE an edit uses, so both paths store exactly the Campos
                ' list. Its audit is created from 0 as a new record.
                BE.IDMOTOR = l.Insertar("INSERT INTO motor_promocion (usuario) VALUES (@usuario)", p)
                l.Ejecutar("UPDATE motor_promocion SET " & Campos & ", idauditoria = @aud WHERE idmotor = @id", Datos.DeBE(BE, p.Concat(New Object() {"@id", BE.IDMOTOR, "@aud", l.Auditar(0, "CREACION")}).ToArray()))
            Else
                ' The stored audit id is read so that Auditar can record the modification against
                ' it; a missing row gives 0.
                Dim aud = CInt(Val(If(l.Escalar("SELECT idauditoria FROM motor_promocion WHERE idmotor = @id", "@id", BE.IDMOTOR), 0)))
                ' When no row matches, False comes back here, before any detail is deleted and
                ' without reaching Confirmar.
                If l.Ejecutar("UPDATE motor_promocion SET " & Campos & ", idauditoria = @aud WHERE idmotor = @id", Datos.DeBE(BE, p.Concat(New Object() {"@id", BE.IDMOTOR, "@aud", l.Auditar(aud, "MODIFICACION")}).ToArray())) = 0 Then Return False
                ' Every detail table is emptied and then rebuilt from the screen's tables below. A
                ' table passed as Nothing therefore leaves that rule empty after the save.
                For Each t In Detalles
                    l.Ejecutar("DELETE FROM " & t & " WHERE idmotor = @id", "@id", BE.IDMOTOR)
                Next
            End If
            Dim id = BE.IDMOTOR
            ' The last argument is how many leading column names form the key Copiar checks for
            ' duplicates. It is 1 for most tables and 2 for characteristics (parameter and value)
            ' and for branches (company and branch).
            Copiar(l, id, TBParametros, "motor_promocion_parametro", "idmotor_parametro, flag_global, flag_dni, flag_convenios, flag_categorias, flag_categorias2, flag_marca, flag_temporadas, " &
                   "flag_tipocompra, flag_tipo_compra, flag_lista_productos, flag_lista_productos2, flag_lista_negra, flag_lista_precio_oferta, flag_2do_producto, flag_gratis, " &
                   "flag_vale_generico, codigo_vale_generico, flag_acumula_puntos, flag_3grupos, flag_combo, flag_manual, flag_vale_auto, flag_referencial", Nothing, 1)
            Copiar(l, id, TBParametrosCaracteristicas, "motor_promocion_parametro_caracteristica", "idmotor_parametro, valor", Nothing, 2)
            Copiar(l, id, TBSucursales, "motor_promocion_sucursal", "idempresa, idsucursal", Nothing, 2)
            Copiar(l, id, TBCategoriasLineas, "motor_promocion_categoria_linea", "secuencia, idcategoria, idlinea, descuento", Nothing, 1)
            Copiar(l, id, TBCategoriasLineas2, "motor_promocion_categoria_linea2", "secuencia, idcategoria, idlinea, descuento, precio_oferta", Nothing, 1)
            Copiar(l, id, TBDNI, "motor_promocion_dni", "secuencia, numero_identidad, idpersona", Nothing, 1)
            Copiar(l, id, TBConvenios, "motor_promocion_convenio", "secuencia, ruc, nombre, descuento, topemaximo", Nothing, 1)
            Copiar(l, id, TBMarcas, "motor_promocion_marca", "codigo_marca", Nothing, 1)
            ' The three product lists share one table and are told apart by lista: 'B' is the
            ' white list, 'N' the black list and '2' the second list. The key is the product code
            ' within each list, so one product may sit in several lists.
            Copiar(l, id, TBProductos, "motor_promocion_producto", "codigo_producto, tipo_promocion, descuento, precio_oferta", "B", 1)
            Copiar(l, id, TBProductosLN, "motor_promocion_producto", "codigo_producto", "N", 1)
            Copiar(l, id, TBProductos2, "motor_promocion_producto", "codigo_producto, descuento, precio_oferta", "2", 1)
            Copiar(l, id, TBCombo, "motor_promocion_combo", "secuencia, codigo_producto1, codigo_producto2, codigo_producto3, codigo_producto4, descuento, precio_oferta", Nothing, 1)
            Copiar(l, id, TBGrupo, "motor_promocion_grupo", "secuencia, grupo1, grupo2, grupo3", Nothing, 1)
            Copiar(l, id, TBFormaPago, "motor_promocion_forma_pago", "codigo_forma_pagoventa, forma_pagoventa", Nothing, 1)
            ' The header and all details are confirmed together, once every insert has run.
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Inserts the rows of the screen's table under the promotion: the columns named that the table has (the first Clave of them
    ''' must be set), once each (a repeated key is skipped); Lista marks the product list.</summary>
    Private Shared Sub Copiar(ByVal l As Datos.Lote, ByVal IdMotor As Integer, ByVal TB As DataTable, ByVal Tabla As String, ByVal Columnas As String, ByVal Lista As String, ByVal Clave As Integer)
        ' A Nothing table inserts nothing, which after Grabar's delete means that rule ends up
        ' empty.
        If TB Is Nothing Then Return
        Dim todas = Array.ConvertAll(Columnas.Split(","c), Function(c) c.Trim())
        ' Only the listed columns the screen table actually has are written. DataTable column
        ' lookup ignores case, so SECUENCIA matches secuencia.
        Dim cols = Array.FindAll(todas, Function(c) TB.Columns.Contains(c))
        If cols.Length = 0 Then Return
        ' The key is taken from the first Clave names of the full list, not from the first of the
        ' columns found.
        Dim llave = Array.FindAll(todas.Take(Clave).ToArray(), Function(c) TB.Columns.Contains(c))
        Dim lista_ = If(Lista Is Nothing, "", ", lista")
        ' Example for categories with a table lacking DESCUENTO: INSERT INTO
        ' motor_promocion_categoria_linea (idmotor, secuencia, idcategoria, idlinea) SELECT
        ' @idmotor, @secuencia, @idcategoria, @idlinea WHERE NOT EXISTS (... idmotor = @idmotor
        ' AND secuencia = @secuencia). The NOT EXISTS makes a repeated key insert only once.
        Dim sql = "INSERT INTO " & Tabla & " (idmotor" & lista_ & ", " & String.Join(", ", cols) & ") SELECT @idmotor" & If(Lista Is Nothing, "", ", @lista") & ", " &
            String.Join(", ", Array.ConvertAll(cols, Function(c) "@" & c)) & " WHERE NOT EXISTS (SELECT 1 FROM " & Tabla & " WHERE idmotor = @idmotor" &
            If(Lista Is Nothing, "", " AND lista = @lista") & String.Concat(Array.ConvertAll(llave, Function(c) " AND " & c & " = @" & c)) & ")"
        ' sec numbers the rows kept, in table order. Screen rows with secuencia 3, 7 and 9 are
        ' stored as 1, 2 and 3.
        Dim sec = 0
        For Each r As DataRow In TB.Rows
            ' Fields of a deleted row cannot be read, so such rows are skipped before the key
            ' check.
            If r.RowState = DataRowState.Deleted Then Continue For
            ' A row whose key is null or blank is skipped and takes no sequence number. In the
            ' sequence tables, this means the screen's secuencia must be filled even though the
            ' stored value is replaced.
            If llave.Any(Function(c) r.IsNull(c) OrElse CStr(r(c)).Trim() = "") Then Continue For
            sec += 1
            ' @lista is always sent, as Nothing when the table has no list column.
            Dim p As New List(Of Object) From {"@idmotor", IdMotor, "@lista", Lista}
            For Each c In cols
                p.Add("@" & c)
                ' secuencia is replaced by the counter, and DBNull values go as Nothing.
                p.Add(If(c = "secuencia", CObj(sec), If(r.IsNull(c), Nothing, r(c))))
            Next
            l.Ejecutar(sql, p.ToArray())
        Next
    End Sub

    Public Function Anula(ByVal IdMotor As Object, ByVal IdAuditoria As Object) As Boolean
        Using l As New Datos.Lote()
            ' The new audit record, marked ANULADO, is based on the audit id the caller holds.
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
            ' State '05' falls outside Vigente. The details are kept, unlike in Eliminar.
            Dim n = l.Ejecutar("UPDATE motor_promocion SET codigo_estado = '05', idauditoria = @aud WHERE idmotor = @id", "@aud", aud, "@id", Id(IdMotor))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Public Function Eliminar(ByVal IdMotor As Object) As Boolean
        Using l As New Datos.Lote()
            ' Details go first and the header last, all in one batch; the result says whether the
            ' header existed.
            For Each t In Detalles
                l.Ejecutar("DELETE FROM " & t & " WHERE idmotor = @id", "@id", Id(IdMotor))
            Next
            Dim n = l.Ejecutar("DELETE FROM motor_promocion WHERE idmotor = @id", "@id", Id(IdMotor))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

#End Region

#Region "Point of sale"

    ''' <summary>The promotions in force today at the branch, each with its rules. The point of sale looks their seasons and product types
    ''' (IDITEM), categories/lines and product lists (FLAG_LISTA_NEGRA 1: the black list) up by IDMOTOR in General.PromocionesActivas_*.</summary>
    Public Function TraerPromocionesDelDiaPorSucursal(ByVal IdEmpresa As Object, ByVal IdSucursal As Object) As List(Of MotorPromociones_BE)
        ' One parameter set serves the three rule queries and the header query, all fixed to
        ' today's date.
        Dim p() As Object = {"@dia", Date.Today, "@emp", Id(IdEmpresa), "@suc", Id(IdSucursal)}
        ' Joins each detail row x to its header m, so that Vigente and EnSucursal keep only the
        ' rules of promotions in force at this branch.
        Dim DeLasVigentes = " x JOIN motor_promocion m ON m.idmotor = x.idmotor WHERE " & Vigente & EnSucursal
        ' Each query replaces a shared General table, so those tables reflect the last branch
        ' asked for.
        General.PromocionesActivas_promParamCaractTable = Datos.Tabla("SELECT x.idmotor AS IDMOTOR, x.idmotor_parametro AS IDMOTOR_PARAMETRO, x.valor AS IDITEM " &
                                                                      "FROM motor_promocion_parametro_caracteristica" & DeLasVigentes, p)
        General.PromocionesActivas_promCategLineaTable = Datos.Tabla("SELECT x.idmotor AS IDMOTOR, x.secuencia AS SECUENCIA, x.idcategoria AS IDCATEGORIA, x.idlinea AS IDLINEA, " &
                                                                     "x.descuento AS DESCUENTO FROM motor_promocion_categoria_linea" & DeLasVigentes, p)
        ' Only the white and black lists go here, with the black list flagged 1; the second list
        ' is left out.
        General.PromocionesActivas_promProdTable = Datos.Tabla("SELECT x.idmotor AS IDMOTOR, x.codigo_producto AS CODIGO_PRODUCTO, CASE WHEN x.lista = 'N' THEN 1 ELSE 0 END AS FLAG_LISTA_NEGRA, " &
                                                               "x.descuento AS DESCUENTO, x.precio_oferta AS PRECIO_OFERTA FROM motor_promocion_producto" & DeLasVigentes & " AND x.lista IN ('B', 'N')", p)
        ' The header query uses the same filters, and Promociones then loads each promotion's
        ' rules.
        Return Promociones(Cabecera & " WHERE " & Vigente & EnSucursal & " ORDER BY m.idmotor", p)
    End Function

    ''' <summary>The birthday promotions in force at the branch on the day that the customer may use (the day falls within the days before and after
    ''' the customer's birthday the type allows), with the tickets the customer already used (CANTIDAD_TICKET). Codigo_Marca (0/"": any) keeps those
    ''' of promotions of that brand or of no brand.</summary>
    Public Function TraerPromocionesDelOnomastico(ByVal IdEmpresa As Object, ByVal IdSucursal As Object, ByVal Dia As Date, ByVal IdPersona As Object,
                                                  ByVal Codigo_Marca As Object) As List(Of MotorPromociones_BE)
        Dim persona = Datos.Tabla("SELECT fecha_nac, cumpleanio_dia, cumpleanio_mes FROM persona WHERE idpersona = @p", "@p", Id(IdPersona))
        Dim l As New List(Of MotorPromociones_BE)
        If persona.Rows.Count = 0 Then Return l
        Dim r = persona.Rows(0)
        Dim dn = 0, mes = 0
        ' A birthday stored as day and month overrides the one from fecha_nac. If neither source
        ' gives both a day and a month, no promotion applies. Example: fecha_nac 14 May with
        ' cumpleanio_dia 0 uses 14 May.
        If Not r.IsNull("fecha_nac") Then dn = CDate(r("fecha_nac")).Day : mes = CDate(r("fecha_nac")).Month
        If Not r.IsNull("cumpleanio_dia") AndAlso Val(r("cumpleanio_dia")) > 0 Then dn = CInt(Val(r("cumpleanio_dia"))) : mes = CInt(Val(r("cumpleanio_mes")))
        If dn = 0 OrElse mes = 0 Then Return l
        ' Only types flagged for birthdays are read. @mar 0 (from Nothing, empty or non-numeric
        ' input) admits every brand. Otherwise only promotions with no brand rows or with this
        ' brand pass.
        For Each BE In Promociones(Cabecera & " WHERE t.flag_fecha_onomastico = 'S' AND " & Vigente & EnSucursal &
                                   " AND (@mar = 0 OR NOT EXISTS (SELECT 1 FROM motor_promocion_marca x WHERE x.idmotor = m.idmotor) OR EXISTS (SELECT 1 FROM motor_promocion_marca x " &
                                   "WHERE x.idmotor = m.idmotor AND x.codigo_marca = @mar)) ORDER BY m.idmotor", "@dia", Dia.Date, "@emp", Id(IdEmpresa), "@suc", Id(IdSucursal), "@mar", Id(Codigo_Marca))
            ' The type row exists here because the WHERE above already required
            ' t.flag_fecha_onomastico, so Rows(0) is found.
            Dim t = Datos.Tabla("SELECT t.cantidad_dias_antes_onomastico, t.cantidad_dias_despues_onomastico FROM tipo_promocion t WHERE t.idtipo_promocion = @t", "@t", BE.IDTIPO_PROMOCION).Rows(0)
            Dim antes = CInt(Val(t(0))), despues = CInt(Val(t(1)))
            Dim dentro = False
            ' The birthday is tried in the previous, current and next year so that windows
            ' crossing the new year work. With a birthday on 2 January and 5 days before, a sale
            ' on 29 December falls in next year's window, from 28 December to 2 January.
            For anio = Dia.Year - 1 To Dia.Year + 1
                ' Math.Min puts a 29 February birthday on 28 February in other years.
                Dim cumple = New Date(anio, mes, Math.Min(dn, Date.DaysInMonth(anio, mes)))
                If Dia.Date >= cumple.AddDays(-antes) AndAlso Dia.Date <= cumple.AddDays(despues) Then dentro = True
            Next
            If Not dentro Then Continue For
            ' The ticket count query names m.idmotor, so it is rewritten to use @id and run on its
            ' own. It counts the customer's distinct non-annulled sales with a line carrying the
            ' promotion as idmotor or idmotor2, so a sale with two such lines counts once.
            BE.CANTIDAD_TICKET = CInt(Datos.Escalar(Tickets.Replace("m.idmotor", "@id"), "@per", Id(IdPersona), "@id", BE.IDMOTOR))
            l.Add(BE)
        Next
        Return l
    End Function

    ''' <summary>Per promotion in force at the branch, the tickets the customer used (CANTIDAD_TICKET) against its maximum; ESTADO True while under it.</summary>
    Public Function TraerCantidadTickets(ByVal IdEmpresa As Object, ByVal IdSucursal As Object, ByVal IdPersona As Object) As List(Of MotorPromociones_BE)
        ' The header is wrapped and motor_promocion joined again as m, because the ticket count
        ' subquery refers to m.idmotor. That subquery is correlated per promotion and needs @per.
        Dim l = Datos.Lista(Of MotorPromociones_BE)("SELECT x.*, (" & Tickets & ") AS CANTIDAD_TICKET FROM (" & Cabecera & " WHERE " & Vigente & EnSucursal & ") x " &
                                                   "JOIN motor_promocion m ON m.idmotor = x.IDMOTOR ORDER BY x.IDMOTOR", "@dia", Date.Today, "@emp", Id(IdEmpresa), "@suc", Id(IdSucursal),
                                                   "@per", Id(IdPersona))
        For Each BE In l
            ' A maximum of 0 means no limit. Example: a maximum of 2 with 1 ticket used gives
            ' True; 2 used gives False.
            BE.ESTADO = BE.CANTIDAD_TICKET_MAXIMO = 0 OrElse BE.CANTIDAD_TICKET < BE.CANTIDAD_TICKET_MAXIMO
            BE.Cantidad = BE.CANTIDAD_TICKET : BE.MaxCantidad = BE.CANTIDAD_TICKET_MAXIMO
        Next
        Return l
    End Function

    ''' <summary>The tickets of the customer that used the promotion (FECHA_CREACION, SUCURSAL, NUMERO_DOCUMENTO).</summary>
    Public Function TraerDetalleCumpleanios(ByVal IdPersona As Object, ByVal IdMotor As Object) As DataTable
        ' DISTINCT keeps one row per sale even when several lines carry the promotion; the
        ' document falls back to its number as text.
        Return Datos.Tabla("SELECT DISTINCT c.idtransaccion AS IDTRANSACCION, c.fecha_creacion AS FECHA_CREACION, s.sucursal AS SUCURSAL, " &
                           "COALESCE(c.documento, CAST(c.numero_documento AS varchar(20))) AS NUMERO_DOCUMENTO FROM cabecera_documento c JOIN detalle_documento d ON d.idtransaccion = c.idtransaccion " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal WHERE c.idpersona = @per AND c.codigo_estado <> '05' AND (d.idmotor = @id OR d.idmotor2 = @id) " &
                           "ORDER BY c.fecha_creacion", "@per", Id(IdPersona), "@id", Id(IdMotor))
    End Function

    ''' <summary>The agreements of the promotions in force at the branch (IDMOTOR, DESCRIPCION, RUC, NOMBRE, DESCUENTO, TOPEMAXIMO).</summary>
    Public Function TraerListadoConvenios(ByVal IdEmpresa As Object, ByVal IdSucursal As Object) As DataTable
        ' Returns one row per agreement of each promotion in force at the branch today.
        Return Datos.Tabla("SELECT m.idmotor AS IDMOTOR, m.descripcion AS DESCRIPCION, c.ruc AS RUC, c.nombre AS NOMBRE, c.descuento AS DESCUENTO, c.topemaximo AS TOPEMAXIMO " &
                           "FROM motor_promocion m JOIN motor_promocion_convenio c ON c.idmotor = m.idmotor WHERE " & Vigente & EnSucursal & " ORDER BY m.descripcion",
                           "@dia", Date.Today, "@emp", Id(IdEmpresa), "@suc", Id(IdSucursal))
    End Function

    ''' <summary>The campaigns in force under which a sale records its discounts (the quick sale's TBPromociones, detalle_documento_descuento):
    ''' idcampania and the kind of discount each takes (flag_vale, flag_puntos, flag_dscto_preferencial).</summary>
    Public Function TraerCampaniasVigentes() As DataTable
        ' Campaigns have their own dates and no branch, and BETWEEN includes both ends.
        Return Datos.Tabla("SELECT idcampania, campania, flag_vale, flag_puntos, flag_dscto_preferencial FROM campania_venta WHERE codigo_estado = '01' " &
                           "AND @dia BETWEEN fecha_inicio AND fecha_fin ORDER BY idcampania", "@dia", Date.Today)
    End Function

    ''' <summary>The combos of the promotions in force at the branch.</summary>
    Public Function TraerDetalleCombos(ByVal IdEmpresa As Object, ByVal IdSucursal As Object) As DataTable
        ' Returns one row per combo of each promotion in force at the branch today, in promotion
        ' and sequence order.
        Return Datos.Tabla("SELECT m.idmotor AS IDMOTOR, m.descripcion AS DESCRIPCION, c.secuencia AS SECUENCIA, c.codigo_producto1 AS CODIGO_PRODUCTO1, c.codigo_producto2 AS CODIGO_PRODUCTO2, " &
                           "c.codigo_producto3 AS CODIGO_PRODUCTO3, c.codigo_producto4 AS CODIGO_PRODUCTO4, c.descuento AS DESCUENTO, c.precio_oferta AS PRECIO_OFERTA FROM motor_promocion m " &
                           "JOIN motor_promocion_combo c ON c.idmotor = m.idmotor WHERE " & Vigente & EnSucursal & " ORDER BY m.idmotor, c.secuencia",
                           "@dia", Date.Today, "@emp", Id(IdEmpresa), "@suc", Id(IdSucursal))
    End Function

    ''' <summary>The promotions of the query, each with its rules as the point of sale reads them.</summary>
    Private Function Promociones(ByVal sql As String, ParamArray p() As Object) As List(Of MotorPromociones_BE)
        ' Runs one query per rule table for each promotion, so the number of queries grows with
        ' the number of promotions.
        Dim l = Datos.Lista(Of MotorPromociones_BE)(sql, p)
        For Each BE In l
            Dim id = BE.IDMOTOR
            ' Both callers pass a query already limited to promotions in force, so ESTADO is set
            ' True without a further check.
            BE.ESTADO = True
            ' A promotion with no parameter row gets an empty ParametrosBE.
            BE.PARAMETROS = If(Datos.Obtener(Of MotorPromociones_BE.ParametrosBE)("SELECT * FROM motor_promocion_parametro WHERE idmotor = @id", "@id", id), New MotorPromociones_BE.ParametrosBE)
            BE.CATEGORIASLINEAS = Datos.Lista(Of MotorPromocionesCategoriasLineas_BE)("SELECT idcategoria, idlinea, descuento FROM motor_promocion_categoria_linea WHERE idmotor = @id", "@id", id)
            BE.CATEGORIASLINEAS2 = Datos.Lista(Of MotorPromocionesCategoriasLineas2_BE)("SELECT idlinea, descuento, precio_oferta FROM motor_promocion_categoria_linea2 WHERE idmotor = @id", "@id", id)
            ' eslistablanca is True for white-list rows and False for black-list rows.
            BE.PRODUCTO = Datos.Lista(Of MotorPromocionesProductos_BE)("SELECT codigo_producto, tipo_promocion, descuento, precio_oferta, lista = 'B' AS eslistablanca " &
                                                                       "FROM motor_promocion_producto WHERE idmotor = @id AND lista IN ('B', 'N')", "@id", id)
            BE.PRODUCTO2 = Datos.Lista(Of MotorPromocionesProductos2_BE)("SELECT codigo_producto, descuento, precio_oferta FROM motor_promocion_producto WHERE idmotor = @id AND lista = '2'", "@id", id)
            BE.MARCAS = Datos.Lista(Of MotorPromociones_BE.MarcasBE)("SELECT codigo_marca AS idmarca FROM motor_promocion_marca WHERE idmotor = @id", "@id", id)
            BE.CARACTERISTICAS = Datos.Lista(Of MotorPromociones_BE.CaracteristicasBE)("SELECT x.idmotor_parametro AS id, x.valor AS idcaracteristica, c.caracteristica AS nombre_caracteristica, " &
                "x.valor AS idlistaitems, i.item AS idvalorcaracteristica, cl.idlinea FROM motor_promocion_parametro_caracteristica x LEFT JOIN caracteristica_item i ON i.iditem = x.valor " &
                "LEFT JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica LEFT JOIN motor_promocion_categoria_linea cl ON cl.idmotor = x.idmotor " &
                "WHERE x.idmotor = @id", "@id", id) ' one per line of the promotion: a season counts on the promotion's lines
            ' Only entries tied to a person count. Each takes the promotion's own
            ' porc_descuento_minimo, without the fallback to the type that Cabecera applies.
            BE.DNI = Datos.Lista(Of MotorPromocionesDNI_BE)("SELECT x.idpersona, m.porc_descuento_minimo AS descuento FROM motor_promocion_dni x JOIN motor_promocion m ON m.idmotor = x.idmotor " &
                                                            "WHERE x.idmotor = @id AND x.idpersona IS NOT NULL", "@id", id)
            BE.CONVENIO = Datos.Lista(Of MotorPromocionesConvenio_BE)("SELECT ruc, descuento, topemaximo FROM motor_promocion_convenio WHERE idmotor = @id", "@id", id)
            BE.GRUPO = Datos.Lista(Of MotorPromocionesGrupo_BE)("SELECT idmotor, secuencia, grupo1, grupo2, grupo3 FROM motor_promocion_grupo WHERE idmotor = @id ORDER BY secuencia", "@id", id)
        Next
        Return l
    End Function

#End Region

#Region "Reports"

    ''' <summary>
    ''' Returns the lines of non-annulled sales, each with up to two promotions (idmotor and
    ''' idmotor2); the third slot is always 0 or empty. PRECIO_FINAL is the unit price less the
    ''' discount per unit: price 100, quantity 2 and discount 30 give 85. NULLIF makes a zero
    ''' quantity give NULL instead of a division error.
    ''' </summary>
    Private Const Ventas As String = "SELECT c.idtransaccion AS IDTRANSACCION, c.idempresa AS IDEMPRESA, c.idsucursal AS IDSUCURSAL, s.sucursal AS SUCURSAL, c.fecha_creacion AS FECHA_CREACION, " &
        "c.fecha_documento AS FECHA_DOCUMENTO, COALESCE(c.documento, CAST(c.numero_documento AS varchar(20))) AS NUMERO_DOCUMENTO, d.secuencia AS ORDEN, d.codigo_producto AS CODIGO_PRODUCTO, " &
        "COALESCE(p.producto, d.producto) AS PRODUCTO, p.codigo_padre AS CODIGO_PADRE, p.codigo_marca AS CODIGO_MARCA, p.marca AS MARCA, p.categoria AS CATEGORIA, p.linea AS LINEA, " &
        "p.sublinea AS SUBLINEA, p.temporada AS TEMPORADA, p.coleccion AS COLECCION, p.categoria AS SUBCATEGORIA, d.cantidad AS CANTIDAD, d.precio_unitario AS PRECIO, " &
        "d.precio_unitario - d.importe_descuento / NULLIF(d.cantidad, 0) AS PRECIO_FINAL, d.porcentaje_descuento AS PORC_DESCUENTO, d.porcentaje_descuento AS PORCENTAJE, " &
        "d.importe_descuento AS IMPORTE_DESCUENTO, d.importe_descuento1 AS IMPORTE_DESCUENTO1, d.importe_descuento2 AS IMPORTE_DESCUENTO2, 0 AS IMPORTE_DESCUENTO3, " &
        "d.porcentaje_descuento1 AS PORCENTAJE_DESCUENTO1, d.porcentaje_descuento2 AS PORCENTAJE_DESCUENTO2, 0 AS PORCENTAJE_DESCUENTO3, d.glosa_descuento AS GLOSA_DESCUENTO, " &
        "d.costo_unitario AS COSTO_UNITARIO_MN, c.importe_descuento AS IMPORTE_DESCUENTO_GLOBAL, m1.idmotor AS IDMOTOR, m1.idmotor AS IDMOTOR1, m1.descripcion AS DESCRIPCION, " &
        "m1.descripcion AS DESCRIPCION1, t1.tipo_promocion AS TIPO, m1.precio_oferta AS PRECIO_OFERTA, m1.fecha_inicio AS FECHA_INICIO, m1.fecha_fin AS FECHA_FIN, " &
        "m1.fecha_inicio AS FECHA_INICIO_DESC1, m1.fecha_fin AS FECHA_FIN_DESC1, m2.idmotor AS IDMOTOR2, m2.descripcion AS DESCRIPCION2, m2.fecha_inicio AS FECHA_INICIO_DESC2, " &
        "m2.fecha_fin AS FECHA_FIN_DESC2, 0 AS IDMOTOR3, '' AS DESCRIPCION3 FROM cabecera_documento c JOIN detalle_documento d ON d.idtransaccion = c.idtransaccion " &
        "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal " &
        "LEFT JOIN motor_promocion m1 ON m1.idmotor = d.idmotor LEFT JOIN tipo_promocion t1 ON t1.idtipo_promocion = m1.idtipo_promocion " &
        "LEFT JOIN motor_promocion m2 ON m2.idmotor = d.idmotor2 WHERE c.codigo_estado <> '05'"

    ''' <summary>The products of the promotions (their white lists, or the products of their categories/lines) with their price, per branch;
    ''' the given criterion filters on k (product), h (branch of the promotion) and m (promotion).</summary>
    Public Function TraerDatosReporte(ByVal Criterio As Object) As DataTable
        ' Products come from the white list and from every product whose category and line both
        ' match a rule. Those rule rows carry 0 as offer price, so P_OFERTA falls back to the
        ' promotion's. The left join repeats a product once per branch of the promotion and keeps
        ' promotions with no branch, with SUCURSAL empty.
        Return Datos.Tabla("SELECT m.idmotor AS IDMOTOR, m.descripcion AS DESCRIPCION, m.fecha_inicio AS FECHA_INICIO, m.fecha_fin AS FECHA_FIN, k.marca AS MARCA, k.codigo_producto AS CODIGO_PRODUCTO, " &
            "k.producto AS PRODUCTO, su.sucursal AS SUCURSAL, k.categoria AS CATEGORIA, k.linea AS LINEA, k.sublinea AS SUBLINEA, k.precio AS PVP, COALESCE(NULLIF(x.descuento, 0), " &
            "m.porc_descuento_minimo) AS ""Descuento"", COALESCE(NULLIF(x.precio_oferta, 0), m.precio_oferta) AS P_OFERTA, k.temporada AS TEMPORADA, k.coleccion AS COLECCION, " &
            "k.categoria AS SUBCATEGORIA, m.codigo_estado AS ESTADO FROM motor_promocion m JOIN (SELECT p.idmotor, p.codigo_producto, p.descuento, p.precio_oferta FROM motor_promocion_producto p " &
            "WHERE p.lista = 'B' UNION SELECT cl.idmotor, pr.codigo_producto, cl.descuento, 0 FROM motor_promocion_categoria_linea cl JOIN producto pr ON pr.codigo_categoria = cl.idcategoria " &
            "AND pr.codigo_linea = cl.idlinea) x ON x.idmotor = m.idmotor JOIN producto k ON k.codigo_producto = x.codigo_producto " &
            "LEFT JOIN motor_promocion_sucursal h ON h.idmotor = m.idmotor LEFT JOIN m_sucursales su ON su.idsucursal = h.idsucursal WHERE 1 = 1" & Datos.Filtro(Criterio) &
            " ORDER BY m.idmotor, k.codigo_producto")
    End Function

    ''' <summary>The sale lines with promotions: the given filter on the report's columns (" AND IDTRANSACCION = 5", " and CODIGO_MARCA in (..)"), or a list of brand codes.</summary>
    Public Function TraerDatosReporteMotorVentas(ByVal Filtro As Object) As DataTable
        Dim f = CStr(If(Filtro, "")).Trim()
        ' Text not starting with 'and ' is read as comma-separated brand codes, each passed
        ' through Val. For example, '3, 7' becomes CODIGO_MARCA IN (3, 7), and a non-numeric item
        ' becomes 0.
        If f <> "" AndAlso Not f.StartsWith("and ", StringComparison.OrdinalIgnoreCase) Then f = "CODIGO_MARCA IN (" & String.Join(", ", Array.ConvertAll(f.Split(","c), Function(c) CInt(Val(c)).ToString())) & ")"
        ' Only lines carrying a promotion in either slot are kept.
        Return Datos.Tabla("SELECT * FROM (" & Ventas & " AND (d.idmotor > 0 OR d.idmotor2 > 0)) x WHERE 1 = 1" & Datos.Filtro(f) & " ORDER BY x.IDTRANSACCION, x.ORDEN")
    End Function

    ''' <summary>The sales with manual discounts (a discount on a line without a promotion), with the given filter (FECHA_DOCUMENTO, a.IDSUCURSAL ...).</summary>
    Public Function TraerDatosReporteMotorVentasDescuentosManuales(ByVal Cadena_Where As Object) As DataTable
        ' A sale qualifies when any line has a positive discount and an idmotor that is null or 0;
        ' idmotor2 is not looked at. Returns one row per sale, with the filter applied to the
        ' outer columns.
        Return Datos.Tabla("SELECT a.IDTRANSACCION, a.NUMERO_DOCUMENTO, a.FECHA_DOCUMENTO, a.FECHA_CREACION, a.IMPORTE_SUBTOTAL, a.IMPORTE_IGV, a.IMPORTE_TOTAL, a.SUCURSAL, a.VENDEDOR, a.NOMBRES, a.IDSUCURSAL " &
            "FROM (SELECT c.idtransaccion AS IDTRANSACCION, COALESCE(c.documento, CAST(c.numero_documento AS varchar(20))) AS NUMERO_DOCUMENTO, c.fecha_documento AS FECHA_DOCUMENTO, " &
            "c.fecha_creacion AS FECHA_CREACION, c.importe_subtotal AS IMPORTE_SUBTOTAL, c.importe_impuesto AS IMPORTE_IGV, c.importe_total AS IMPORTE_TOTAL, s.sucursal AS SUCURSAL, " &
            "v.persona AS VENDEDOR, c.nombre AS NOMBRES, c.idsucursal AS IDSUCURSAL FROM cabecera_documento c LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal " &
            "LEFT JOIN (SELECT codigo_vendedor, vendedor AS persona FROM vendedor) v ON v.codigo_vendedor = c.idvendedor WHERE c.codigo_estado <> '05' AND EXISTS (SELECT 1 FROM detalle_documento d WHERE d.idtransaccion = c.idtransaccion " &
            "AND d.importe_descuento > 0 AND COALESCE(d.idmotor, 0) = 0)) a WHERE 1 = 1" & Datos.Filtro(Cadena_Where) & " ORDER BY a.FECHA_CREACION")
    End Function

    Public Function TraerDatosReporteMotorDescuentosManuales(ByVal IdTransaccion As Object) As DataTable
        ' Returns every line of the sale, discounted or not.
        Return Datos.Tabla("SELECT d.secuencia AS SECUENCIA, d.codigo_producto AS CODIGO_PRODUCTO, d.producto AS PRODUCTO, d.cantidad AS CANTIDAD, d.precio_unitario AS PRECIO_UNITARIO, " &
                           "d.porcentaje_descuento AS PORC_DESCUENTO, d.importe_subtotal AS IMPORTE_SUBTOTAL, d.importe_impuesto AS IMPORTE_IMPUESTO, d.importe_total AS IMPORTE_TOTAL, " &
                           "d.idmotor AS IDMOTOR1, d.glosa_descuento FROM detalle_documento d WHERE d.idtransaccion = @t ORDER BY d.secuencia", "@t", Id(IdTransaccion))
    End Function

#End Region

    ''' <summary>
    ''' Nothing and DBNull become 0. Val reads a leading number, so '12abc' gives 12 and 'abc' gives
    ''' 0, and CInt then rounds any fraction.
    ''' </summary>
    Private Shared Function Id(ByVal v As Object) As Integer
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CInt(Val(v))
    End Function

    ''' <summary>
    ''' Anything that is not a date becomes Nothing. The time of day is dropped, so bounds compare
    ''' whole days.
    ''' </summary>
    Private Shared Function Fecha(ByVal v As Object) As Object
        If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then Return Nothing
        Return CDate(v).Date
    End Function

End Class
