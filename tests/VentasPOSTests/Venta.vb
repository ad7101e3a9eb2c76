Imports System.Collections.Generic

''' <summary>A quick sale as the register's screen builds it (VentaRapidaRetail: Grabar_Detalle, Grabar_Movimiento, then
''' DocumentoVenta_BL.NuevoComercial): one line of the demo product and the payments given (form, currency, amount).</summary>
Module Venta

    Public Const Producto As String = "1000100001"

    Public Function Nueva(ByVal Total As Decimal, ByVal Fecha As Date, ByVal Cuenta As String, ParamArray Pagos() As DocumentoVenta_BE.MovimientoBE) As DocumentoVenta_BE
        Dim BE As New DocumentoVenta_BE With {.Codigo_Documento = "03", .Fecha = Fecha, .Idpersona = 3, .Nombre = "PEREZ GOMEZ JUAN", .Identidad = "12345678",
            .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Porc_impuesto = 18, .Importe_Total = Total, .Importe_Impuesto = Math.Round(Total - Total / 1.18D, 2),
            .Importe_SubTotal = Math.Round(Total / 1.18D, 2), .Importe_ACuenta = Total, .Codigo_Estado = "12", .Codigo_Banco = "01", .Cuenta_Banco = Cuenta,
            .Flag_pos = "S", .Flag_pos_manual = "N", .Flag_notacredito = "N", .TipoVenta = "T"}
        BE.Detalles = New List(Of Documento_Caja_BE.DetalleBE) From {New Documento_Caja_BE.DetalleBE With {.Secuencia = 1, .Codigo_Producto = Producto, .Cantidad = 1,
            .Precio_Unitario = Total, .Importe_Total = Total, .Importe_Impuesto = BE.Importe_Impuesto, .Importe_SubTotal = BE.Importe_SubTotal, .flag_inafecto = "N"}}
        BE.Movimientos = New List(Of Documento_Caja_BE.MovimientoBE)(Pagos)
        Return BE
    End Function

    ''' <summary>A credit note of the document code for the amount (negative), with no payment.</summary>
    Public Function Nota(ByVal Total As Decimal, ByVal Codigo As String) As DocumentoVenta_BE
        Dim BE = Nueva(Total, Today, "0001")
        BE.Codigo_Documento = Codigo : BE.Flag_notacredito = "S"
        Return BE
    End Function

    ''' <summary>A payment in soles ("01") or dollars ("02") at 3.75, as Grabar_Movimiento fills it.</summary>
    Public Function Pago(ByVal Forma As String, ByVal Moneda As String, ByVal Importe As Decimal) As DocumentoVenta_BE.MovimientoBE
        Dim m As New Documento_Caja_BE.MovimientoBE With {.Codigo_Forma_PagoVenta = Forma, .Codigo_Moneda = Moneda, .Tipo_Cambio = 3.75D, .Flag_NC_Otro_Pos = "N"}
        m.importe_mn = If(Moneda = "01", Importe, Importe * 3.75D)
        m.importe_me = If(Moneda = "01", Importe / 3.75D, Importe)
        m.Importe_Total = m.importe_mn
        Return m
    End Function

End Module
