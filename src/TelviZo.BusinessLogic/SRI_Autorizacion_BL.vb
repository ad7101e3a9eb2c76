''' <summary>Ecuador: the SRI authorisations of the document series (sri_autorizacion).</summary>
Public Class SRI_Autorizacion_BL

    ''' <summary>
    ''' Shared SELECT prefix for the lists. LPAD turns serie and emission point into three-digit
    ''' text, so serie 1 shows as "001". The branch join takes the company's lowest idsucursal,
    ''' giving each authorisation at most one branch row, or nulls when the company has none. The
    ''' authorisation number also appears as referencia.
    ''' </summary>
    Private Const Columnas As String = "SELECT a.idautorizacion, a.idempresa, a.codigo_documento, d.documento, a.numero_serie, LPAD(CAST(a.numero_serie AS varchar(3)), 3, '0') AS establecimiento, " &
        "LPAD(CAST(a.punto_emision AS varchar(3)), 3, '0') AS punto_emision, a.autorizacion, a.fecha_inicio, a.fecha_caducidad, a.numero_inicial AS desde, a.numero_final AS hasta, a.autorizacion AS referencia, a.codigo_estado, s.idsucursal, s.centro_costo " &
        "FROM sri_autorizacion a LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento " &
        "LEFT JOIN m_sucursales s ON s.idsucursal = (SELECT MIN(x.idsucursal) FROM m_sucursales x WHERE x.idempresa = a.idempresa)"

    ''' <summary>The document's authorisations in force today.</summary>
    Public Shared Function Lista_CB(ByVal Codigo_Documento As Object) As DataTable
        ' Codigo_Documento Nothing is sent as "", which matches only rows with an empty code.
        ' BETWEEN is inclusive, so an authorisation that expires today is still offered.
        Return Datos.Tabla(Columnas & " WHERE a.codigo_documento = @d AND a.codigo_estado = '01' AND @hoy BETWEEN a.fecha_inicio AND a.fecha_caducidad ORDER BY a.numero_serie",
                           "@d", CStr(If(Codigo_Documento, "")), "@hoy", Today)
    End Function

    ''' <summary>The company's own authorisations (Flag_Empresa True, the list's "Por Empresa") or the others'.</summary>
    Public Shared Function Listar_Todos(ByVal Flag_Empresa As Object) As DataTable
        ' The boolean comparison picks the company's own rows when @propias is True and everyone
        ' else's when it is False; Nothing defaults to True. Rows with a null idempresa make the
        ' comparison null and appear in neither list.
        Return Datos.Tabla(Columnas & " WHERE (a.idempresa = @e) = @propias ORDER BY a.codigo_documento, a.numero_serie", "@e", Datos.IdEmpresa(), "@propias", CBool(If(Flag_Empresa, True)))
    End Function

    ''' <summary>One authorisation of the document (SRI_Autorizacion_Edit), Nothing when none.</summary>
    Public Shared Function Obtener(ByVal Codigo_Documento As Object, ByVal Autorizacion As Object) As SRI_Autorizacion_BE
        ' Columns are aliased to the entity's names (establecimiento, fecha_emision, desde,
        ' hasta), which are the same @ names Grabar writes back. The lookup is by document and
        ' number only, not by company.
        Return Datos.Obtener(Of SRI_Autorizacion_BE)("SELECT a.codigo_documento, a.numero_serie AS establecimiento, a.punto_emision, a.numero_inicial AS desde, " &
            "a.numero_final AS hasta, a.autorizacion, a.fecha_inicio AS fecha_emision, a.fecha_caducidad, a.autorizacion AS referencia FROM sri_autorizacion a " &
            "WHERE a.codigo_documento = @d AND a.autorizacion = @a", "@d", CStr(If(Codigo_Documento, "")), "@a", CStr(If(Autorizacion, "")))
    End Function

    ''' <summary>Saves the authorisation: Anterior is the number it had ("" for a new one).</summary>
    Public Shared Function Grabar(ByVal BE As SRI_Autorizacion_BE, ByVal Anterior As String) As Boolean
        ' One parameter set serves both branches. It holds the entity's fields plus the current
        ' company and the previous number, with Nothing taken as "".
        Dim p = Datos.DeBE(BE, "@e", Datos.IdEmpresa(), "@anterior", If(Anterior, ""))
        ' An empty Anterior means the authorisation is new, so it is inserted under the current
        ' company.
        If String.IsNullOrEmpty(Anterior) Then
            Return Datos.Ejecutar("INSERT INTO sri_autorizacion (idempresa, codigo_documento, numero_serie, autorizacion, fecha_inicio, fecha_caducidad, numero_inicial, numero_final, punto_emision) " &
                                  "VALUES (@e, @Codigo_Documento, @Establecimiento, @Autorizacion, @Fecha_Emision, @Fecha_Caducidad, @Desde, @Hasta, @Punto_Emision)", p) > 0
        End If
        ' The row is found by document and its old number, so the number itself can change: with
        ' Anterior "111" and BE.Autorizacion "222", the row that held 111 is rewritten. It returns
        ' False when no row held Anterior; the document code is never changed here.
        Return Datos.Ejecutar("UPDATE sri_autorizacion SET numero_serie = @Establecimiento, autorizacion = @Autorizacion, fecha_inicio = @Fecha_Emision, " &
                              "fecha_caducidad = @Fecha_Caducidad, numero_inicial = @Desde, numero_final = @Hasta, punto_emision = @Punto_Emision WHERE codigo_documento = @Codigo_Documento AND autorizacion = @anterior", p) > 0
    End Function

End Class
