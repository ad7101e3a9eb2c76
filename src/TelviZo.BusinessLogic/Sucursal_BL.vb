''' <summary>Branches (table m_sucursales, location in sucursales_ubicacion); the settings' idsucursal names one.</summary>
Public Class Sucursal_BL

    ''' <summary>
    ''' The trailing space lets callers append "WHERE ..." or "ORDER BY ..." directly.
    ''' </summary>
    Private Const Lista As String = "SELECT a.idsucursal, a.sucursal, a.abreviado, a.nombre_tienda, a.idempresa, a.idalmacen, a.idcanal, a.centro_costo, a.codigo_marca, " &
        "a.idtipo_sucursal, a.codigo_estado FROM m_sucursales a "

    Public Shared Function traerSucursalPorID(ByVal IdSucursal As Integer) As Sucursal_BE
        ' Unlike TraerUbicacionBE, there is no fallback object here when no row matches.
        Return Datos.Obtener(Of Sucursal_BE)("SELECT * FROM m_sucursales WHERE idsucursal = @id", "@id", IdSucursal)
    End Function

    Public Shared Function TraerUbicacionBE(ByVal IdSucursal As Integer) As Sucursal_BE.Sucursales_Ubicacion_BE
        ' With no stored location, a new object carrying the branch id is returned, so Grabar can
        ' bind it as is.
        Return If(Datos.Obtener(Of Sucursal_BE.Sucursales_Ubicacion_BE)("SELECT * FROM sucursales_ubicacion WHERE idsucursal = @id", "@id", IdSucursal),
                  New Sucursal_BE.Sucursales_Ubicacion_BE With {.idsucursal = IdSucursal})
    End Function

    ''' <summary>Branches of the settings' company; Todos also brings inactive ones.</summary>
    Public Shared Function Lista_CB(ByVal Todos As Boolean) As DataTable
        Return Datos.Tabla(Lista & "WHERE a.idempresa = @e" & If(Todos, "", " AND a.codigo_estado = '01'") & " ORDER BY a.sucursal", "@e", Datos.IdEmpresa())
    End Function

    ''' <summary>Active branches of every company.</summary>
    Public Shared Function Lista_CBCorp2() As DataTable
        Return Datos.Tabla(Lista & "WHERE a.codigo_estado = '01' ORDER BY a.sucursal")
    End Function

    ''' <summary>Active branches of every company with their warehouse (idalmacen, almacen as the branch's name).</summary>
    Public Shared Function Lista_CBCorp3() As DataTable
        ' almacen here is the branch's own name; it is not read from a warehouse table.
        Return Datos.Tabla("SELECT a.idsucursal, a.sucursal, a.idalmacen, a.sucursal AS almacen, a.idempresa FROM m_sucursales a WHERE a.codigo_estado = '01' ORDER BY a.sucursal")
    End Function

    Public Shared Function traerTodos() As DataTable
        Return Datos.Tabla(Lista & "ORDER BY a.idsucursal")
    End Function

    Public Shared Function traerTodos2() As DataTable
        Return Datos.Tabla(Lista & "WHERE a.codigo_estado = '01' ORDER BY a.idsucursal")
    End Function

    ''' <summary>Branches with their location (operador, centro_comercial, pais ... as stored ids and codes).</summary>
    Public Shared Function traerTodos_Operador() As DataTable
        Return Datos.Tabla("SELECT a.codigo_estado, a.idsucursal, a.sucursal, a.direccion1, a.direccion2, a.abreviado, a.nombre_tienda, a.telefono, a.centro_costo, " &
            "a.idauditoria, u.idoperador AS operador, u.idcentro_comercial AS centro_comercial, u.idpais AS pais, u.iddepartamento AS departamento, " &
            "u.idprovincias AS provincia, u.iddistrito AS distrito, a.metros_cuadrados, a.fecha_inicio, a.longitud_x AS LONGITUD_X, a.latitud_y AS LATITUD_Y, u.codigo " &
            "FROM m_sucursales a LEFT JOIN sucursales_ubicacion u ON u.idsucursal = a.idsucursal ORDER BY a.idsucursal")
    End Function

    Public Shared Function traerAlmacenesPorSucursalMarca(ByVal Codigo_Marca As Object) As DataTable
        ' the brands checked in the screens' brand list, as its text gives them ("1, 2")
        Dim marcas = Array.ConvertAll(CStr(If(Codigo_Marca, "")).Split(","c), Function(m) CInt(Val(m)))
        ' Builds name/value pairs, one parameter per brand. "1, 2" gives @m0 = 1 and @m1 = 2. An
        ' empty text still gives one parameter, with Val's 0, so the IN list is never empty.
        Dim p As New List(Of Object)
        For i = 0 To marcas.Length - 1
            p.AddRange({"@m" & i, marcas(i)})
        Next
        Return Datos.Tabla("SELECT a.idalmacen, a.idsucursal, a.sucursal, a.idempresa FROM m_sucursales a WHERE a.codigo_marca IN (" &
                           String.Join(", ", Enumerable.Range(0, marcas.Length).Select(Function(i) "@m" & i)) & ") AND a.codigo_estado = '01'", p.ToArray())
    End Function

    Public Shared Function anula(ByVal IdSucursal As Object, ByVal IdAuditoria As Object) As Boolean
        ' The audit call runs first, with a null IdAuditoria read as 0.
        Dim a = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
        ' '02' is the annulled state; the active lists filter on '01'.
        Return Datos.Ejecutar("UPDATE m_sucursales SET codigo_estado = '02', idauditoria = @a WHERE idsucursal = @id", "@id", CInt(IdSucursal), "@a", a) > 0
    End Function

    Public Shared Function eliminar(ByVal IdSucursal As Object) As Boolean
        Using l As New Datos.Lote
            ' The location row is removed before the branch, inside the same Lote.
            l.Ejecutar("DELETE FROM sucursales_ubicacion WHERE idsucursal = @id", "@id", CInt(IdSucursal))
            Dim n = l.Ejecutar("DELETE FROM m_sucursales WHERE idsucursal = @id", "@id", CInt(IdSucursal))
            l.Confirmar()
            ' The count is taken before Confirmar, but it is returned only after it.
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' Used for both the insert and the update, so every name must match a Sucursal_BE property for
    ''' DeBE's parameters. idsucursal is absent because the insert obtains it from Insertar.
    ''' </summary>
    Private Const Columnas As String = "sucursal, abreviado, nombre_tienda, direccion1, direccion2, giro_rubro, telefono, idempresa, idalmacen, idcanal, idlista, idprecio, " &
        "centro_costo, codigo_marca, idtipo_sucursal, codigo_punto_emision, puerto_ticketera, tipo_negocio, flag_filtro_marca, flag_factura_electronica, flag_matricial, " &
        "flag_consignacion, idalmacen_consignacion, metros_cuadrados, fecha_inicio, longitud_x, latitud_y, codigo_estado, idauditoria"

    ''' <summary>Branch types (SucursalesEdit's lookup).</summary>
    Public Shared Function Lista_Tipos() As DataTable
        Return Datos.Tabla("SELECT idtipo_sucursal AS IDTIPO_SUCURSAL, tipo_sucursal AS TIPO_SUCURSAL FROM tipo_sucursal WHERE codigo_estado = '01' ORDER BY idtipo_sucursal")
    End Function

    ''' <summary>The branch's bank accounts, users and brands (every brand, ACTIVO True for the branch's), as SucursalesEdit's grids show them.</summary>
    Public Shared Function traerCuentas(ByVal IdSucursal As Integer) As DataTable
        Return Datos.Tabla("SELECT idsucursal AS IDSUCURSAL, secuencia AS SECUENCIA, codigo_banco AS CODIGO_BANCO, cuenta_banco AS CUENTA_BANCO, codigo_moneda AS CODIGO_MONEDA, " &
                           "cuenta AS CUENTA, descripcion AS DESCRIPCION FROM sucursal_cuenta_banco WHERE idsucursal = @id ORDER BY secuencia", "@id", IdSucursal)
    End Function

    Public Shared Function traerUsuarios(ByVal IdSucursal As Integer) As DataTable
        Return Datos.Tabla("SELECT u.codigo_usuario AS CODIGO_USUARIO, u.nombre AS NOMBRE, u.cargo AS CARGO, u.email AS EMAIL, s.idsucursal AS IDSUCURSAL, m.sucursal AS SUCURSAL " &
                           "FROM sucursal_usuario s JOIN usuario u ON u.codigo_usuario = s.codigo_usuario LEFT JOIN m_sucursales m ON m.idsucursal = s.idsucursal " &
                           "WHERE s.idsucursal = @id ORDER BY u.nombre", "@id", IdSucursal)
    End Function

    Public Shared Function traerMarcas(ByVal IdSucursal As Integer) As DataTable
        ' ACTIVO is 1 where the branch has the brand and 0 otherwise; Booleano converts that
        ' column for the grid's checkboxes.
        Return Datos.Booleano(Datos.Tabla("SELECT CASE WHEN s.codigo_marca IS NULL THEN 0 ELSE 1 END AS ACTIVO, m.marca, m.codigo_marca FROM marca m " &
                           "LEFT JOIN sucursal_marca s ON s.codigo_marca = m.codigo_marca AND s.idsucursal = @id ORDER BY m.marca", "@id", IdSucursal), "ACTIVO")
    End Function

    ''' <summary>Saves the branch (new when idsucursal is 0), its location, bank accounts, users and active brands; returns its id.</summary>
    Public Shared Function Grabar(ByVal BE As Sucursal_BE, ByVal Ubicacion As Sucursal_BE.Sucursales_Ubicacion_BE, ByVal Cuentas As DataTable,
                                  ByVal Usuarios As DataTable, ByVal Marcas As DataTable) As Integer
        Using l As New Datos.Lote
            ' The audit action is chosen from the id: 0 means creation.
            BE.idauditoria = l.Auditar(BE.idauditoria, If(BE.idsucursal = 0, "CREACION", "MODIFICACION"))
            If BE.idsucursal = 0 Then
                ' Replace turns "sucursal, abreviado, ..." into "@sucursal, @abreviado, ...",
                ' matching the column list one to one.
                BE.idsucursal = l.Insertar("INSERT INTO m_sucursales (" & Columnas & ") VALUES (@" & Columnas.Replace(", ", ", @") & ")", Datos.DeBE(BE))
            Else
                ' Split leaves leading spaces, hence Trim. The result reads "sucursal = @sucursal,
                ' abreviado = @abreviado, ...".
                Dim sets = String.Join(", ", Array.ConvertAll(Columnas.Split(","c), Function(c) c.Trim() & " = @" & c.Trim()))
                l.Ejecutar("UPDATE m_sucursales SET " & sets & " WHERE idsucursal = @idsucursal", Datos.DeBE(BE))
            End If
            Dim id = BE.idsucursal
            Ubicacion.idsucursal = id
            ' All four child tables are emptied and rewritten from the arguments, rather than
            ' compared row by row.
            For Each t In {"sucursales_ubicacion", "sucursal_cuenta_banco", "sucursal_usuario", "sucursal_marca"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idsucursal = @id", "@id", id)
            Next
            ' Ubicacion must not be Nothing; its idsucursal was just set to the saved branch.
            l.Ejecutar("INSERT INTO sucursales_ubicacion (idsucursal, ubigeo, idoperador, flag_centro_comercial, idcentro_comercial, idpais, iddepartamento, idprovincias, iddistrito, codigo, idzona) " &
                       "VALUES (@idsucursal, @ubigeo, @idoperador, @flag_centro_comercial, @idcentro_comercial, @idPais, @idDepartamento, @idprovincias, @idDistrito, @codigo, @idZona)", Datos.DeBE(Ubicacion))
            ' secuencia is renumbered 1, 2, 3 in the grid's row order, so stored numbers are not
            ' kept.
            Dim n = 0
            For Each r As DataRow In Cuentas.Select()
                n += 1
                l.Ejecutar("INSERT INTO sucursal_cuenta_banco (idsucursal, secuencia, codigo_banco, cuenta_banco, codigo_moneda, cuenta, descripcion) VALUES (@id, @s, @b, @c, @m, @cta, @d)",
                           "@id", id, "@s", n, "@b", r("CODIGO_BANCO").ToString(), "@c", r("CUENTA_BANCO").ToString(), "@m", r("CODIGO_MONEDA").ToString(),
                           "@cta", r("CUENTA").ToString(), "@d", r("DESCRIPCION").ToString())
            Next
            For Each r As DataRow In Usuarios.Select()
                l.Ejecutar("INSERT INTO sucursal_usuario (idsucursal, codigo_usuario) VALUES (@id, @u)", "@id", id, "@u", r("CODIGO_USUARIO").ToString())
            Next
            For Each r As DataRow In Marcas.Select()
                ' A null or False ACTIVO means the brand was not checked and no row is written.
                If Not r.IsNull("ACTIVO") AndAlso CBool(r("ACTIVO")) Then
                    l.Ejecutar("INSERT INTO sucursal_marca (idsucursal, codigo_marca) VALUES (@id, @m)", "@id", id, "@m", CInt(r("codigo_marca")))
                End If
            Next
            l.Confirmar()
            ' The id is returned only after Confirmar, inside the Using.
            Return id
        End Using
    End Function

End Class
