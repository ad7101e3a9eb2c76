''' <summary>Categories under the other name the screens use; the logic is FamiliaCategoria_BL's.</summary>
Public Class Familia_Categoria_BL

    ''' <summary>Active categories, first a row TODOS when Todos; SoloComerciales keeps those of flag_categoria_comercial 'S'.</summary>
    Public Shared Function Lista_CB(ByVal Todos As Boolean, Optional ByVal SoloComerciales As Boolean = False) As DataTable
        Return FamiliaCategoria_BL.Todas(FamiliaCategoria_BL.Lista_CB(If(SoloComerciales, "flag_categoria_comercial = 'S'", "")), Todos)
    End Function

    Public Shared Function Lista_Cateogiras_CB() As DataTable
        Return FamiliaCategoria_BL.Lista_CB()
    End Function

End Class
