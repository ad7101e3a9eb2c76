''' <summary>
''' Plain data holder for one movement record: every member is a String property that stays Nothing
''' until assigned, with no logic or validation.
''' </summary>
Public Class Movimiento_Almacen_POS_BE
    Public Property Codigo_Movimiento As String
    Public Property Movimiento_Almacen As String
    Public Property Abreviado As String
    Public Property Tipo_Movimiento_Almacen As String
    ''' <summary>
    ''' Codigo_Movimiento_Inverso and, further down, Codigo_Movimiento_Espejo are plain Strings;
    ''' nothing in this class links them to another instance or checks that they exist.
    ''' </summary>
    Public Property Codigo_Movimiento_Inverso As String
    Public Property Flag_Auxiliar As String
    Public Property Tipo_Auxiliar As String
    Public Property Flag_Valorizar As String
    Public Property Flag_DocRef As String
    Public Property Codigo_Estado As String
    Public Property Flag_Transferencia As String
    Public Property Flag_Conversion As String
    Public Property Flag_Cero As String
    Public Property Codigo_Movimiento_Espejo As String
    Public Property Codigo_Almacen_Espejo As String
    Public Property Flag_Sucursal As String
    Public Property Flag_Automatico As String
    Public Property Flag_Inverso_Sucursal As String
    Public Property Flag_Empresa_Referencia As String
    Public Property Flag_Ajuste As String
    Public Property Flag_Transformaciones As String
End Class
