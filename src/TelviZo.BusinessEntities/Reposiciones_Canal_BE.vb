''' <summary>
''' Canal de venta en las reposiciones; es un Canal_BE.
''' </summary>
Public Class Reposiciones_Canal_BE
    Inherits Canal_BE


End Class
