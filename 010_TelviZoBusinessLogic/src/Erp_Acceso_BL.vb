''' <summary>Grants of programs and access types to groups or users (erp_acceso, lines in erp_acceso_detalle).</summary>
Public Class Erp_Acceso_BL

    ''' <summary>One row per grant and program (idacceso, grupo, codigo_usuario, programa, modulo, idauditoria).</summary>
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Datos.Tabla("SELECT DISTINCT a.idacceso, COALESCE(g.grupo, a.codigo_usuario) AS grupo, a.codigo_usuario, COALESCE(p.programa, '(TODOS)') AS programa, d.idmodulo AS modulo, a.idauditoria " &
                           "FROM erp_acceso a LEFT JOIN erp_grupo g ON g.idgrupo = a.idgrupo " &
                           "LEFT JOIN erp_acceso_detalle d ON d.idacceso = a.idacceso LEFT JOIN erp_programa p ON p.codigo = d.codigo ORDER BY a.idacceso")
    End Function

    Public Shared Function Elimina(ByVal IdAcceso As Integer) As Boolean
        Using l As New Datos.Lote
            l.Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso = @id", "@id", IdAcceso)
            Dim n = l.Ejecutar("DELETE FROM erp_acceso WHERE idacceso = @id", "@id", IdAcceso)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
