''' <summary>Commercial zones (zona_comercial) to which sellers, customers and their areas and modules belong.</summary>
Public Class Zonas_Comercial_BL

    ''' <summary>
    ''' idzona and zona are each selected twice, the second time under quoted upper-case aliases, so
    ''' the table carries both spellings of the column names. Rows in state 05 are left out.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idzona, a.zona, a.idzona AS ""IDZONA"", a.zona AS ""ZONA"", a.codigo_estado, a.idauditoria FROM zona_comercial a WHERE a.codigo_estado <> '05'" &
                           Datos.Filtro(Filtro) & " ORDER BY a.zona")
    End Function

    Public Shared Function Obtener(ByVal IdZona As Object) As Zonas_Comercial_BE
        Return If(Datos.Obtener(Of Zonas_Comercial_BE)("SELECT * FROM zona_comercial WHERE idzona = @id", "@id", CInt(Val(If(IdZona, 0)))), New Zonas_Comercial_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Zonas_Comercial_BE) As Boolean
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        BE.IdZona = Datos.Insertar("INSERT INTO zona_comercial (zona, idauditoria) VALUES (@Zona, @Idauditoria)", Datos.DeBE(BE))
        Return BE.IdZona > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Zonas_Comercial_BE) As Boolean
        ' The current audit id is passed in with MODIFICACION, and the id that comes back is
        ' stored in BE, so the UPDATE binds the new one.
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE zona_comercial SET zona = @Zona, idauditoria = @Idauditoria WHERE idzona = @IdZona", Datos.DeBE(BE)) > 0
    End Function

End Class
