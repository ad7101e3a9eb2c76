''' <summary>Fabrics (tela) by category, line and supplier.</summary>
Public Class Telas_BL

    ''' <summary>Stores the fabric; returns its id.</summary>
    Public Function nuevo(ByVal BE As Telas_BE) As Integer
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        BE.Idtela = Datos.Insertar("INSERT INTO tela (descripcion, composicion, idcategoria, idlinea, idpersona, codigo_insumos_linea_proveedor, codigo_estado, idauditoria) VALUES " &
                                   "(@Descripcion, @Composicion, @Idcategoria, @Idlinea, @Idpersona, @codigo_insumos_linea_proveedor, COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
        Return BE.Idtela
    End Function

End Class
