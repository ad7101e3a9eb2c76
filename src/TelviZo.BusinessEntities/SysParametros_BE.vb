''' <summary>
''' Holds one set of tax parameters tagged with a year and month: rates, bases, percentages and the
''' uit value as Decimal properties, plus an audit id, with no defaults or logic.
''' </summary>
Public Class SysParametros_BE

    Public Property idauditoria As Integer
    Public Property anio As Integer
    Public Property mes As Integer
    Public Property tasa_igv As Decimal
    Public Property uit As Decimal
    Public Property tasa_renta_4ta As Decimal
    Public Property tasa_retencion_igv As Decimal
    Public Property base_retencion_igv As Decimal
    Public Property tasa_itf As Decimal
    Public Property base_percepcion As Decimal
    Public Property porc_percepcion_normal As Decimal
    Public Property porc_percepcion_agente As Decimal

End Class
