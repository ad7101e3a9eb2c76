''' <summary>Cost centres: groups (centro_costo, idcc) with their centres (centro_costo_detalle), the accounts each centre
''' sends its costs to per plan (centro_costo_destino_contable), and the distribution factors and weights per branch.</summary>
Public Class Centro_Costo_BL

    ''' <summary>Active centres of the group (0: of every group): idcc, centro_costo, descripcion, centro_costo_padre.</summary>
    Public Shared Function Lista_CB_Detalles(ByVal IdCC As Object) As DataTable
        Return Datos.Tabla("SELECT idcc, centro_costo, descripcion, codigo_alterno, centro_costo_padre FROM centro_costo_detalle " &
                           "WHERE codigo_estado = '01' AND (idcc = @id OR @id = 0) ORDER BY centro_costo", "@id", CInt(Val(If(IdCC, 0))))
    End Function

    ''' <summary>Active distribution factors (idfactor, factor, abreviado).</summary>
    Public Shared Function Lista_CB_Factor() As DataTable
        Return Datos.Tabla("SELECT idfactor, factor, abreviado FROM centro_costo_factor WHERE codigo_estado = '01' ORDER BY factor")
    End Function

    ''' <summary>Weights of each centre per branch (a: centro_costo_peso, b: its group) meeting the given SQL filter.</summary>
    Public Shared Function Lista_CB_Peso(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idfactor, a.idsucursal, s.sucursal, a.idcc, a.centro_costo, d.descripcion, a.peso FROM centro_costo_peso a " &
                           "INNER JOIN centro_costo b ON b.idcc = a.idcc LEFT JOIN centro_costo_detalle d ON d.idcc = a.idcc AND d.centro_costo = a.centro_costo " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.idsucursal, a.centro_costo")
    End Function

    Public Shared Function Obtener_Detalles_Destino_Contable(ByVal IdCC As Object, ByVal Centro_Costo As Object, ByVal IdPlanContable As Object) As Centro_Costo_BE.DetalleBE.DetalleDestinoContableBE
        Return If(Datos.Obtener(Of Centro_Costo_BE.DetalleBE.DetalleDestinoContableBE)("SELECT * FROM centro_costo_destino_contable WHERE idcc = @id AND centro_costo = @cc " &
            "AND idplancontable = @p", "@id", CInt(Val(If(IdCC, 0))), "@cc", CStr(If(Centro_Costo, "")), "@p", CInt(Val(If(IdPlanContable, 0)))),
            New Centro_Costo_BE.DetalleBE.DetalleDestinoContableBE)
    End Function

    ''' <summary>Saves the debit and credit accounts of the centre for the plan (new or changed), with its audit trail.</summary>
    Public Shared Function Grabar_Destino_Contable(ByVal BE As Centro_Costo_BE.DetalleBE.DetalleDestinoContableBE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, If(BE.IdAuditoria = 0, "CREACION", "MODIFICACION"))
        Return Datos.Ejecutar("INSERT INTO centro_costo_destino_contable (idcc, centro_costo, idplancontable, debe_auto, haber_auto, codigo_estado, idauditoria) " &
                              "VALUES (@IdCC, @Centro_Costo, @IdPlanContable, @Debe_Auto, @Haber_Auto, COALESCE(@Codigo_Estado, '01'), @IdAuditoria) " &
                              "ON CONFLICT (idcc, centro_costo, idplancontable) DO UPDATE SET debe_auto = EXCLUDED.debe_auto, haber_auto = EXCLUDED.haber_auto, " &
                              "codigo_estado = EXCLUDED.codigo_estado, idauditoria = EXCLUDED.idauditoria", Datos.DeBE(BE)) > 0
    End Function

End Class
