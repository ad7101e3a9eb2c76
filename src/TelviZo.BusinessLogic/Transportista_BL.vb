''' <summary>Carriers of the remission guides (transportista).</summary>
Public Class Transportista_BL

    ''' <summary>
    ''' Column list, aliased as t, shared by the list and the single-carrier queries.
    ''' </summary>
    Private Const Columnas As String = "t.codigo_transportista, t.transportista, t.tipo_identidad, t.numero_identidad, t.direccion, t.telefono, t.conductor, t.numero_licencia, " &
        "t.vehiculo, t.placa, t.inscripcion, t.constancia_inscripcion, t.flag_multiple, t.codigo_estado"

    ''' <summary>
    ''' Only carriers in state '01' are listed, so those deactivated by eliminar drop out.
    ''' </summary>
    Public Shared Function traerTransportistas() As DataTable
        Return Datos.Tabla("SELECT " & Columnas & " FROM transportista t WHERE t.codigo_estado = '01' ORDER BY t.transportista")
    End Function

    Public Shared Function traerTransportistaPorID(ByVal Id As Object) As Transportista_BE
        Return Datos.Obtener(Of Transportista_BE)("SELECT " & Columnas & " FROM transportista t WHERE t.codigo_transportista = @id", "@id", Kardex_BL.Id(Id))
    End Function

    ''' <summary>Saves a new carrier; returns its id.</summary>
    Public Shared Function nuevo(ByVal BE As Transportista_BE) As Integer
        ' A null flag_multiple defaults to 'N' and a null state to '01'. The returned id is also
        ' stored back in the entity.
        BE.Codigo_transportista = Datos.Insertar("INSERT INTO transportista (transportista, tipo_identidad, numero_identidad, direccion, telefono, conductor, numero_licencia, vehiculo, " &
            "placa, inscripcion, constancia_inscripcion, flag_multiple, codigo_estado) VALUES (@Transportista, @Tipo_identidad, @Numero_identidad, @Direccion, @Telefono, @Conductor, " &
            "@Numero_licencia, @Vehiculo, @Placa, @Inscripcion, @Constancia_inscripcion, COALESCE(@Flag_multiple, 'N'), COALESCE(@Codigo_estado, '01'))", Datos.DeBE(BE))
        Return BE.Codigo_transportista
    End Function

    Public Shared Function editar(ByVal BE As Transportista_BE) As Boolean
        ' codigo_estado is never changed here, and a null flag_multiple keeps the stored value.
        Return Datos.Ejecutar("UPDATE transportista SET transportista = @Transportista, tipo_identidad = @Tipo_identidad, numero_identidad = @Numero_identidad, direccion = @Direccion, " &
            "telefono = @Telefono, conductor = @Conductor, numero_licencia = @Numero_licencia, vehiculo = @Vehiculo, placa = @Placa, inscripcion = @Inscripcion, " &
            "constancia_inscripcion = @Constancia_inscripcion, flag_multiple = COALESCE(@Flag_multiple, flag_multiple) WHERE codigo_transportista = @Codigo_transportista", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Deactivates the carrier (guides keep pointing at it).</summary>
    Public Shared Function eliminar(ByVal Id As Object) As Boolean
        ' Sets state '02' instead of deleting. The carrier leaves traerTransportistas but is still
        ' found by traerTransportistaPorID.
        Return Datos.Ejecutar("UPDATE transportista SET codigo_estado = '02' WHERE codigo_transportista = @id", "@id", Kardex_BL.Id(Id)) > 0
    End Function

End Class
