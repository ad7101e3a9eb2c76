''' <summary>Delivery places named on requests for quotation and orders (table lugar_entrega).</summary>
Public Class LugarEntrega_BL

    Public Shared Function traerLugaresEntrega() As DataTable
        ' Ordered by city and then address; the alias gives the id column the casing
        ' idLugarEntrega.
        Return Datos.Tabla("SELECT idlugarentrega AS idLugarEntrega, ciudad, direccion FROM lugar_entrega ORDER BY ciudad, direccion")
    End Function

    Public Shared Function traerLugarEntregaID(ByVal Id As Object) As LugarEntrega_BE
        ' When no row matches, a new empty LugarEntrega_BE is returned rather than Nothing.
        Return If(Datos.Obtener(Of LugarEntrega_BE)("SELECT idlugarentrega, ciudad, direccion FROM lugar_entrega WHERE idlugarentrega = @id", "@id", FilasCompras.Id(Id)), New LugarEntrega_BE)
    End Function

    Public Shared Function nuevo(ByVal BE As LugarEntrega_BE) As Boolean
        ' The id returned by the insert is stored back into BE, and success means that id is
        ' positive.
        BE.IdLugarEntrega = Datos.Insertar("INSERT INTO lugar_entrega (ciudad, direccion) VALUES (@Ciudad, @Direccion)", Datos.DeBE(BE))
        Return BE.IdLugarEntrega > 0
    End Function

    Public Shared Function actualiza(ByVal BE As LugarEntrega_BE) As Boolean
        Return Datos.Ejecutar("UPDATE lugar_entrega SET ciudad = @Ciudad, direccion = @Direccion WHERE idlugarentrega = @IdLugarEntrega", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Deleted, unless a proforma names it.</summary>
    Public Shared Function eliminar(ByVal Id As Object) As Boolean
        ' A place named by any proforma is kept and False comes back, just as for an id that does
        ' not exist.
        Return Datos.Ejecutar("DELETE FROM lugar_entrega WHERE idlugarentrega = @id AND NOT EXISTS (SELECT 1 FROM compras_proforma_cabecera c WHERE c.lugar_entrega = @id)", "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
