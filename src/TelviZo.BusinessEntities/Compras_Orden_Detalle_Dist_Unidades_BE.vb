''' <summary>
''' Flat record of auto-implemented properties with no logic. Integer and Decimal members start at
''' 0, String members at Nothing, and no combination is validated.
''' </summary>
Public class Compras_Orden_Detalle_Dist_Unidades_BE

public property idorden as Integer
public property codigo_producto as String
public property secuencia as Integer
public property idempresa as Integer
public property codigo_marca as Integer
public property cantidad as Decimal
public property porcentaje as Decimal
public property responsable as String
Public Property IDCATEGORIA As Integer
public property idlinea as Integer 

End Class
