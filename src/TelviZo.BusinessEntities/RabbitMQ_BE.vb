''' <summary>
''' Groups five nested classes that hold detail records as properties only, with no methods,
''' constructors or checks, so each value stays whatever the caller last assigned or the type
''' default.
''' </summary>
Public Class RabbitMQ_BE

    ''' <summary>
    ''' Int32 and Decimal fields read as 0 until set, while string fields read as Nothing.
    ''' </summary>
    Public Class DetalleColaBE
        Public Property idempresa As Int32
        Public Property idalmacen As Int32
        Public Property idmovimiento As Int32
        Public Property entrada_salida As String
        Public Property codigo_producto As String
        Public Property codigo_padre As String
        Public Property marca As String
        Public Property cantidad As Int32
        Public Property precio As Decimal
        Public Property porc_descuento As Decimal
        Public Property peso As Decimal
    End Class

    ''' <summary>
    ''' Repeats just three DetalleColaBE fields, with the same names and types.
    ''' </summary>
    Public Class DetalleColaListaPrecioBE
        Public Property codigo_padre As String
        Public Property precio As Decimal
        Public Property porc_descuento As Decimal
    End Class

    ''' <summary>
    ''' Uses the same eleven property names as DetalleColaBE but types every one as String, so
    ''' quantities, prices and ids are held as text and nothing here converts them.
    ''' </summary>
    Public Class DetalleColaAutoBE
        Public Property idempresa As String
        Public Property idalmacen As String
        Public Property idmovimiento As String
        Public Property entrada_salida As String
        Public Property codigo_producto As String
        Public Property codigo_padre As String
        Public Property marca As String
        Public Property cantidad As String
        Public Property precio As String
        Public Property porc_descuento As String
        Public Property peso As String
    End Class

    ''' <summary>
    ''' All six fields are strings and start as Nothing.
    ''' </summary>
    Public Class DetalleColaPedidoArrowBE
        Public Property nroPedido As String
        Public Property idorder As String
        Public Property nrofactura As String
        Public Property nroguia As String
        Public Property pdf As String
        Public Property zip As String
    End Class

    Public Class DetalleColaPlanBA
        Public Property idplan As String
        Public Property idplan_ba As String
        Public Property fase As String
    End Class

End Class
