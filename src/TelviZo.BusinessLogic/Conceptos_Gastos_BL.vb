''' <summary>Expense concepts (conceptos_gastos) of the incident and petty-cash screens.</summary>
Public Class Conceptos_Gastos_BL

    ''' <summary>Active concepts (idconcepto, concepto) meeting the given SQL filter.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Only concepts in state 01 are listed. Filtro is appended as SQL text through
        ' Datos.Filtro, so it has to use this table's column names.
        Return Datos.Tabla("SELECT idconcepto, concepto FROM conceptos_gastos WHERE codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY concepto")
    End Function

    Public Shared Function Obtener(ByVal IdConcepto As Object) As Conceptos_Gastos_BE
        ' IdConcepto goes through Val and then CInt, so Nothing or non-numeric text becomes 0.
        ' With no match, an empty entity comes back.
        Return If(Datos.Obtener(Of Conceptos_Gastos_BE)("SELECT idconcepto, concepto FROM conceptos_gastos WHERE idconcepto = @id", "@id", CInt(Val(If(IdConcepto, 0)))),
                  New Conceptos_Gastos_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Conceptos_Gastos_BE) As Boolean
        ' The new id is written onto the entity itself, and an id of 0 or less reads as failure.
        BE.IdConcepto = Datos.Insertar("INSERT INTO conceptos_gastos (concepto) VALUES (@Concepto)", Datos.DeBE(BE))
        Return BE.IdConcepto > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Conceptos_Gastos_BE) As Boolean
        Return Datos.Ejecutar("UPDATE conceptos_gastos SET concepto = @Concepto WHERE idconcepto = @IdConcepto", Datos.DeBE(BE)) > 0
    End Function

End Class
