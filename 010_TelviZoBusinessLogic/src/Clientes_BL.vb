''' <summary>The customer's complementary data: legal representative, distribution, credit and zoning (cliente_*).
''' Each answer has Sw True when the customer has that data.</summary>
Public Class Clientes_BL

    Public Shared Function traerRepresentantesPorCliente(ByVal IdPersona As Object) As Clientes_BE.ReferenciaVentasBE
        Return Traer(Of Clientes_BE.ReferenciaVentasBE)("cliente_referencia", IdPersona)
    End Function

    Public Shared Function traerDistribucionesPorCliente(ByVal IdPersona As Object) As Clientes_BE.DistribucionBE
        Return Traer(Of Clientes_BE.DistribucionBE)("cliente_distribucion", IdPersona)
    End Function

    Public Shared Function traerCreditoPorCliente(ByVal IdPersona As Object) As Clientes_BE.CreditosBE
        Return Traer(Of Clientes_BE.CreditosBE)("cliente_credito", IdPersona)
    End Function

    Public Shared Function traerZonificacionPorCliente(ByVal IdPersona As Object) As Clientes_BE.ZonificacionBE
        Return Traer(Of Clientes_BE.ZonificacionBE)("cliente_zonificacion", IdPersona)
    End Function

    Private Shared Function Traer(Of T As New)(ByVal Tabla As String, ByVal IdPersona As Object) As T
        Dim dt = Datos.Tabla("SELECT a.*, CAST(1 AS boolean) AS sw FROM " & Tabla & " a WHERE a.idpersona = @id", "@id", CInt(Val(If(IdPersona, 0))))
        If dt.Rows.Count = 0 Then Return New T
        Return Datos.Llenar(dt.Rows(0), New T)
    End Function

End Class
