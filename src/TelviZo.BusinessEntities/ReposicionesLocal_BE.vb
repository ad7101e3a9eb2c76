''' <summary>
''' Local que recibe reposiciones: su almacen, prioridad y curvas minima y maxima.
''' </summary>
Public Class ReposicionesLocal_BE

    Public Property IdAlmacen As Integer
    Public Property Almacen As String
    Public Property IdEmpresa As Integer
    Public Property IdLocal As Integer
    Public Property Codigo As String
    Public Property Abreviado As String
    Public Property Local As String
    Public Property Flag_Corner As String
    Public Property IdSucursal As Integer
    Public Property IdPersona As Integer
    Public Property Prioridad As Integer
    Public Property Curva_Minima As Integer
    Public Property Curva_Maxima As Integer
    ''' <summary>
    ''' The store's brand (0: none) and its name.
    ''' </summary>
    Public Property Codigo_Marca As Integer
    Public Property Marca As String

    ''' <summary>
    ''' Temporada que se repone al local.
    ''' </summary>
    Public Class TemporadasBE
    End Class

    ''' <summary>
    ''' Categoria que se repone al local.
    ''' </summary>
    Public Class CategoriasBE
    End Class

    ''' <summary>
    ''' Linea que se repone al local.
    ''' </summary>
    Public Class LineasBE
    End Class

End Class
