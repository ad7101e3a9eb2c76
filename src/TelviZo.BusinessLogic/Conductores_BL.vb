''' <summary>Drivers (conductor) of the fleet.</summary>
Public Class Conductores_BL

    Public Function traerConductores() As DataTable
        ' The upper-case aliases are the column names the screens read. A null surname becomes
        ' empty text inside CONDUCTOR, so a driver without surnames still gets a name, with
        ' trailing spaces.
        Return Datos.Tabla("SELECT idconductor AS IDCONDUCTOR, nombres || ' ' || COALESCE(apellido_paterno, '') || ' ' || COALESCE(apellido_materno, '') AS CONDUCTOR, nombres AS NOMBRES, " &
                           "apellido_paterno AS APELLIDO_PATERNO, apellido_materno AS APELLIDO_MATERNO, numero_licencia AS NUMERO_LICENCIA, numero_identidad AS NUMERO_IDENTIDAD, " &
                           "codigo_estado AS CODIGO_ESTADO FROM conductor ORDER BY apellido_paterno, nombres")
    End Function

    Public Function nuevo(ByVal BE As Conductores_BE) As Boolean
        ' A new driver always opens a fresh audit entry from 0, whatever idauditoria the entity
        ' already carries.
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' A null Codigo_estado is stored as 01.
        BE.Idconductor = Datos.Insertar("INSERT INTO conductor (nombres, apellido_paterno, apellido_materno, numero_identidad, numero_licencia, codigo_estado, idauditoria) VALUES " &
            "(@Nombres, @Apellido_paterno, @Apellido_materno, @Numero_identidad, @Numero_licencia, COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
        ' Success is an inserted id above zero, and that id is left on the entity.
        Return BE.Idconductor > 0
    End Function

    Public Function actualizar(ByVal BE As Conductores_BE) As Boolean
        ' The audit id has to be refreshed before the UPDATE, because the statement writes
        ' @Idauditoria from the entity.
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        ' A null Codigo_estado keeps the driver's stored state.
        Return Datos.Ejecutar("UPDATE conductor SET nombres = @Nombres, apellido_paterno = @Apellido_paterno, apellido_materno = @Apellido_materno, numero_identidad = @Numero_identidad, " &
            "numero_licencia = @Numero_licencia, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @Idauditoria WHERE idconductor = @Idconductor", Datos.DeBE(BE)) > 0
    End Function

End Class
