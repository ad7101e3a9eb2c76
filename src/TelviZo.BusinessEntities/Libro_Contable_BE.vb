''' <summary>
''' Holds an accounting book keyed by the string Codigo_Libro, with string flags and a list of
''' concept rows.
''' </summary>
Public Class Libro_Contable_BE
    Public Property Codigo_Libro As String
    Public Property Descripcion As String
    Public Property Abreviado As String
    Public Property Aplica_Rnordelor As String
    Public Property Flag_Omite_Amarre As String
    Public Property Flag_Compras As String
    Public Property Flag_Ventas As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
    Public Property Flag_NoExtorno As String
    Public Property Detalles As List(Of DetalleBE)
    ''' <summary>
    ''' Each concept row repeats its book's Codigo_Libro, which is the only link back to the book
    ''' once the row is outside Detalles.
    ''' </summary>
    Public Class DetalleBE
        Public Property Codigo_Libro As String
        Public Property Concepto As String
        Public Property IdAuditoria As Integer
        Public Property Codigo_Estado As String
     End Class
End Class
