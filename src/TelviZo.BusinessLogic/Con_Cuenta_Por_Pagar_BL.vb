''' <summary>Payables queries: cheque items given to be accounted for (egresos a rendir).</summary>
Public Class Con_Cuenta_Por_Pagar_BL

    ''' <summary>Items of issued cheques (a: chequera_item, e: its cheque) of the period (none: all) that meet the given filter.</summary>
    Public Shared Function Listar_Egresos_Rendir(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.*, e.fecha_emision, e.idproyecto, pr.proyecto, p.persona, CAST(0 AS boolean) AS ok FROM chequera_item a JOIN chequera e ON e.codigo_banco = a.codigo_banco " &
                                          "AND e.cuenta_banco = a.cuenta_banco AND e.secuencia = a.secuencia AND e.cheque = a.cheque LEFT JOIN persona p ON p.idpersona = a.idpersona " &
                                          "LEFT JOIN proyecto pr ON pr.idproyecto = e.idproyecto WHERE 1 = 1" & Compra_Orden_BL.Fechas("e.fecha_emision", FechaIni, FechaFin) &
                                          Datos.Filtro(Filtro) & " ORDER BY e.fecha_emision", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

End Class
