Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

''' <summary>
''' Transfer of an order's goods on consignment (TransferenciasConsignacion, TransferenciasConsignacionComercial): the screen of
''' TransferenciaTiendaEdit over the order's lines (Id is the idpedido); Grabar writes the consignment exit from the origin and its
''' entry into the consignee's warehouse, and marks the quantities served on the order.
''' </summary>
Public Class TransferenciasConsignacionEdit
    Inherits TransferenciaTiendaEdit

    Public Property idpedido_tipo As Object
    Public Property idmovimiento_referencia As Integer
    Public Property flag_txd As String

    Public Sub New()
        MyBase.New()
        Me.Text = "Transferencia en Consignación"
    End Sub

    Protected Overrides Function ColumnaAtendida() As String
        Return "cantidad_atendida"
    End Function

    ''' <summary>The movement given by the order (idmovimiento_referencia), else the consignment exit; the entry takes its inverse.</summary>
    Protected Overrides Function Guardar() As Boolean
        Dim idpedido = IdDocumento("idpedido")
        Dim mov = If(idmovimiento_referencia > 0, idmovimiento_referencia, Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", "S"))
        Dim BE As New Kardex_BE With {.IdAlmacen = idalmacen_origen, .Idalmacen_destino = idalmacen_destino, .Codigo_Documento = "005", .Fecha = Now,
            .Fecha_traslado = Now, .IdMovimiento = mov, .Tipo_Persona = 1, .IdPersona = CInt(Numero(idpersona)), .Codigo_Moneda = "01", .Flag_consignacion = "S",
            .Glosa = "TRANSFERENCIA EN CONSIGNACION | PEDIDO " & idpedido & IIf(flag_txd = "S", " | TXD", ""), .Detalles = New List(Of Kardex_BE.DetalleBE)}
        Dim BEInverso As New Kardex_BE With {.IdAlmacen = idalmacen_destino, .idalmacen_origen = idalmacen_origen, .Codigo_Documento = "007", .Fecha = Now,
            .Fecha_traslado = Now, .IdMovimiento = If(Almacen_Movimiento_BL.Obtener(mov)?.IdMovimiento_Inverso, 0), .Tipo_Persona = 1, .IdPersona = BE.IdPersona,
            .Codigo_Moneda = "01", .Flag_consignacion = "S", .Glosa = BE.Glosa}
        For Each r As DataRow In TB.Rows
            If Numero(r("por_despachar")) <= 0 Then Continue For
            BE.Detalles.Add(New Kardex_BE.DetalleBE With {.Secuencia = BE.Detalles.Count + 1, .Codigo_Producto = CStr(r("codigo_producto")),
                .Codigo_UniMed = Trim(CStr(r("codigo_unimed"))), .Cantidad = Numero(r("por_despachar")), .Valor_manual = "N", .idpedido = idpedido,
                .Secuencia_Pedido = CInt(Numero(r("secuencia"))), .flag_consignacion = "S", .Glosa_detalle = "", .Partida = ""})
        Next
        Return Pedidos_BL.TransferirConsignacion(idpedido, BE, BEInverso) > 0
    End Function
End Class
