''' <summary>The electronic document (HDocumento of torberio_cpe) sent to SUNAT.</summary>
Public Class HDocumentoBL

    ''' <summary>The document by its IDDocumento; an empty entity when none.</summary>
    Public Function traerHDocumento(ByVal IdDocumento As Object) As HDocumentoBE
        Return If(Datos.Obtener(Of HDocumentoBE)("SELECT * FROM torberio_cpe.HDocumento WHERE IDDocumento = @id", "@id", CInt(Val(If(IdDocumento, 0)))), New HDocumentoBE)
    End Function

End Class
