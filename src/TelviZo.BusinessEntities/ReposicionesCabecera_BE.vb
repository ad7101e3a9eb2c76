''' <summary>
''' Cabecera de una reposicion (transferencia de un almacen de origen a un local).
''' </summary>
Public Class ReposicionesCabecera_BE

    Public Property IdAlmacen_Origen As Integer
    Public Property IdAlmacen_Destino As Integer
    Public Property Codigo_Estado As String
    Public Property Fecha_Emision As Date
    ''' <summary>
    ''' Date fields are not nullable, so an unset date reads as Date.MinValue.
    ''' </summary>
    Public Property Fecha_Vence As Date
    Public Property Usuario_Creacion As String
    Public Property Usuario_Maquina As String
    Public Property Fecha_Creacion As Date
    Public Property IdLocal As Integer
    Public Property Local As String
    Public Property IdTipo As Integer
    Public Property IdEmpresa As Integer
    Public Property Glosa As String
    ''' <summary>
    ''' Secuencia also appears on ReposicionesDetalle_BE.
    ''' </summary>
    Public Property Secuencia As Integer
    ''' <summary>
    ''' Detail rows in ReposicionesDetalle_BE carry this same IdReposicion; the header holds no list
    ''' of them.
    ''' </summary>
    Public Property IdReposicion As Integer
    Public Property Flag_Automatico As String
    Public Property idreposicion_origen As Integer
    Public Property Ubigeo_Torbetor As String
    Public Property IdKardex_Origen As Integer

End Class
