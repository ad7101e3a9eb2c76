''' <summary>Customer surveys at the point of sale: questions per company and branch (encuesta_pregunta) and the
''' answers given with each sale (encuesta_respuesta).</summary>
Public Class Encuesta_BL

    ''' <summary>The active questions of the branch (idencuesta, idpregunta, pregunta, idtipopregunta, orden).</summary>
    Public Shared Function Traer_Preguntas(ByVal IdEmpresa As Object, ByVal IdSucursal As Object) As DataTable
        Return Datos.Tabla("SELECT idencuesta, idpregunta, pregunta, idtipopregunta, orden, rango, valor1, valor2 FROM encuesta_pregunta WHERE idempresa = @e " &
                           "AND (idsucursal = @s OR idsucursal = 0) AND codigo_estado = '01' ORDER BY idencuesta, orden", "@e", CInt(Val(If(IdEmpresa, 0))), "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>Answers between the dates per branch and customer; IdSucursales is a comma list of branch ids ("" all).</summary>
    Public Shared Function Listar_Analisis_Encuesta(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursales As String) As DataTable
        Dim sql = "SELECT r.fecha AS Fecha, r.idempresa AS IdEmpresa, e.empresa AS EMPRESA, r.idsucursal AS IdSucursal, s.sucursal AS SUCURSAL, r.idtransaccion, " &
            "p.pregunta, r.respuesta AS Respuesta, 1 AS Cantidad, r.importe AS Ventas, pe.persona AS PERSONA, pe.email1 AS EMAIL1, pe.cumpleanio, pe.direccion AS DIRECCION, " &
            "pe.ubigeo AS UBIGEO, pe.departamento AS DEPARTAMENTO, pe.ciudad AS PROVINCIA, pe.distrito AS DISTRITO, pe.fecha_creacion AS FECHA_CREACION " &
            "FROM encuesta_respuesta r INNER JOIN encuesta_pregunta p ON p.idencuesta = r.idencuesta AND p.idpregunta = r.idpregunta " &
            "LEFT JOIN empresa e ON e.idempresa = r.idempresa LEFT JOIN m_sucursales s ON s.idsucursal = r.idsucursal LEFT JOIN persona pe ON pe.idpersona = r.idpersona " &
            "WHERE r.fecha >= @desde AND r.fecha < @hasta"
        Dim p As New List(Of Object) From {"@desde", CDate(If(Desde, Date.MinValue)).Date, "@hasta", CDate(If(Hasta, Now)).Date.AddDays(1)}
        Dim ids = If(IdSucursales, "").Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        For i = 0 To ids.Length - 1
            p.Add("@s" & i) : p.Add(CInt(Val(ids(i))))
        Next
        If ids.Length > 0 Then sql &= " AND r.idsucursal IN (" & String.Join(", ", Enumerable.Range(0, ids.Length).Select(Function(i) "@s" & i)) & ")"
        Return Datos.Tabla(sql & " ORDER BY r.fecha", p.ToArray())
    End Function

End Class
