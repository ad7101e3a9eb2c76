''' <summary>The good taxpayers (SUNAT register): ruc, razon_social (table buen_contribuyente).</summary>
Public Class Buen_Contribuyente_BL

    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT ruc, razon_social FROM buen_contribuyente ORDER BY razon_social")
    End Function

    ''' <summary>Adds the taxpayer, or renames it when its RUC is there already.</summary>
    Public Shared Function Nuevo(ByVal BE As Buen_Contribuyente_BE) As Boolean
        If Datos.Ejecutar("UPDATE buen_contribuyente SET razon_social = @Razon_Social WHERE ruc = @RUC", Datos.DeBE(BE)) > 0 Then Return True
        Return Datos.Ejecutar("INSERT INTO buen_contribuyente (ruc, razon_social) VALUES (@RUC, @Razon_Social)", Datos.DeBE(BE)) > 0
    End Function

End Class
