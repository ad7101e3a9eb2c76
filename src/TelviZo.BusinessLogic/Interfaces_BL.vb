''' <summary>Interfaces: the lines of business a transfer or order belongs to (finished goods, fabrics, supplies: interfaces),
''' and the detailed transfer analysis by interface.</summary>
Public Class Interfaces_BL

    Public Function traerInterfaces() As DataTable
        Return Datos.Tabla("SELECT idinterfaces, interfaces AS interface, abreviado, codigo_estado FROM interfaces ORDER BY idinterfaces")
    End Function

    ''' <summary>Interfaces for requirements (idinterfaces, interface).</summary>
    Public Function traerInterfaces2() As DataTable
        Return Datos.Tabla("SELECT idinterfaces, interfaces AS interface FROM interfaces WHERE codigo_estado = '01' AND flag_requerimiento = 'S' ORDER BY idinterfaces")
    End Function

    ''' <summary>Interfaces for orders (idinterfaces, interface).</summary>
    Public Function traerInterfaces3() As DataTable
        Return Datos.Tabla("SELECT idinterfaces, interfaces AS interface FROM interfaces WHERE codigo_estado = '01' AND flag_pedido = 'S' ORDER BY idinterfaces")
    End Function

    Public Function traerInterfacesPorId(ByVal IdInterfaces As Integer) As Interfaces_BE
        Return Datos.Obtener(Of Interfaces_BE)("SELECT idinterfaces, interfaces, abreviado FROM interfaces WHERE idinterfaces = @id", "@id", IdInterfaces)
    End Function

    Public Function nuevo(ByVal BE As Interfaces_BE) As Boolean
        BE.IdInterfaces = Datos.Insertar("INSERT INTO interfaces (interfaces, abreviado) VALUES (@Interfaces, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdInterfaces > 0
    End Function

    Public Function actualizar(ByVal BE As Interfaces_BE) As Boolean
        Return Datos.Ejecutar("UPDATE interfaces SET interfaces = @Interfaces, abreviado = @Abreviado WHERE idinterfaces = @IdInterfaces", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Annuls the interface (state 05), which the lists for requirements and orders leave out.</summary>
    Public Function anulado(ByVal IdInterfaces As Object) As Boolean
        Return Datos.Ejecutar("UPDATE interfaces SET codigo_estado = '05' WHERE idinterfaces = @id", "@id", CInt(Val(If(IdInterfaces, 0)))) > 0
    End Function

    ''' <summary>Transfer lines with their interface; Condicion is given SQL over A (the transfer) and F (its store).</summary>
    Public Function traerInterfacesDetallado(ByVal Condicion As String) As DataTable
        Return Datos.Tabla("SELECT A.idreposicion, i.interfaces AS interface, t.tipo, A.fecha_emision, A.fecha_vence, ao.almacen AS almacen_origen, ad.almacen AS almacen_destino, " &
            "F.local, A.glosa, A.codigo_estado, e.estado, d.codigo_producto, p.producto, d.cantidad, d.cantidad_atendida, d.cantidad_despachada, d.cantidad_entregada " &
            "FROM reposicion_cabecera A JOIN reposicion_detalle d ON d.idreposicion = A.idreposicion LEFT JOIN reposicion_local F ON F.idlocal = A.idlocal " &
            "LEFT JOIN interfaces i ON i.idinterfaces = COALESCE(A.idinterface, 1) LEFT JOIN reposicion_tipo t ON t.idtipo = A.idtipo LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "LEFT JOIN almacen ao ON ao.idalmacen = A.idalmacen_origen LEFT JOIN almacen ad ON ad.idalmacen = A.idalmacen_destino LEFT JOIN estado e ON e.codigo_estado = A.codigo_estado " &
            "WHERE 1 = 1" & Datos.Filtro(Condicion) & " ORDER BY A.idreposicion, d.iditem")
    End Function

End Class
