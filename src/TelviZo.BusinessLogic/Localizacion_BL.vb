''' <summary>Where the branches are: each branch (SUCURSAL) with its zone (ZONA, sucursales_ubicacion.idzona in localizacion) and the zone's group (GRUPO, its parent).</summary>
Public Class Localizacion_BL

    ''' <summary>
    ''' Left joins keep every active branch even when it has no zone row, with GRUPO and ZONA then
    ''' empty. IDZONA and IDLOCALIZACION both carry the zone's id, and a branch appears once for
    ''' each of its sucursales_ubicacion rows.
    ''' </summary>
    Public Shared Function Listar_Localizacion() As DataTable
        Return Datos.Tabla("SELECT g.localizacion AS GRUPO, z.localizacion AS ZONA, s.sucursal AS SUCURSAL, s.idsucursal AS IDSUCURSAL, z.idlocalizacion AS IDZONA, z.idlocalizacion AS IDLOCALIZACION " &
                           "FROM m_sucursales s LEFT JOIN sucursales_ubicacion u ON u.idsucursal = s.idsucursal LEFT JOIN localizacion z ON z.idlocalizacion = u.idzona " &
                           "LEFT JOIN localizacion g ON g.idlocalizacion = z.idlocalizacion_padre WHERE s.codigo_estado = '01' ORDER BY g.localizacion, z.localizacion, s.sucursal")
    End Function

    ''' <summary>Active locations, for choosing a parent.</summary>
    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT idlocalizacion, localizacion FROM localizacion WHERE codigo_estado = '01' ORDER BY localizacion")
    End Function

    ''' <summary>The location; IdSucursal is the first branch placed in it (sucursales_ubicacion.idzona).</summary>
    Public Shared Function Obtener(ByVal IdLocalizacion As Object) As Localizacion_BE
        ' MIN picks the lowest branch id when several branches point at the location. A Nothing or
        ' non-numeric id becomes 0 through Val. When no row comes back, a new empty
        ' Localizacion_BE is returned instead of Nothing.
        Return If(Datos.Obtener(Of Localizacion_BE)("SELECT l.idlocalizacion AS IdLocalizacion, l.idtipo_localizacion AS IdTipoLocalizacion, l.localizacion, " &
            "l.idlocalizacion_padre AS IdLocalizacionPadre, (SELECT MIN(u.idsucursal) FROM sucursales_ubicacion u WHERE u.idzona = l.idlocalizacion) AS IdSucursal " &
            "FROM localizacion l WHERE l.idlocalizacion = @id", "@id", CInt(Val(If(IdLocalizacion, 0)))), New Localizacion_BE)
    End Function

    ''' <summary>Adds the location (and places the branch in it); returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Localizacion_BE) As Integer
        Using l As New Datos.Lote()
            ' NULLIF stores a parent of 0 as NULL, so a top-level location has no parent. The new
            ' id is written back into BE before Ubicar runs, because Ubicar needs it for
            ' @IdLocalizacion.
            BE.IdLocalizacion = l.Insertar("INSERT INTO localizacion (localizacion, idtipo_localizacion, idlocalizacion_padre, codigo_estado) " &
                                           "VALUES (@Localizacion, @IdTipoLocalizacion, NULLIF(@IdLocalizacionPadre, 0), '01')", Datos.DeBE(BE))
            Ubicar(l, BE)
            ' The insert and the placement are confirmed together, only after both have run.
            l.Confirmar()
        End Using
        Return BE.IdLocalizacion
    End Function

    Public Shared Function Actualiza(ByVal BE As Localizacion_BE) As Boolean
        Using l As New Datos.Lote()
            ' Ubicar runs whatever n is, and the result reports only whether the location row
            ' itself matched.
            Dim n = l.Ejecutar("UPDATE localizacion SET localizacion = @Localizacion, idtipo_localizacion = @IdTipoLocalizacion, " &
                               "idlocalizacion_padre = NULLIF(@IdLocalizacionPadre, 0) WHERE idlocalizacion = @IdLocalizacion", Datos.DeBE(BE))
            Ubicar(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub Ubicar(l As Datos.Lote, BE As Localizacion_BE)
        ' IdSucursal 0 means no branch was chosen, so any existing placement is left as it is.
        If BE.IdSucursal = 0 Then Exit Sub
        ' Update first, insert only when nothing matched. A branch already placed is moved to this
        ' location rather than given a second placement row.
        If l.Ejecutar("UPDATE sucursales_ubicacion SET idzona = @IdLocalizacion WHERE idsucursal = @IdSucursal", Datos.DeBE(BE)) = 0 Then
            l.Ejecutar("INSERT INTO sucursales_ubicacion (idsucursal, idzona) VALUES (@IdSucursal, @IdLocalizacion)", Datos.DeBE(BE))
        End If
    End Sub

End Class
