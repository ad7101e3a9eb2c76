''' <summary>
''' Plain record for one location, linking it to a type, a branch and a parent location by integer
''' id.
''' </summary>
Public Class Localizacion_BE

    Public Property IdLocalizacion As Integer
    Public Property IdTipoLocalizacion As Integer
    Public Property Localizacion As String
    Public Property IdSucursal As Integer
    ''' <summary>
    ''' This is Integer, not nullable, so an unset parent reads as 0 and never as Nothing.
    ''' </summary>
    Public Property IdLocalizacionPadre As Integer
End Class
