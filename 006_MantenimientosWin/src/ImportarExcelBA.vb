''' <summary>Imports the detail of a BA plan; idplan_ba is filled in by the plan list afterwards.</summary>
Public Class ImportarExcelBA
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar Planing BA"
        ValidarProductos = False
        Clave = ""
        Columna("idplan_ba", GetType(Integer))
    End Sub
End Class
