''' <summary>Imports the detail of a BA plan: the season, brand, category and line (ids and names) that Planeamiento_BA takes from the
''' first row, codigo_padre, by which it orders the lines, and any other column of plan_ba; idplan_ba is filled in by the plan list afterwards.</summary>
Public Class ImportarExcelBA
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar Planing BA"
        ValidarProductos = False
        Clave = ""
        Columna("idplan_ba", GetType(Integer))
        Columna("codigo_padre", GetType(String))
        Columna("temporada", GetType(String))
        Columna("idtemporada", GetType(Integer))
        Columna("marca", GetType(String))
        Columna("codigo_marca", GetType(Integer))
        Columna("categoria", GetType(String))
        Columna("idcategoria", GetType(Integer))
        Columna("linea", GetType(String))
        Columna("idlinea", GetType(Integer))
    End Sub
End Class
