''' <summary>MAC addresses of machines barred from the system (table bloqueos_mac_address).</summary>
Public Class BloqueosMacAddress_BL

    ''' <summary>Blocked addresses (idmac, mac_address, codigo_estado, idauditoria); the two optional arguments
    ''' narrow by estado and by address text.</summary>
    Public Function traerTodos(ByVal Codigo_Estado As Object, ByVal Mac_Address As Object) As DataTable
        ' WHERE 1 = 1 lets each optional condition be added with a plain AND.
        Dim sql = "SELECT idmac, mac_address, codigo_estado, idauditoria FROM bloqueos_mac_address WHERE 1 = 1"
        ' Only Nothing skips a filter; an empty string still filters, and for the address it
        ' becomes LIKE '%%'.
        If Codigo_Estado IsNot Nothing Then sql &= " AND codigo_estado = @e"
        If Mac_Address IsNot Nothing Then sql &= " AND mac_address LIKE @m"
        ' Both parameters are always passed, even when the SQL does not use them; a Mac_Address of
        ' "AB" matches any address containing AB.
        Return Datos.Tabla(sql & " ORDER BY idmac", "@e", CStr(Codigo_Estado), "@m", "%" & CStr(Mac_Address) & "%")
    End Function

    Public Function traerPorID(ByVal IdMac As Integer) As BloqueosMacAddress_BE
        Return Datos.Obtener(Of BloqueosMacAddress_BE)("SELECT idmac, mac_address FROM bloqueos_mac_address WHERE idmac = @id", "@id", IdMac)
    End Function

    Public Function nuevo(ByVal BE As BloqueosMacAddress_BE) As Boolean
        ' New rows always start with estado '01', and the returned id is written back into
        ' BE.idmac.
        BE.idmac = Datos.Insertar("INSERT INTO bloqueos_mac_address (mac_address, codigo_estado) VALUES (@mac_address, '01')", Datos.DeBE(BE))
        Return BE.idmac > 0
    End Function

    Public Function actualizar(ByVal BE As BloqueosMacAddress_BE) As Boolean
        Return Datos.Ejecutar("UPDATE bloqueos_mac_address SET mac_address = @mac_address WHERE idmac = @idmac", Datos.DeBE(BE)) > 0
    End Function

    Public Function anula(ByVal IdMac As Object, ByVal IdAuditoria As Object) As Boolean
        ' Matches on idmac or idauditoria, so either key alone can be given; the row is kept and
        ' only marked '02', unlike eliminar.
        Return Datos.Ejecutar("UPDATE bloqueos_mac_address SET codigo_estado = '02' WHERE idmac = @id OR idauditoria = @a", "@id", Val(IdMac), "@a", Val(IdAuditoria)) > 0
    End Function

    Public Function eliminar(ByVal IdMac As Object) As Boolean
        ' Removes the row outright and returns True only when one was deleted.
        Return Datos.Ejecutar("DELETE FROM bloqueos_mac_address WHERE idmac = @id", "@id", Val(IdMac)) > 0
    End Function

End Class
