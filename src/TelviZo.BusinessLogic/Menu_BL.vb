''' <summary>
''' The main window's menu (table Menu): the modules (IdPadre 0) and their screens, in order.
''' </summary>
Public Class Menu_BL

    Public Shared Function Listar() As List(Of Menu_BE)
        Return Datos.Lista(Of Menu_BE)("SELECT IdMenu, Menu, IdPadre, Formulario, Orden, Codigo_Estado, IdModulo FROM Menu WHERE Codigo_Estado = 1 ORDER BY IdPadre, Orden")
    End Function

End Class
