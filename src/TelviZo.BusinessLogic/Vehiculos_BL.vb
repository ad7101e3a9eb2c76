''' <summary>Fleet: vehicles (vehiculo) and their brands, models and types.</summary>
Public Class Vehiculos_BL

    ''' <summary>Vehicles, of the company and type given (Nothing: any).</summary>
    Public Function traerVehiculos(ByVal IdEmpresa As Object, ByVal IdTipo_Vehiculo As Object) As DataTable
        ' An id of 0 for either filter makes its condition true for every row (@e = 0 OR ...). The
        ' LEFT JOINs keep a vehicle whose brand, type or model row is missing, with those names
        ' null. Rows are sorted by plate.
        Return Datos.Tabla("SELECT v.idvehiculo AS IDVEHICULO, ma.marca_vehiculo AS MARCA, t.tipo_vehiculo AS TIPO_VEHICULO, mo.modelo_vehiculo AS MODELO_VEHICULO, v.serie AS SERIE, " &
            "v.placa AS PLACA, v.comentario AS COMENTARIO, v.anio AS ANIO, v.codigo_estado AS CODIGO_ESTADO FROM vehiculo v LEFT JOIN vehiculo_marca ma ON ma.idmarca_vehiculo = v.idmarca_vehiculo " &
            "LEFT JOIN vehiculo_tipo t ON t.idtipo_vehiculo = v.idtipo_vehiculo LEFT JOIN vehiculo_modelo mo ON mo.idmodelo_vehiculo = v.idmodelo_vehiculo " &
            "WHERE (@e = 0 OR v.idempresa = @e) AND (@t = 0 OR v.idtipo_vehiculo = @t) ORDER BY v.placa", "@e", Kardex_BL.Id(IdEmpresa), "@t", Kardex_BL.Id(IdTipo_Vehiculo))
    End Function

    Public Function traerMarcas() As DataTable
        ' No codigo_estado filter is applied, so brands in every state are listed, sorted by name.
        Return Datos.Tabla("SELECT idmarca_vehiculo AS IDMARCA_VEHICULO, marca_vehiculo AS MARCA, codigo_estado AS CODIGO_ESTADO FROM vehiculo_marca ORDER BY marca_vehiculo")
    End Function

    Public Function traerModelos() As DataTable
        ' The brand name comes through a LEFT JOIN, so a model without a matching brand is still
        ' listed with MARCA null.
        Return Datos.Tabla("SELECT mo.idmodelo_vehiculo AS IDMODELO_VEHICULO, mo.modelo_vehiculo AS MODELO_VEHICULO, mo.idmarca_vehiculo AS IDMARCA_VEHICULO, ma.marca_vehiculo AS MARCA, " &
                           "mo.idtipo_vehiculo AS IDTIPO_VEHICULO, mo.codigo_estado AS CODIGO_ESTADO FROM vehiculo_modelo mo LEFT JOIN vehiculo_marca ma ON ma.idmarca_vehiculo = mo.idmarca_vehiculo " &
                           "ORDER BY mo.modelo_vehiculo")
    End Function

    Public Function traerTipos() As DataTable
        ' Every type is listed whatever its codigo_estado, sorted by name.
        Return Datos.Tabla("SELECT idtipo_vehiculo AS IDTIPO_VEHICULO, tipo_vehiculo AS TIPO_VEHICULO, codigo_estado AS CODIGO_ESTADO FROM vehiculo_tipo ORDER BY tipo_vehiculo")
    End Function

    Public Function traerMarcaPoriD(ByVal Id As Object) As Vehiculos_BE.MarcasBE
        ' idauditoria is read as text. The update methods turn it back into a number before
        ' passing it to Datos.Auditar.
        Return Datos.Obtener(Of Vehiculos_BE.MarcasBE)("SELECT idmarca_vehiculo, marca_vehiculo, codigo_estado, CAST(idauditoria AS varchar(20)) AS idauditoria FROM vehiculo_marca " &
                                                      "WHERE idmarca_vehiculo = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Function traerModeloPoriD(ByVal Id As Object) As Vehiculos_BE.ModelosBE
        ' Same single-row read as traerMarcaPoriD, adding the model's brand and type ids.
        Return Datos.Obtener(Of Vehiculos_BE.ModelosBE)("SELECT idmodelo_vehiculo, modelo_vehiculo, idmarca_vehiculo, idtipo_vehiculo, codigo_estado, CAST(idauditoria AS varchar(20)) AS idauditoria " &
                                                       "FROM vehiculo_modelo WHERE idmodelo_vehiculo = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Function traerTipoPorID(ByVal Id As Object) As Vehiculos_BE.TipoBE
        Return Datos.Obtener(Of Vehiculos_BE.TipoBE)("SELECT idtipo_vehiculo, tipo_vehiculo, codigo_estado, CAST(idauditoria AS varchar(20)) AS idauditoria FROM vehiculo_tipo " &
                                                    "WHERE idtipo_vehiculo = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Function nuevoMarcaVehiculo(ByVal BE As Vehiculos_BE.MarcasBE) As Boolean
        ' The audit record is created first, with 0 and "CREACION", because the insert needs its
        ' value for @aud.
        Dim aud = Datos.Auditar(0, "CREACION")
        ' The other @-names in the SQL match the entity's properties, which Datos.DeBE receives
        ' along with @aud. A null Codigo_estado is stored as '01'.
        BE.Idmarca_vehiculo = Datos.Insertar("INSERT INTO vehiculo_marca (marca_vehiculo, codigo_estado, idauditoria) VALUES (@Marca_vehiculo, COALESCE(@Codigo_estado, '01'), @aud)",
                                             Datos.DeBE(BE, "@aud", aud))
        ' The id from Datos.Insertar is written back into the entity, so the caller sees it.
        ' Success means that id is positive.
        Return BE.Idmarca_vehiculo > 0
    End Function

    Public Function actualizaMarcaVehiculo(ByVal BE As Vehiculos_BE.MarcasBE) As Boolean
        ' A null Codigo_estado keeps the stored state. The audit call gets the row's current audit
        ' id and "MODIFICACION". The result is True only when at least one row was updated.
        Return Datos.Ejecutar("UPDATE vehiculo_marca SET marca_vehiculo = @Marca_vehiculo, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @aud " &
                              "WHERE idmarca_vehiculo = @Idmarca_vehiculo", Datos.DeBE(BE, "@aud", Datos.Auditar(Kardex_BL.Id(BE.Idauditoria), "MODIFICACION"))) > 0
    End Function

    Public Function nuevoModeloVehiculo(ByVal BE As Vehiculos_BE.ModelosBE) As Boolean
        ' Same create pattern as nuevoMarcaVehiculo: audit first, then the insert.
        Dim aud = Datos.Auditar(0, "CREACION")
        ' Brand and type ids go in as given. Only the state falls back to '01' when null.
        BE.Idmodelo_vehiculo = Datos.Insertar("INSERT INTO vehiculo_modelo (modelo_vehiculo, idmarca_vehiculo, idtipo_vehiculo, codigo_estado, idauditoria) VALUES (@Modelo_vehiculo, " &
                                              "@Idmarca_vehiculo, @Idtipo_vehiculo, COALESCE(@Codigo_estado, '01'), @aud)", Datos.DeBE(BE, "@aud", aud))
        Return BE.Idmodelo_vehiculo > 0
    End Function

    Public Function actualizaModeloVehiculo(ByVal BE As Vehiculos_BE.ModelosBE) As Boolean
        ' Brand and type ids are overwritten with the entity's values even when null. Only the
        ' state keeps its stored value on null.
        Return Datos.Ejecutar("UPDATE vehiculo_modelo SET modelo_vehiculo = @Modelo_vehiculo, idmarca_vehiculo = @Idmarca_vehiculo, idtipo_vehiculo = @Idtipo_vehiculo, " &
                              "codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @aud WHERE idmodelo_vehiculo = @Idmodelo_vehiculo",
                              Datos.DeBE(BE, "@aud", Datos.Auditar(Kardex_BL.Id(BE.Idauditoria), "MODIFICACION"))) > 0
    End Function

    Public Function nuevoTipoVehiculo(ByVal BE As Vehiculos_BE.TipoBE) As Boolean
        Dim aud = Datos.Auditar(0, "CREACION")
        ' Same create pattern as for brands, on vehiculo_tipo.
        BE.Idtipo_vehiculo = Datos.Insertar("INSERT INTO vehiculo_tipo (tipo_vehiculo, codigo_estado, idauditoria) VALUES (@Tipo_vehiculo, COALESCE(@Codigo_estado, '01'), @aud)",
                                            Datos.DeBE(BE, "@aud", aud))
        Return BE.Idtipo_vehiculo > 0
    End Function

    Public Function actualizaTipoVehiculo(ByVal BE As Vehiculos_BE.TipoBE) As Boolean
        ' Same update rules as actualizaMarcaVehiculo, keyed by @Idtipo_vehiculo.
        Return Datos.Ejecutar("UPDATE vehiculo_tipo SET tipo_vehiculo = @Tipo_vehiculo, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @aud " &
                              "WHERE idtipo_vehiculo = @Idtipo_vehiculo", Datos.DeBE(BE, "@aud", Datos.Auditar(Kardex_BL.Id(BE.Idauditoria), "MODIFICACION"))) > 0
    End Function

    Public Function traerVehiculoPorId(ByVal Id As Object) As Vehiculos_BE
        ' When Datos.Obtener gives Nothing, a new empty Vehiculos_BE is returned, so callers never
        ' receive Nothing.
        Return If(Datos.Obtener(Of Vehiculos_BE)("SELECT idvehiculo, placa, anio, idempresa, idmodelo_vehiculo, idtipo_vehiculo, idmarca_vehiculo, serie, identificacion, propio_renta, " &
            "codigo_estado, comentario, CAST(idauditoria AS varchar(20)) AS idauditoria FROM vehiculo WHERE idvehiculo = @id", "@id", Kardex_BL.Id(Id)), New Vehiculos_BE)
    End Function

    ''' <summary>Adds the vehicle to the settings' company; returns its id.</summary>
    Public Function nuevoVehiculo(ByVal BE As Vehiculos_BE) As Integer
        ' The company comes from Datos.IdEmpresa() rather than from the entity. The state is
        ' always '01', whatever the entity holds.
        BE.Idvehiculo = Datos.Insertar("INSERT INTO vehiculo (placa, anio, idempresa, idmodelo_vehiculo, idtipo_vehiculo, idmarca_vehiculo, serie, comentario, codigo_estado, idauditoria) " &
            "VALUES (@Placa, @Anio, @e, @Idmodelo_vehiculo, @Idtipo_vehiculo, @Idmarca_vehiculo, @Serie, @Comentario, '01', @aud)",
            Datos.DeBE(BE, "@e", Datos.IdEmpresa(), "@aud", Datos.Auditar(0, "CREACION")))
        ' The new id is returned rather than a Boolean, so the caller must judge success from its
        ' value.
        Return BE.Idvehiculo
    End Function

    Public Function actualizaVehiculo(ByVal BE As Vehiculos_BE) As Boolean
        ' idempresa and codigo_estado are left unchanged. The audit id text goes through Val, so
        ' text that does not start with a number becomes 0 (for example, Val("abc") is 0 while
        ' Val("12") is 12).
        Return Datos.Ejecutar("UPDATE vehiculo SET placa = @Placa, anio = @Anio, idmodelo_vehiculo = @Idmodelo_vehiculo, idtipo_vehiculo = @Idtipo_vehiculo, " &
            "idmarca_vehiculo = @Idmarca_vehiculo, serie = @Serie, comentario = @Comentario, idauditoria = @aud WHERE idvehiculo = @Idvehiculo",
            Datos.DeBE(BE, "@aud", Datos.Auditar(CInt(Val(BE.Idauditoria)), "MODIFICACION"))) > 0
    End Function

End Class
