''' <summary>
''' Holds the tax figures and rates for one year and month as plain properties, with no logic.
''' </summary>
Public Class Parametro_BE
    Public Property Anio As Integer
    Public Property Mes As Integer
    ''' <summary>
    ''' These amounts are Decimal, so rates and bases keep exact base-10 digits.
    ''' </summary>
    Public Property Tasa_IGV As Decimal
    Public Property UIT As Decimal
    Public Property Tasa_Renta_4Ta As Decimal
    Public Property Tasa_Retencion_IGV As Decimal
    Public Property Base_Retencion_IGV As Decimal

    Public Property Tasa_ITF As Decimal
    Public Property Base_Percepcion As Decimal
    
    Public Property Porc_Percepcion_Normal As Decimal
    Public Property Porc_Percepcion_Agente As Decimal
End Class
