''' <summary>Chart of accounts (plan_contable): one plan (idplancontable) per company and year, its accounts in rows.</summary>
Public Class Plan_Contable_BL

    ''' <summary>The plan of the current company for this year; 0 when there is none.</summary>
    Public Shared Function traerIDPlanContablePorEmpresaPorAnio() As Integer
        Return CInt(Val(If(Datos.Escalar("SELECT MAX(idplancontable) FROM plan_contable WHERE anio = @a AND (idempresa = @e OR @e = 0)",
                                         "@a", Now.Year, "@e", Datos.IdEmpresa()), 0)))
    End Function

    Public Shared Function Obtener(ByVal Cuenta As Object, ByVal IdPlanContable As Object) As Plan_Contable_BE
        Return If(Datos.Obtener(Of Plan_Contable_BE)("SELECT * FROM plan_contable WHERE cuenta = @c AND idplancontable = @p",
                                                     "@c", CStr(If(Cuenta, "")), "@p", CInt(Val(If(IdPlanContable, 0)))), New Plan_Contable_BE)
    End Function

    ''' <summary>Accounts of the plan (or, with IdPlanContable 0, of the year) meeting the given SQL filter.</summary>
    Public Shared Function Listar_Todos(ByVal IdPlanContable As Object, ByVal Anio As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT idplancontable, cuenta, descripcion, cuenta || ' - ' || descripcion AS cuenta_descripcion, flag_ultimonivel, cc_obligatorio, " &
                           "auxiliar_obligatorio, documento_obligatorio, codigo_moneda, cuenta_padre FROM plan_contable WHERE codigo_estado = '01' AND " &
                           "(idplancontable = @p OR (@p = 0 AND anio = @a))" & Datos.Filtro(Filtro) & " ORDER BY cuenta",
                           "@p", CInt(Val(If(IdPlanContable, 0))), "@a", CInt(Val(If(Anio, 0))))
    End Function

    ''' <summary>Last-level accounts of the year (cuenta, descripcion, idplancontable).</summary>
    Public Shared Function traerCuentas(ByVal Anio As Object) As DataTable
        Return Listar_Todos(0, Anio, "flag_ultimonivel = 'S'")
    End Function

    ''' <summary>One column of the account in the year's plan (cc_obligatorio, anexo_obligatorio, descripcion ...); "" when the
    ''' account or the column does not exist.</summary>
    Public Shared Function Obtener_Variable(ByVal Cuenta As Object, ByVal Anio As Object, ByVal Variable As String) As String
        Dim dt = Datos.Tabla("SELECT * FROM plan_contable WHERE cuenta = @c AND anio = @a ORDER BY idplancontable DESC", "@c", CStr(If(Cuenta, "")), "@a", CInt(Val(If(Anio, 0))))
        If dt.Rows.Count = 0 OrElse Not dt.Columns.Contains(Variable) OrElse IsDBNull(dt.Rows(0)(Variable)) Then Return ""
        Return CStr(dt.Rows(0)(Variable))
    End Function

End Class
