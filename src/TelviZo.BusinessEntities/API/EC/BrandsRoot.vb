' Holds a list of Brand objects; the list is Nothing until assigned.
Namespace API.EC
    Public Class BrandsRoot

        Public Property Brands() As List(Of Brand)
    End Class

End Namespace
