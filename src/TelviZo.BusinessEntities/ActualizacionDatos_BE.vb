''' <summary>
''' Plain property bag for one record: IDPERSONA is an Integer, and every other value, birth date
''' included, is unvalidated text.
''' </summary>
Public Class ActualizacionDatos_BE
    Property IDPERSONA As Integer
    Property NUMERO_IDENTIDAD As String
    Property PERSONA As String
    Property NOMBRES As String
    Property APELLIDO_PATERNO As String
    Property APELLIDO_MATERNO As String
    Property FECHA_NACIMIENTO As String
    Property DIRECCION As String
    Property MOVIL As String
    Property EMAIL1 As String
    Property MARCA As String
    Property UBIGEO As String
End Class
