''' <summary>
''' Holds a flat record of values as read/write auto-properties with no methods or validation.
''' Codigo_Punto_Emision and Codigo_Sucursal start at 0, and every String, including PWD, starts as
''' Nothing until a caller assigns it.
''' </summary>
Public Class Sede_Central_BE
    Public Property Sede As String
    Public Property Server As String
    Public Property Usuario As String
    Public Property PWD As String
    Public Property DB As String
    Public Property Codigo_Almacen As String
    Public Property Codigo_Punto_Emision As Integer
    Public Property Flag_Conecto As String
    Public Property Codigo_Empresa_Central As String
    Public Property Codigo_Ticket_Factura As String
    Public Property Codigo_Ticket_Boleta As String
    Public Property Codigo_Ticket_Nota As String
    Public Property Codigo_Movimiento_Salida As String
    Public Property Version_SQL As String
    Public Property Codigo_Sucursal As Integer
End Class
