''' <summary>
''' Plain data holder for one record of company fields, with no logic or validation; codes, names
''' and Flag_ values are Strings that stay Nothing until assigned.
''' </summary>
Public Class Empresa_POS_BE
    Public Property Codigo_Empresa As String
    Public Property Empresa As String
    Public Property Abreviado As String
    Public Property RUC As String
    Public Property Registro_Patronal As String
    Public Property Direccion As String
    Public Property Telefono As String
    Public Property Cabecera_Reporte As String
    Public Property Codigo_Postal As String
    Public Property Codigo_Estado As String
    Public Property Agente_Retencion As String
    ''' <summary>
    ''' Codigo_Ubigeo and the two Integer codes after it read 0 when never set, unlike the String
    ''' members.
    ''' </summary>
    Public Property Codigo_Ubigeo As Integer
    Public Property Codigo_Punto_Emision_Sucursal As Integer
    Public Property Codigo_Almacen_Sucursal As Integer
    Public Property Flag_Default As String
    Public Property Flag_Recepcion As String
    Public Property Flag_Agente_Retencion As String
    Public Property Flag_Retencion As String
    Public Property Codigo_Empresa_Origen As String
    Public Property Siglas As String


    'Agregado el 08/01/2020
    Public Property IdAuditoria As Integer

End Class
