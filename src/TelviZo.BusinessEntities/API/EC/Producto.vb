' Defines a product catalog shape. A Product owns trade-policy links and a list of Sku entries,
' each Sku owns its Files and one Price, and ProductRoot wraps a list of products. The types hold
' data only, with no logic, so any list or nested object stays Nothing until a caller assigns it.
Namespace API.EC
    Public Class Product
        Public Property Name As String
        Public Property CategoryId As Integer
        Public Property BrandId As Integer
        Public Property RefId As String
        Public Property Title As String
        Public Property LinkId As String
        Public Property Description As String
        Public Property ReleaseDate As DateTime
        Public Property IsVisible As Boolean
        Public Property IsActive As Boolean
        Public Property TaxCode As String
        Public Property MetaTagDescription As String
        Public Property ShowWithoutStock As Boolean
        Public Property Score As Integer
        ''' <summary>
        ''' Resolves to the ProductToTradePolicy in this namespace, which has only PolicyId, not the
        ''' API.EC.CC type that also has ProductId.
        ''' </summary>
        Public Property ProductToTradePolicy As List(Of ProductToTradePolicy)
        Public Property Skus As List(Of Sku)
    End Class

    Public Class Sku
        Public Property Videos As List(Of String)
        Public Property IsActive As Boolean
        Public Property ActivateIfPossible As Boolean
        Public Property Name As String
        Public Property RefId As String
        Public Property PackagedHeight As Integer
        Public Property PackagedLength As Integer
        Public Property PackagedWidth As Integer
        ''' <summary>
        ''' Weights are Double while the packaged dimensions above are whole numbers.
        ''' </summary>
        Public Property PackagedWeightKg As Double
        Public Property CubicWeight As Double
        Public Property IsKit As Boolean
        Public Property ManufacturerCode As String
        Public Property CommercialConditionId As Integer
        Public Property MeasurementUnit As String
        Public Property UnitMultiplier As Integer
        Public Property KitItensSellApart As Boolean
        ''' <summary>
        ''' Held as Long, so any leading zeros in a code are not kept.
        ''' </summary>
        Public Property Ean As Long
        Public Property Files As List(Of Files)
        Public Property Price As Price
    End Class

    Public Class Files
        Public Property IsMain As Boolean
        Public Property Label As String
        Public Property Name As String
        ''' <summary>
        ''' Typed as Object, so any value can be stored and readers must check its type.
        ''' </summary>
        Public Property Text As Object
        Public Property Url As String
    End Class

    Public Class ProductToTradePolicy

        Public Property PolicyId As Integer

    End Class

    Public Class ProductRoot
        Public Property Products As List(Of Product)
    End Class


End Namespace
