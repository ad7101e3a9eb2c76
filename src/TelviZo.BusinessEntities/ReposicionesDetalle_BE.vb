''' <summary>
''' Linea de una reposicion: producto y cantidades pedidas, asignadas, despachadas y entregadas.
''' </summary>
Public Class ReposicionesDetalle_BE

    Public Property Codigo_Producto As String
    Public Property Cantidad As Decimal
    ''' <summary>
    ''' Ties the line to the header with the same IdReposicion in ReposicionesCabecera_BE.
    ''' </summary>
    Public Property IdReposicion As Integer
    Public Property IdItem As Integer
    ''' <summary>
    ''' All the quantity fields are Decimal, so they can hold fractional units, and each starts at
    ''' 0.
    ''' </summary>
    Public Property Cantidad_Asignada As Decimal
    Public Property Cantidad_Entregada As Decimal
    Public Property Cantidad_Atendida As Decimal
    Public Property Cantidad_Despachada As Decimal
    Public Property Secuencia As Integer
    Public Property Porc_descuento As Decimal
    Public Property Precio_Unitario As Decimal
    Public Property Costo_Movimiento As Decimal
    Public Property Costo_MovimientoD As Decimal
    Public Property Valor_manual As String
    Public Property Codigo_UniMed As String
    Public Property Partida As String
    ''' <summary>
    ''' Each source document pairs its id with its own attended quantity: IdOrden with
    ''' Cantidad_Atendida_Orden_Compra, IdRequerimiento with Cantidad_Atendida_Requerimiento.
    ''' </summary>
    Public Property IdOrden As Integer
    Public Property Cantidad_Atendida_Orden_Compra As Decimal
    Public Property IdRequerimiento As Integer
    Public Property Cantidad_Atendida_Requerimiento As Decimal
    Public Property Flag_inafecto As String
    Public Property Glosa_detalle As String

End Class
