''' <summary>
''' Parametros de las reposiciones: caracteristicas de color y talla.
''' </summary>
Public Class ReposicionesParametros_BE

    Public Property IdCaracteristica_Color As Integer
    Public Property IdCaracteristica_Talla As Integer
    Public Property IdParametro As Integer

    ''' <summary>
    ''' Categoria de los parametros de reposicion.
    ''' </summary>
    Public Class Categoria
    End Class

    ''' <summary>
    ''' Linea de los parametros de reposicion.
    ''' </summary>
    Public Class Linea
    End Class

End Class
