''' <summary>Import cost factors per supplier, shipment type and port (table factor_importacion_proveedor, alias a in the
''' screens' filters; p is the supplier).</summary>
Public Class FactorImportacionProveedor_BL

    ''' <summary>The factors not annulled that meet the given filter (over a and p).</summary>
    Public Function traerTodos(ByVal Filtro As String) As DataTable
        ' Rows with codigo_estado '05', the state anular sets, are left out. The caller's Filtro
        ' is appended after that condition. The aliases idPersona and idTipo_Embarque give those
        ' columns that casing in the result.
        Return Datos.Tabla("SELECT a.idfactor_importacion_proveedor, a.idpersona AS idPersona, p.persona, a.idtipo_embarque AS idTipo_Embarque, t.concepto AS tipoembarque, a.idpuerto, " &
                           "u.concepto AS puerto, a.chico, a.grande, a.estandar, a.factorchico, a.factorgrande, a.factorestandar, a.mayorigual, a.codigo_estado, a.idauditoria " &
                           "FROM factor_importacion_proveedor a LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN tipo_embarque t ON t.idtipo_embarque = a.idtipo_embarque " &
                           "LEFT JOIN puerto u ON u.idpuerto = a.idpuerto WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY p.persona")
    End Function

    Public Function traerPoriD(ByVal Id As Object) As FactorImportacionProveedor_BE
        ' The id goes through FilasCompras.Id before it is bound. When Datos.Obtener gives
        ' Nothing, an empty BE is returned.
        Return If(Datos.Obtener(Of FactorImportacionProveedor_BE)("SELECT * FROM factor_importacion_proveedor WHERE idfactor_importacion_proveedor = @id", "@id", FilasCompras.Id(Id)),
                  New FactorImportacionProveedor_BE)
    End Function

    Public Function nuevo(ByVal BE As FactorImportacionProveedor_BE) As Boolean
        ' The audit id for CREACION is stored on BE so that Datos.DeBE(BE) binds it.
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "CREACION")
        ' A null codigo_estado is stored as '01'. The returned id becomes
        ' idFactor_Importacion_Proveedor.
        BE.idFactor_Importacion_Proveedor = Datos.Insertar("INSERT INTO factor_importacion_proveedor (idpersona, idtipo_embarque, idpuerto, chico, grande, estandar, factorchico, factorgrande, " &
            "factorestandar, mayorigual, codigo_estado, idauditoria) VALUES (@idPersona, @idTipo_Embarque, @idpuerto, @chico, @grande, @estandar, @factorChico, @factorGrande, @factorEstandar, " &
            "@MayorIgual, COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
        ' Success is judged only by the new id being greater than 0.
        Return BE.idFactor_Importacion_Proveedor > 0
    End Function

    Public Function actualizar(ByVal BE As FactorImportacionProveedor_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' COALESCE(@codigo_estado, codigo_estado) keeps the stored state when BE carries none.
        ' This differs from nuevo, which defaults to '01'.
        Return Datos.Ejecutar("UPDATE factor_importacion_proveedor SET idpersona = @idPersona, idtipo_embarque = @idTipo_Embarque, idpuerto = @idpuerto, chico = @chico, grande = @grande, " &
            "estandar = @estandar, factorchico = @factorChico, factorgrande = @factorGrande, factorestandar = @factorEstandar, mayorigual = @MayorIgual, " &
            "codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria WHERE idfactor_importacion_proveedor = @idFactor_Importacion_Proveedor", Datos.DeBE(BE)) > 0
    End Function

    Public Function anular(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulling keeps the row and only sets codigo_estado to '05', which hides it from
        ' traerTodos. The audit id is taken from the passed IdAuditoria with the ANULADO action.
        Return Datos.Ejecutar("UPDATE factor_importacion_proveedor SET codigo_estado = '05', idauditoria = @a WHERE idfactor_importacion_proveedor = @id",
                              "@a", Datos.Auditar(FilasCompras.Id(IdAuditoria), "ANULADO"), "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
