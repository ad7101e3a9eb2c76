''' <summary>
''' Cierre de caja con su deposito: las ventas en efectivo y no efectivo, y el banco, la cuenta y la
''' operacion de lo depositado en soles y en dolares. Es un Cierre_Caja_BE.
''' </summary>
Public Class CierreCaja_BE
    Inherits Cierre_Caja_BE

    Public Property FECHA_CIERRE As Date
    Public Property CODIGO_BANCO_SOLES As String
    Public Property CUENTA_BANCO_SOLES As String
    Public Property CODIGO_MONEDA_SOLES As String
    Public Property IMPORTES_SOLES As Decimal
    Public Property NUMERO_OPERACION_SOLES As String
    Public Property CODIGO_BANCO_DOLARES As String
    Public Property CUENTA_BANCO_DOLARES As String
    Public Property CODIGO_MONEDA_DOLARES As String
    Public Property IMPORTES_DOLARES As Decimal
    Public Property NUMERO_OPERACION_DOLARES As String
    Public Property FECHA_DEPOSITO As Date
    Public Property VENTA_EFECTIVO_SOLES As Decimal
    Public Property VENTA_EFECTIVO_DOLARES As Decimal
    Public Property VENTA_NOEFECTIVO_TARJETAS As Decimal
    Public Property VENTA_NOEFECTIVO_OTROS As Decimal
    Public Property FONDO_CAJA As Decimal
    Public Property SALDO_CAJA_CHICA As Decimal
    Public Property OBSERVACION As String
    Public Property TIPO_CAMBIO_COMERCIAL As Decimal
    Public Property IDEMPRESA As Integer
    Public Property IDSUCURSAL As Integer
    Public Property CODIGO_BANCO As String
    Public Property CUENTA_BANCO As String
    Public Property IMPORTE_SOLES As Decimal
    Public Property IMPORTE_DOLARES As Decimal
    Public Property MAQUINA_CREACION As String
    Public Property USUARIO_CREACION As String

End Class
