''' <summary>Commercial modules (routes) within an area of a zone (modulo_comercial, alias a).</summary>
Public Class Modulo_Comercial_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Rows in state '05' are left out. The left joins keep a module whose zone or area row is
        ' absent, with zona or area then empty.
        Return Datos.Tabla("SELECT a.idmodulo, a.modulo, a.idzona, a.idarea, z.zona, r.area FROM modulo_comercial a LEFT JOIN zona_comercial z ON z.idzona = a.idzona " &
                           "LEFT JOIN area_comercial r ON r.idarea = a.idarea WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY a.modulo")
    End Function

    Public Shared Function Obtener(ByVal IdModulo As Object) As Modulo_Comercial_BE
        ' Nothing becomes 0 through Val; a missing row gives a new empty Modulo_Comercial_BE.
        Return If(Datos.Obtener(Of Modulo_Comercial_BE)("SELECT idmodulo, idzona, idarea, modulo FROM modulo_comercial WHERE idmodulo = @id", "@id", CInt(Val(If(IdModulo, 0)))),
                  New Modulo_Comercial_BE)
    End Function

    ''' <summary>Adds the module; returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Modulo_Comercial_BE) As Integer
        ' New modules start in state '01', and the new id is also written back into BE.
        BE.IdModulo = Datos.Insertar("INSERT INTO modulo_comercial (idzona, idarea, modulo, codigo_estado) VALUES (@IdZona, @IdArea, @Modulo, '01')", Datos.DeBE(BE))
        Return BE.IdModulo
    End Function

    Public Shared Function Actualiza(ByVal BE As Modulo_Comercial_BE) As Boolean
        ' The state is not touched, so an edit never reactivates or retires a module.
        Return Datos.Ejecutar("UPDATE modulo_comercial SET idzona = @IdZona, idarea = @IdArea, modulo = @Modulo WHERE idmodulo = @IdModulo", Datos.DeBE(BE)) > 0
    End Function

End Class
