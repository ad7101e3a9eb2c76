''' <summary>
''' Stores three string values, three Decimal factors and a Decimal threshold as auto-implemented
''' properties with no checks, so every Decimal, MayorIgual included, reads 0 and every string reads
''' Nothing until assigned.
''' </summary>
Public Class FactorImportacionProveedor_BE

    Public Property idFactor_Importacion_Proveedor As Integer
    Public Property idPersona As Integer
    Public Property idTipo_Embarque As Integer
    Public Property idpuerto As Integer
    Public Property chico As String
    Public Property grande As String
    Public Property estandar As String
    Public Property factorChico As Decimal
    Public Property factorGrande As Decimal
    Public Property factorEstandar As Decimal
    Public Property idauditoria As Integer
    Public Property codigo_estado As String
    Public Property MayorIgual As Decimal

End Class
