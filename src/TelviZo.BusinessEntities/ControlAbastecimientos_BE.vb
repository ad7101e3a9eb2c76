''' <summary>
''' Two auto-implemented public String properties, each Nothing until assigned.
''' </summary>
Public Class ControlAbastecimientos_BE
    Property CODIGO_PRODUCTO As String
    Property PRODUCTO As String
End Class
