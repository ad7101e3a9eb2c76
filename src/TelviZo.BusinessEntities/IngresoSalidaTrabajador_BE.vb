''' <summary>
''' Carries one worker entry or exit record as plain properties, with no validation or behaviour.
''' </summary>
Public Class IngresoSalidaTrabajador_BE
    Public Property ID As Integer

    Public Property CODIGO_TRABAJADOR As String

    Public Property ENTRADA_SALIDA As String

    Public Property FECHA As Date

    ''' <summary>
    ''' The time is kept here as text, apart from the Date held in FECHA.
    ''' </summary>
    Public Property HORA As String

    Public Property USUARIO_CREACION As String

    Public Property MAQUINA_CREACION As String

    Public Property IDAUDITORIA As Int32

    Public Property RELOJ As Int32

    Public Property IDSUCURSAL As Integer

    Public Property IDPERSONA As Integer

    Public Property PERSONA As String

End Class
