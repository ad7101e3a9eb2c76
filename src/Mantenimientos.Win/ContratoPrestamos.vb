''' <summary>
''' Holds the ContratoPrestamos class, which declares no members or behavior here.
''' </summary>
Public Class ContratoPrestamos

End Class
