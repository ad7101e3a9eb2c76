''' <summary>The customer's complementary data: legal representative, distribution, credit and zoning (cliente_*).
''' Each answer has Sw True when the customer has that data.</summary>
Public Class Clientes_BL

    ''' <summary>
    ''' Each of the four readers goes through Traer, passing only its table name.
    ''' </summary>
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

    '''<summary>Saves the four blocks of the customer's complementary data (each row replaced).</summary>
    Public Shared Function Grabar(ByVal Referencia As Clientes_BE.ReferenciaVentasBE, ByVal Distribucion As Clientes_BE.DistribucionBE,
                                  ByVal Credito As Clientes_BE.CreditosBE, ByVal Zonificacion As Clientes_BE.ZonificacionBE) As Boolean
        Using l As New Datos.Lote()
            ' The deletes use the Referencia's Idpersona, while each INSERT takes idpersona from
            ' its own entity.
            Dim id = Referencia.Idpersona
            For Each t In {"cliente_referencia", "cliente_distribucion", "cliente_credito"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idpersona = @id", "@id", id)
            Next
            ' Zoning is kept per company, so only the current company's row is removed and other
            ' companies' zoning stays.
            l.Ejecutar("DELETE FROM cliente_zonificacion WHERE idpersona = @id AND idempresa = @e", "@id", id, "@e", Datos.IdEmpresa())
            ' The deletes and inserts share one Lote and are confirmed together at the end, so
            ' each block is replaced whole.
            l.Ejecutar("INSERT INTO cliente_referencia (idpersona, nombres, apellidopaterno, apellidomaterno, fechanacimiento, observaciones) " &
                       "VALUES (@Idpersona, @Nombres, @ApellidoPaterno, @ApellidoMaterno, @FechaNacimiento, @Observaciones)", Datos.DeBE(Referencia))
            ' Every block is inserted even when its entity is empty, so a saved customer ends with
            ' one row in each table.
            l.Ejecutar("INSERT INTO cliente_distribucion (idpersona, idcluster, idcanal, idtipocliente, idtiponegocio, iddepartamento, idpronvincia, iddistrito, " &
                       "departamento, localidad, latitud, longitud, diasvisita) VALUES (@Idpersona, @Idcluster, @IdCanal, @IdTipoCliente, @IdTipoNegocio, " &
                       "@Iddepartamento, @Idpronvincia, @Iddistrito, @Departamento, @Localidad, @Latitud, @Longitud, @DiasVisita)", Datos.DeBE(Distribucion))
            l.Ejecutar("INSERT INTO cliente_credito (idpersona, documentoreferencia, entidad, flagaprobado, idgarantia, kardex, lineacredito, observaciones, vencimientiogarantia) " &
                       "VALUES (@Idpersona, @DocumentoReferencia, @Entidad, @FlagAprobado, @Idgarantia, @Kardex, @LineaCredito, @Observaciones, @VencimientioGarantia)", Datos.DeBE(Credito))
            l.Ejecutar("INSERT INTO cliente_zonificacion (idpersona, idempresa, numero_recorrido, idzona, idruta, idmodulo) " &
                       "VALUES (@Idpersona, @e, @Numero_recorrido, @Idzona, @Idruta, @Idmodulo)", Datos.DeBE(Zonificacion, "@e", Datos.IdEmpresa()))
            l.Confirmar()
        End Using
        ' Nothing inside is caught here, so True is returned only after Confirmar has run.
        Return True
    End Function

    ''' <summary>
    ''' This is the generic reader for the cliente_* tables, and T needs a parameterless constructor
    ''' because both outcomes start from New T.
    ''' </summary>
    Private Shared Function Traer(Of T As New)(ByVal Tabla As String, ByVal IdPersona As Object) As T
        ' sw is a constant true column, so a found row fills the entity's Sw flag with True.
        Dim dt = Datos.Tabla("SELECT a.*, CAST(1 AS boolean) AS sw FROM " & Tabla & " a WHERE a.idpersona = @id", "@id", CInt(Val(If(IdPersona, 0))))
        ' With no row, a new T comes back whose Sw keeps its default, which callers read as the
        ' customer lacking that data.
        If dt.Rows.Count = 0 Then Return New T
        ' Only the first row is mapped, through Datos.Llenar, into a fresh T.
        Return Datos.Llenar(dt.Rows(0), New T)
    End Function

End Class
