''' <summary>Tax parameters of a month as the documents read them (table sys_parametros, kept by SysParametros_BL).</summary>
Public Class Parametro_BL

    Private Shared ReadOnly Variables As String() = {"tasa_igv", "uit", "tasa_renta_4ta", "tasa_retencion_igv", "base_retencion_igv", "tasa_itf", "base_percepcion",
                                                     "porc_percepcion_normal", "porc_percepcion_agente"}

    ''' <summary>One rate of the month (tasa_igv, tasa_renta_4ta, uit ...); when the month has none, the latest before it; 0 when none.</summary>
    Public Shared Function Obtener_Variable(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Variable As String) As Decimal
        Dim nombre = Variable.Trim().ToLower()
        If Array.IndexOf(Variables, nombre) < 0 Then Throw New ArgumentException("Parámetro desconocido: " & Variable)
        Dim v = Datos.Escalar("SELECT " & nombre & " FROM sys_parametros WHERE anio * 100 + mes <= @periodo AND codigo_estado = '01' ORDER BY anio DESC, mes DESC",
                              "@periodo", Anio * 100 + Mes)
        Return If(v Is Nothing, 0D, CDec(v))
    End Function

    ''' <summary>The perception rates of the month (porc_percepcion_normal, porc_percepcion_agente, base_percepcion).</summary>
    Public Shared Function traerPercepciones(ByVal Mes As Integer, ByVal Anio As Integer) As DataTable
        Return Datos.Tabla("SELECT anio, mes, porc_percepcion_normal, porc_percepcion_agente, base_percepcion FROM sys_parametros " &
                           "WHERE anio = @anio AND mes = @mes AND codigo_estado = '01'", "@anio", Anio, "@mes", Mes)
    End Function

    ''' <summary>The IGV rates in use (tasa_igv), highest first.</summary>
    Public Shared Function Lista_CB_Tasa_IGV() As DataTable
        Return Datos.Tabla("SELECT DISTINCT tasa_igv FROM sys_parametros WHERE codigo_estado = '01' ORDER BY tasa_igv DESC")
    End Function

End Class
