Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Imports a product template: each row is a product whose columns carry the fields of the same name
''' (codigo_producto, producto, codigo_categoria ...); a code that exists is updated, a new one created.</summary>
Public Class ImportarPlantilla
    Inherits Importar_Excel

    ''' <summary>The sheet column holding the product code (codigo_producto when not set; set in Definir, so no initializer).</summary>
    Protected Codigo As String

    Protected Overrides Sub Definir()
        Text = "Importar plantilla de productos"
        ValidarProductos = False
        Columna("codigo_producto", GetType(String))
        Columna("producto", GetType(String))
    End Sub

    ''' <summary>Saves the row's product; returns False when it can't be saved (or, with SoloExistentes, doesn't exist).</summary>
    Protected Function Grabar(ByVal r As DataRow, ByVal SoloExistentes As Boolean) As Boolean
        Dim cod = CStr(r(If(Codigo, "codigo_producto")))
        Dim existe = Producto_BL.validarCodigoExiste(cod)
        If Not existe AndAlso SoloExistentes Then Return False
        Dim BE = If(existe, Producto_BL.Obtener(cod), New Producto_BE)
        Asignar(BE, r)
        BE.Codigo_Producto = cod
        Return If(existe, Producto_BL.Actualiza(BE), Producto_BL.Nuevo(BE))
    End Function

    Protected Overridable ReadOnly Property SoloExistentes As Boolean
        Get
            Return False
        End Get
    End Property

    Protected Overrides Function Procesar(ByVal TB As DataTable) As Boolean
        Dim fallidos As New List(Of String)
        For Each r As DataRow In TB.Rows
            If Not Grabar(r, SoloExistentes) Then fallidos.Add(CStr(r(If(Codigo, "codigo_producto"))))
        Next
        If fallidos.Count > 0 Then MessageBox.Show("No se grabaron: " & String.Join(", ", fallidos), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return True
    End Function
End Class
