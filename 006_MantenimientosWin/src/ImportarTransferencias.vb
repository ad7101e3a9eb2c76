''' <summary>Imports the rows of a transfer plan; the sheet's layout follows the transfer type (idTRF), so every column comes as read.</summary>
Public Class ImportarTransferencias
    Inherits Importar_Excel

    Public Property idTRF As Integer

    Protected Overrides Sub Definir()
        Text = "Importar transferencias"
        ValidarProductos = False
        Clave = ""
    End Sub
End Class
