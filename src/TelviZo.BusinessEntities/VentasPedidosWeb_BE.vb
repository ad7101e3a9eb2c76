''' <summary>
''' Carries one order's header values as settable properties and its lines as nested DetalleBE
''' objects in detalles. detalles is a public field with no initializer, so it is Nothing until a
''' caller assigns a list. Amounts are Decimal, and no code here relates importe, cantidad,
''' descuento or the price fields, so their consistency depends on whatever code fills them.
''' </summary>
Public Class VentasPedidosWeb_BE
    Property queue As String
    Property idorder As Integer
    Property idcanal As Integer
    Property orderVtex As String
    Property whitelabel As String
    Property nombres As String
    Property persona As String
    Property apellido_paterno As String
    Property apellido_materno As String
    Property numero_identidad As String
    Property email1 As String
    Property direccion As String
    Property direccion_entrega As String
    Property CodUbigeoTorbetor As String
    Property monto_a_facturar As Decimal
    Property descuento_importe As Decimal
    Property shippingProviderName As String
    Property codigo_documento_generar As String

    Public detalles As List(Of DetalleBE)

    Public Class DetalleBE
        Property importe As Decimal
        Property cantidad As Integer
        Property producto As String
        Property descuento As Decimal
        Property secuencia As Integer
        Property precio_bruto As Decimal
        Property precio_publico As Decimal
        Property precio_unitario As Decimal
        Property codigo_producto As String

    End Class

End Class
