''' <summary>
''' Plain data holder for a set of parameter values: percentages and bases are Decimal, while flags
''' and codes are Strings, with no logic or validation. Only Flag_replicar_clientes_sedecentral uses
''' an explicit backing field, yet it behaves like the auto-implemented properties.
''' </summary>
Public Class Parametro_POS_BE
    ''' <summary>
    ''' Decimal members such as Porc_IGV read 0 when never assigned, so a missing value cannot be
    ''' told apart from zero.
    ''' </summary>
    Public Property Porc_IGV As Decimal
    Public Property Redondea_IGV As String
    Public Property Porc_Retencion As Decimal
    Public Property Base_Retencion As Decimal
    Public Property Codigo_Almacen As String
    Public Property Movimiento_Venta As String
    Public Property Movimiento_Devolucion As String
    Public Property Movimiento_Consignaciones As String
    Public Property Movimiento_Devolucion_Consignacion As String
    Public Property Codigo_Almacen_Consignaciones As String
    Public Property Porc_Percepcion_Normal As Decimal
    Public Property Porc_Percepcion_Agente As Decimal
    Public Property Flag_StockCero As String
    Public Property Flag_GeneraNumero_Impresion As String
    Public Property Base_Percepcion As Decimal
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Flag_Mostrar_Cantidad As String
    Public Property Flag_AsientoAutoCxC As String
    Public Property Flag_Salidas_Sin_Stock As String
    Public Property Codigo_Lista As Integer
    ''' <summary>
    ''' Date is a value type, so an unset Fecha_Bloqueo_Almacen reads as Date.MinValue (1 January of
    ''' year 1), not Nothing.
    ''' </summary>
    Public Property Fecha_Bloqueo_Almacen As Date
    Public Property Flag_NoEditar_Almacenes As String
    Public Property Flag_Stock_Cero_Consultas As String
    Public Property Flag_Requiere_Proyecto As String
    Public Property Flag_Mostrar_Fondo_Garantia As String
    Public Property Flag_Utilizar_Partida As String
    Public Property Flag_Utilizar_Concepto As String
    Public Property Flag_Utilizar_Cuenta As String

    'Agregado el 08/01/2020
    Public Property IdAuditoria As Integer

    ''' <summary>
    ''' Backing field that only the property below reads and writes, with no conversion or check.
    ''' </summary>
    Private _flag_replicar_clientes_sedecentral As String
    Public Property Flag_replicar_clientes_sedecentral() As String
        Get
            Return _flag_replicar_clientes_sedecentral
        End Get
        Set(ByVal value As String)
            _flag_replicar_clientes_sedecentral = value
        End Set
    End Property

End Class
