''' <summary>The perception agents (SUNAT register): ruc, razon_social (table agente_percepcion).</summary>
Public Class Agente_Percepcion_BL

    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT ruc, razon_social FROM agente_percepcion ORDER BY razon_social")
    End Function

    ''' <summary>Adds the taxpayer, or renames it when its RUC is there already.</summary>
    Public Shared Function Nuevo(ByVal BE As Agente_Percepcion_BE) As Boolean
        If Datos.Ejecutar("UPDATE agente_percepcion SET razon_social = @Razon_Social WHERE ruc = @RUC", Datos.DeBE(BE)) > 0 Then Return True
        Return Datos.Ejecutar("INSERT INTO agente_percepcion (ruc, razon_social) VALUES (@RUC, @Razon_Social)", Datos.DeBE(BE)) > 0
    End Function

End Class
