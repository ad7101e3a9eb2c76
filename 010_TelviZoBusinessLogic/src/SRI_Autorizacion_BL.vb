''' <summary>Ecuador: the SRI authorisations of the document series (sri_autorizacion).</summary>
Public Class SRI_Autorizacion_BL

    Private Const Columnas As String = "SELECT a.idautorizacion, a.idempresa, a.codigo_documento, d.documento, a.numero_serie, LPAD(CAST(a.numero_serie AS varchar(3)), 3, '0') AS establecimiento, " &
        "'001' AS punto_emision, a.autorizacion, a.fecha_inicio, a.fecha_caducidad, a.numero_inicial AS desde, a.numero_final AS hasta, a.autorizacion AS referencia, a.codigo_estado " &
        "FROM sri_autorizacion a LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento"

    ''' <summary>The document's authorisations in force today.</summary>
    Public Shared Function Lista_CB(ByVal Codigo_Documento As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE a.codigo_documento = @d AND a.codigo_estado = '01' AND @hoy BETWEEN a.fecha_inicio AND a.fecha_caducidad ORDER BY a.numero_serie",
                           "@d", CStr(If(Codigo_Documento, "")), "@hoy", Today)
    End Function

    Public Shared Function Listar_Todos(ByVal IdEmpresa As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE a.idempresa = @e ORDER BY a.codigo_documento, a.numero_serie", "@e", CInt(Val(If(IdEmpresa, 0))))
    End Function

End Class
