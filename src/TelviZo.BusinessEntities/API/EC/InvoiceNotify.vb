' Holds invoice data tied to an order; docDate stays text, so no date parsing happens here.
Namespace API.EC
    Public Class InvoiceNotify
        Public Property invoiceNumber As String
        Public Property docDate As String
        Public Property invoiceValue As Decimal
        Public Property orderId As String
    End Class
End Namespace
