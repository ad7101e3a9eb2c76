''' <summary>Updates the attributes of existing products: each column of the sheet besides codigo_producto sets the
''' product field of the same name.</summary>
Public Class ImportarAtributos
    Inherits ImportarPlantilla

    Protected Overrides Sub Definir()
        Text = "Actualizar atributos de productos"
        Columna("codigo_producto", GetType(String))
    End Sub

    Protected Overrides ReadOnly Property SoloExistentes As Boolean
        Get
            Return True
        End Get
    End Property
End Class
