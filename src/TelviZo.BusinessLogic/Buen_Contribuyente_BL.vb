''' <summary>The good taxpayers (SUNAT register): ruc, razon_social (table buen_contribuyente).</summary>
Public Class Buen_Contribuyente_BL

    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT ruc, razon_social FROM buen_contribuyente ORDER BY razon_social")
    End Function

    ''' <summary>Replaces the register with the imported one (all rows in one transaction); a RUC given twice keeps its last name.</summary>
    Public Shared Function Nuevo(ByVal Lista As List(Of Buen_Contribuyente_BE)) As Boolean
        Using l As New Datos.Lote()
            l.Ejecutar("DELETE FROM buen_contribuyente")
            For Each BE In Lista
                ' A file with Windows line ends, split on CR, leaves the LF at the start of each line.
                BE.RUC = If(BE.RUC, "").Trim()
                If l.Ejecutar("UPDATE buen_contribuyente SET razon_social = @Razon_Social WHERE ruc = @RUC", Datos.DeBE(BE)) = 0 Then
                    l.Ejecutar("INSERT INTO buen_contribuyente (ruc, razon_social) VALUES (@RUC, @Razon_Social)", Datos.DeBE(BE))
                End If
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
