''' <summary>Imports the rows of a transfer plan; the sheet's layout follows the transfer type (idTRF), so every column comes as read.</summary>
Public Class ImportarTransferencias
    Inherits Importar_Excel

    Public Property idTRF As Integer

    Protected Overrides Sub Definir()
        Text = "Importar transferencias"
        ValidarProductos = False
        Clave = ""
    End Sub

    ''' <summary>A sheet in the screens' templates (Plantilla: Local Origen, Local Destino, sku, cantidad, and in Transferencias caja and
    ''' trf. origen) also gets the columns the screens read: local_origen, local_destino, trf_origen (empty when the sheet has no trf. origen),
    ''' the product's idcategoria, and codigo, the row's store: the destination, or the origin for type 5, whose transfers go into the CD.
    ''' (Procesar of Transferencias fails on a missing column, and its worker still reports success.)</summary>
    Protected Overrides Function Leer(ByVal Archivo As String) As DataTable
        Dim TB = MyBase.Leer(Archivo)
        If TB.Columns.Contains("Local Destino") Then
            TB.Columns.Add("codigo", GetType(String), If(idTRF = 5, "[Local Origen]", "[Local Destino]"))
            TB.Columns.Add("local_origen", GetType(String), "[Local Origen]")
            TB.Columns.Add("local_destino", GetType(String), "[Local Destino]")
            TB.Columns.Add("trf_origen", GetType(String), If(TB.Columns.Contains("trf. origen"), "[trf. origen]", ""))
            TB.Columns.Add("idcategoria", GetType(String))
            ' the import's own columns, which Transferencias copies, empty, when it processes box by box (Con Caja)
            For Each c In {"ok", "cant", "producto", "Producto_Local", "Error_Cantidad"}
                If Not TB.Columns.Contains(c) Then TB.Columns.Add(c)
            Next
            ' a blank row stays blank, so that the import skips it
            For Each r As DataRow In TB.Rows
                If Not IsDBNull(r("sku")) Then r("idcategoria") = TelviZo.BusinessLogic.Producto_BL.ObtenerCategoria(r("sku"))
            Next
        End If
        Return TB
    End Function
End Class
