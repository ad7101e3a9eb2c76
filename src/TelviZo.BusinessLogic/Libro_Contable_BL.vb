''' <summary>Accounting books (libro_contable; the codes the settings codigo_libro_* name) and their concepts.</summary>
Public Class Libro_Contable_BL

    ''' <summary>Active books (codigo_libro, descripcion, abreviado, flag_noextorno); Todos adds an empty first row.</summary>
    Public Shared Function Lista_CB(ByVal Todos As Boolean) As DataTable
        Return Datos.Tabla(If(Todos, "SELECT '' AS codigo_libro, '(TODOS)' AS descripcion, '' AS abreviado, 'N' AS flag_noextorno UNION ALL ", "") &
                           "SELECT codigo_libro, descripcion, abreviado, flag_noextorno FROM libro_contable WHERE codigo_estado = '01' ORDER BY 1")
    End Function

    ''' <summary>The book whose concept (libro_contable_detalle) is the given one, e.g. "COBRANZA EN TIENDAS"; an empty entity when none.</summary>
    Public Shared Function Obtener_Detalles(ByVal Concepto As String) As Libro_Contable_BE.DetalleBE
        Return If(Datos.Obtener(Of Libro_Contable_BE.DetalleBE)("SELECT codigo_libro, concepto, codigo_estado, idauditoria FROM libro_contable_detalle " &
                                                                 "WHERE concepto = @c AND codigo_estado = '01'", "@c", Concepto), New Libro_Contable_BE.DetalleBE)
    End Function

End Class
