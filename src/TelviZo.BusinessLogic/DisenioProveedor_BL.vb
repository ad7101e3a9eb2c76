''' <summary>Supplier designs (disenio_proveedor).</summary>
Public Class DisenioProveedor_BL

    ''' <summary>Stores the design; returns its id.</summary>
    Public Function nuevo(ByVal BE As DisenioProveedor_BE) As Integer
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' The INSERT returns the generated id, which is stored on the BE and returned. The state
        ' defaults to '01'.
        BE.Iddisenio = Datos.Insertar("INSERT INTO disenio_proveedor (codigo, disenio, idpersona, codigo_estado, idauditoria) VALUES (@Codigo, @Disenio, @Idpersona, " &
                                      "COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
        Return BE.Iddisenio
    End Function

End Class
