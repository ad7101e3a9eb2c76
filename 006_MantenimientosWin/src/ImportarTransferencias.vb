''' <summary>Imports the rows of a transfer plan; the sheet's layout follows the transfer type (idTRF), so every column comes as read.</summary>
Public Class ImportarTransferencias
    Inherits Importar_Excel

    Public Property idTRF As Integer

    Protected Overrides Sub Definir()
        Text = "Importar transferencias"
        ValidarProductos = False
        Clave = ""
    End Sub

    ''' <summary>A sheet in the screen's template (Plantilla: Local Origen, Local Destino, sku, cantidad) also gets the columns the screen
    ''' reads: local_origen, and codigo, the row's store: the destination, or the origin for type 5, whose transfers go into the CD.</summary>
    Protected Overrides Function Leer(ByVal Archivo As String) As DataTable
        Dim TB = MyBase.Leer(Archivo)
        If TB.Columns.Contains("Local Destino") Then
            TB.Columns.Add("codigo", GetType(String), If(idTRF = 5, "[Local Origen]", "[Local Destino]"))
            TB.Columns.Add("local_origen", GetType(String), "[Local Origen]")
        End If
        Return TB
    End Function
End Class
