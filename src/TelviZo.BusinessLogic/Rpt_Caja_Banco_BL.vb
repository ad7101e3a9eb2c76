''' <summary>Data of the treasury reports.</summary>
Public Class Rpt_Caja_Banco_BL

    ''' <summary>The empty table of the transfer report (Rpt_Transferencia) that the screen fills with the transfer it prints.</summary>
    Public Shared Function Listar_Transferencia() As DataSet
        Dim dt As New DataTable("Transferencia")
        For Each c In {"empresa", "ruc", "caja_banco", "banco", "cuenta_banco_desc", "abreviado", "cuenta", "moneda", "documento", "concepto", "origen_destino", "origen_destino_desc"}
            dt.Columns.Add(c, GetType(String))
        Next
        dt.Columns.Add("fecha", GetType(Date))
        dt.Columns.Add("tipo_cambio", GetType(Decimal))
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Return ds
    End Function

End Class
