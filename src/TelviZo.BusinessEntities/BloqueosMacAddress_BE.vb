''' <summary>
''' Entity carrying a numeric id and a MAC address string through properties, plus a public
''' idauditoria field that, unlike the other two values, has no property wrapper.
''' </summary>
Public Class BloqueosMacAddress_BE

       Public idauditoria As Integer

       Private _idmac As Integer
       Public Property idmac() As Integer
           Get
               Return _idmac
           End Get
           Set(ByVal value As Integer)
               _idmac = value
           End Set
       End Property

       Private _mac_address As String
       Public Property mac_address() As String
           Get
               Return _mac_address
           End Get
           Set(ByVal value As String)
               _mac_address = value
           End Set
       End Property

   End Class
