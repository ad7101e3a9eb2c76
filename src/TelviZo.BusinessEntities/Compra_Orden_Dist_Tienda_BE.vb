''' <summary>
''' Plain row tying an order ID and SKU to an Int32 cantidad, origin and destination almacen IDs,
''' destination local, box and reference text.
''' </summary>
Public Class Compra_Orden_Dist_Tienda_BE
    Public Property idOrden As Int32
    Public Property sku As String
    Public Property cantidad As Int32
    Public Property idAlmacen_Origen As Int32

    Public Property idAlmacen_Destino As Int32

    Public Property idlocal_destino As Int32
    Public Property box As String
    Public Property documento_referencia As String
End Class
