''' <summary>Units of measure (unidad_medida) and their presentations (unidad_medida_detalle: a box of 12 units ...).</summary>
Public Class Unidad_Medida_BL

    Public Shared Function ListaCB() As DataTable
        ' Only units in state '01' are listed.
        Return Datos.Tabla("SELECT codigo_unimed, unidad_medida, abreviado, codigo_tributario, flag_predeterminado FROM unidad_medida WHERE codigo_estado = '01' ORDER BY unidad_medida")
    End Function

    ''' <summary>The presentations of the unit (codigo_presentacion, presentacion, factor_alm_multiplica_por, flag_predeterminado ...).</summary>
    Public Shared Function ListaDetalles(ByVal Codigo_UniMed As Object) As DataTable
        ' A Nothing unit code becomes "" in the query.
        Return Datos.Tabla("SELECT codigo_unimed, codigo_presentacion, presentacion, abreviado, codigo_estado, factor_alm_dividir_entre, factor_alm_multiplica_por, flag_predeterminado " &
                           "FROM unidad_medida_detalle WHERE codigo_unimed = @u ORDER BY codigo_presentacion", "@u", CStr(If(Codigo_UniMed, "")))
    End Function

    Public Shared Function Obetener(ByVal Codigo_UniMed As Object) As Unidad_Medida_BE
        Dim BE = Datos.Obtener(Of Unidad_Medida_BE)("SELECT * FROM unidad_medida WHERE codigo_unimed = @u", "@u", CStr(If(Codigo_UniMed, "")))
        ' An unknown unit yields an empty entity whose Detalles are not loaded.
        If BE Is Nothing Then Return New Unidad_Medida_BE
        ' Presentations are read with the code stored in the row, ordered by codigo_presentacion.
        BE.Detalles = Datos.Lista(Of Unidad_Medida_BE.DetalleBE)("SELECT * FROM unidad_medida_detalle WHERE codigo_unimed = @u ORDER BY codigo_presentacion", "@u", BE.Codigo_UniMed)
        Return BE
    End Function

End Class
