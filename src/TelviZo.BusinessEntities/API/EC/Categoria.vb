' Models a two-level category tree: each Category has named Child entries, and CategoryRoot holds
' the top-level list.
Namespace API.EC
    Public Class Category
        Public Property Name As String
        Public Property Children As List(Of Child)
    End Class

    Public Class Child
        Public Property Name As String
    End Class

    Public Class CategoryRoot
        Public Property Categories As List(Of Category)
    End Class

End Namespace
