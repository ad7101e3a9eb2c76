''' <summary>Branches (table m_sucursales, location in sucursales_ubicacion); the settings' idsucursal names one.</summary>
Public Class Sucursal_BL

    Private Const Lista As String = "SELECT a.idsucursal, a.sucursal, a.abreviado, a.nombre_tienda, a.idempresa, a.idalmacen, a.idcanal, a.centro_costo, a.codigo_marca, " &
        "a.idtipo_sucursal, a.codigo_estado FROM m_sucursales a "

    Public Shared Function traerSucursalPorID(ByVal IdSucursal As Integer) As Sucursal_BE
        Return Datos.Obtener(Of Sucursal_BE)("SELECT * FROM m_sucursales WHERE idsucursal = @id", "@id", IdSucursal)
    End Function

    Public Shared Function TraerUbicacionBE(ByVal IdSucursal As Integer) As Sucursal_BE.Sucursales_Ubicacion_BE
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
        Return Datos.Tabla("SELECT a.idalmacen, a.idsucursal, a.sucursal FROM m_sucursales a WHERE a.codigo_marca = @m AND a.codigo_estado = '01'", "@m", CInt(Val(If(Codigo_Marca, 0))))
    End Function

    Public Shared Function anula(ByVal IdSucursal As Object, ByVal IdAuditoria As Object) As Boolean
        Dim a = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
        Return Datos.Ejecutar("UPDATE m_sucursales SET codigo_estado = '02', idauditoria = @a WHERE idsucursal = @id", "@id", CInt(IdSucursal), "@a", a) > 0
    End Function

    Public Shared Function eliminar(ByVal IdSucursal As Object) As Boolean
        Using l As New Datos.Lote
            l.Ejecutar("DELETE FROM sucursales_ubicacion WHERE idsucursal = @id", "@id", CInt(IdSucursal))
            Dim n = l.Ejecutar("DELETE FROM m_sucursales WHERE idsucursal = @id", "@id", CInt(IdSucursal))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
