' Pairs a text product id with an Integer trade policy id, and PoliticasComerciales holds such
' pairs in an array.
Namespace API.EC.CC

    Public Class ProductToTradePolicy

        Public Property ProductId As String
        Public Property PolicyId As Integer

    End Class

    Public Class PoliticasComerciales
        Public Property ProductToTradePolicy As ProductToTradePolicy()
    End Class


End Namespace
