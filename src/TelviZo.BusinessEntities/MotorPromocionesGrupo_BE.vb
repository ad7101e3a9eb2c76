''' <summary>
''' Holds IDMOTOR and SECUENCIA integers with three Decimal GRUPO values.
''' </summary>
Public Class MotorPromocionesGrupo_BE
    Property IDMOTOR As Integer
    Property SECUENCIA As Integer
    Property GRUPO1 As Decimal
    Property GRUPO2 As Decimal
    Property GRUPO3 As Decimal
End Class
