' Reads and writes the customer-product code pairs in sku_cliente for the settings' company.
' traerSkuClientes lists them with customer and product names and an ok column that starts at 'N'.
' nuevoVarios and eliminar take lists keyed by company, customer RUC and sku, and fill a zero
' company from the settings before binding the parameters. Each writer runs all its rows in one
' Lote and confirms once at the end.
Imports System.Collections.Generic

''' <summary>The customers' own codes (sku) of the company's products (sku_cliente), per customer RUC.</summary>
Public Class SkuClientes_BL

    Public Function traerSkuClientes() As DataTable
        Return Datos.Tabla("SELECT 'N' AS ok, a.idempresa, a.ruc_cliente, p.persona, a.sku_cliente, a.codigo_producto, pr.producto FROM sku_cliente a " &
                           "LEFT JOIN persona p ON p.numero_identidad = a.ruc_cliente LEFT JOIN producto pr ON pr.codigo_producto = a.codigo_producto " &
                           "WHERE a.idempresa = @e ORDER BY a.ruc_cliente, a.sku_cliente", "@e", Datos.IdEmpresa())
    End Function

    ''' <summary>Adds (or re-points) each customer sku.</summary>
    Public Function nuevoVarios(ByVal Lista As List(Of SkuCliente_BE)) As Boolean
        Using l As New Datos.Lote()
            For Each s In Lista
                If s.Idempresa = 0 Then s.Idempresa = Datos.IdEmpresa()
                ' Delete-then-insert re-points an existing sku to the new product. If the same key
                ' appears twice in the list, the last entry wins.
                l.Ejecutar("DELETE FROM sku_cliente WHERE idempresa = @Idempresa AND ruc_cliente = @Ruc_cliente AND sku_cliente = @Sku_cliente", Datos.DeBE(s))
                l.Ejecutar("INSERT INTO sku_cliente (idempresa, ruc_cliente, sku_cliente, codigo_producto) VALUES (@Idempresa, @Ruc_cliente, @Sku_cliente, @Codigo_producto)", Datos.DeBE(s))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Function eliminar(ByVal Skus As List(Of SkuCliente_BE)) As Boolean
        Dim n = 0
        Using l As New Datos.Lote()
            For Each s In Skus
                If s.Idempresa = 0 Then s.Idempresa = Datos.IdEmpresa()
                n += l.Ejecutar("DELETE FROM sku_cliente WHERE idempresa = @Idempresa AND ruc_cliente = @Ruc_cliente AND sku_cliente = @Sku_cliente", Datos.DeBE(s))
            Next
            l.Confirmar()
        End Using
        ' True when at least one row was deleted; an empty list or keys that match nothing give
        ' False.
        Return n > 0
    End Function

End Class
