''' <summary>
''' Parametros del programa de puntos de una tarjeta y las sucursales donde rige.
''' </summary>
Public Class ParametrosPuntos_BE

    Public Property nombre_tarjeta As String
    Public Property tipo_Cambio As Decimal
    Public Property factor_importacion As Decimal
    Public Property porcentaje_puntos As Decimal
    Public Property idparametro As Integer
    Public Property idauditoria As Integer
    Public Property sucursales As List(Of SucursalesBE)

    ''' <summary>
    ''' Sucursal donde rige el programa de puntos.
    ''' </summary>
    Public Class SucursalesBE

        Public Property idsucursal As Integer

    End Class

End Class
