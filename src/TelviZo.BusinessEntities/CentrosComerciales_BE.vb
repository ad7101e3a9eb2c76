''' <summary>
''' Plain entity pairing an integer identifier with a string name through two read-write properties,
''' with no validation; the values stay 0 and Nothing until assigned.
''' </summary>
Public Class CentrosComerciales_BE

       Private _idcentro_comercial As Integer
       Public Property Idcentro_comercial() As Integer
           Get
               Return _idcentro_comercial
           End Get
           Set(ByVal value As Integer)
               _idcentro_comercial = value
           End Set
       End Property

       Private _centro_comercial As String
       Public Property Centro_comercial() As String
           Get
               Return _centro_comercial
           End Get
           Set(ByVal value As String)
               _centro_comercial = value
           End Set
       End Property

   End Class
