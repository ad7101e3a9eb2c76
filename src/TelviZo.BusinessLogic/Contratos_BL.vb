''' <summary>Contract texts (contrato) the screens print or show, e.g. the guarantee deposit contract.</summary>
Public Class Contratos_BL

    Public Function traerContratoPorID(ByVal IdContrato As Integer) As Contratros_BE
        Return Datos.Obtener(Of Contratros_BE)("SELECT idcontrato, contrato, documento FROM contrato WHERE idcontrato = @id", "@id", IdContrato)
    End Function

End Class
