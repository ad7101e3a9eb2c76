''' <summary>Bank accounts and cash boxes (cuenta_banco, per bank of caja_banco) with their ledger account per plan
''' (cuenta_banco_detalle). CuentaBanco_BL serves the same table to the screens that use that name.</summary>
Public Class Cuenta_Banco_BL

    ' The joined names come from subqueries under names of their own, so that the given filters may name a's columns unqualified.
    Friend Const Consulta As String = "SELECT a.*, b.banco, s.sucursal, m.moneda, CAST(ROW_NUMBER() OVER (ORDER BY a.codigo_banco, a.cuenta_banco) AS int) AS indice, " &
        "b.banco || ' - ' || a.cuenta_banco || ' - ' || COALESCE(a.descripcion, '') AS banco_cuenta FROM cuenta_banco a " &
        "LEFT JOIN (SELECT codigo_banco AS cb_banco, descripcion AS banco FROM caja_banco) b ON b.cb_banco = a.codigo_banco " &
        "LEFT JOIN (SELECT idsucursal AS cb_sucursal, sucursal FROM m_sucursales) s ON s.cb_sucursal = a.idsucursal " &
        "LEFT JOIN (SELECT codigo_moneda AS cb_moneda, abreviado AS moneda FROM moneda) m ON m.cb_moneda = a.codigo_moneda WHERE "

    ''' <summary>Active accounts meeting the given SQL filter (a: cuenta_banco), with indice (the row's place, 1..n, in that order) for the lookups.</summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Return Datos.Tabla(Consulta & "a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.codigo_banco, a.cuenta_banco")
    End Function

    Public Shared Function Lista_CBLocal(ByVal Filtro As String) As DataTable
        Return Lista_CB(Filtro)
    End Function

    ''' <summary>Every account, active or not, meeting the given SQL filter.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla(Consulta & "1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.codigo_banco, a.cuenta_banco")
    End Function

    ''' <summary>The branch's deposit accounts (sucursal_cuenta_banco, given in SucursalesEdit); the filter is given SQL (e.g. " and IDSUCURSAL='1'
    ''' and CODIGO_MONEDA='02'"). LLAVE is laid out as the deposit dialogs cut it: the bank (3), the account's place in the branch (3) and the
    ''' currency (2), e.g. 002-001-01.</summary>
    Public Shared Function ListarCuentaBancoSucursal(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.*, LPAD(a.codigo_banco, 3, '0') || '-' || LPAD(CAST(a.secuencia AS varchar(3)), 3, '0') || '-' || a.codigo_moneda AS LLAVE " &
                           "FROM sucursal_cuenta_banco a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.secuencia")
    End Function

    Public Shared Function Obtener(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object) As Cuenta_Banco_BE
        Dim BE = Datos.Obtener(Of Cuenta_Banco_BE)("SELECT * FROM cuenta_banco WHERE codigo_banco = @b AND cuenta_banco = @c", "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")))
        If BE Is Nothing Then Return New Cuenta_Banco_BE With {.Detalles = New List(Of Cuenta_Banco_BE.DetalleBE)}
        BE.Detalles = Datos.Lista(Of Cuenta_Banco_BE.DetalleBE)("SELECT * FROM cuenta_banco_detalle WHERE codigo_banco = @b AND cuenta_banco = @c ORDER BY idplancontable",
                                                                 "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco)
        Return BE
    End Function

    ''' <summary>The account's ledger accounts in the plan; an empty entity when none.</summary>
    Public Shared Function Obtener_Detalles(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal IdPlanContable As Object) As Cuenta_Banco_BE.DetalleBE
        Return If(Datos.Obtener(Of Cuenta_Banco_BE.DetalleBE)("SELECT * FROM cuenta_banco_detalle WHERE codigo_banco = @b AND cuenta_banco = @c AND idplancontable = @p",
            "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@p", CInt(Val(If(IdPlanContable, 0)))), New Cuenta_Banco_BE.DetalleBE)
    End Function

    Private Const Campos As String = "descripcion, codigo_moneda, flag_recibo, flag_chequera, flag_pos, flag_caja_chica, nombre_pc_caja, flag_cheque_gerencia, " &
        "flag_pago_masivo, puerto_impresion, flag_touch_panel, serie_impresora, observacion_documentos, serie_documento_electronico, numero_actual_electronico, " &
        "idsucursal, flag_ticket, numero_actual, numero_serie"

    ' The series a cash box is given (numero_serie) is the series its lists and the register read (serie_documento).
    Private Const SerieDocumento As String = "CAST(NULLIF(@Numero_serie, 0) AS varchar(10))"

    Public Shared Function Nuevo(ByVal BE As Cuenta_Banco_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' A cash box (CajasEdit) comes with no code of its own: it takes the next number of its bank.
            If String.IsNullOrEmpty(BE.Cuenta_Banco) Then BE.Cuenta_Banco = CStr(l.Escalar("SELECT RIGHT('0000' || CAST(COALESCE(MAX(CAST(cuenta_banco AS int)), 0) + 1 AS varchar(10)), 4) " &
                "FROM cuenta_banco WHERE codigo_banco = @b AND cuenta_banco ~ '^[0-9]+$'", "@b", BE.Codigo_Banco))
            l.Ejecutar("INSERT INTO cuenta_banco (codigo_banco, cuenta_banco, " & Campos & ", serie_documento, idempresa, codigo_estado, idauditoria) VALUES (@Codigo_Banco, @Cuenta_Banco, @" &
                       Campos.Replace(", ", ", @") & ", " & SerieDocumento & ", @e, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)", Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
            GrabarDetalles(l, BE)
            ' A cash box comes with no ledger accounts (CajasEdit gives none): it takes those of its bank's (CAJA, 000) first box, as the seeded box has them.
            If BE.Detalles Is Nothing Then l.Ejecutar("INSERT INTO cuenta_banco_detalle (codigo_banco, cuenta_banco, idplancontable, cuenta, cuenta_me, codigo_estado, idauditoria) " &
                "SELECT codigo_banco, @c, idplancontable, cuenta, cuenta_me, codigo_estado, @aud FROM cuenta_banco_detalle WHERE codigo_banco = @b AND cuenta_banco = " &
                "(SELECT MIN(cuenta_banco) FROM cuenta_banco_detalle WHERE codigo_banco = @b)", "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco, "@aud", BE.IdAuditoria)
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function Actualiza(ByVal BE As Cuenta_Banco_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE cuenta_banco SET " & String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                               ", serie_documento = COALESCE(" & SerieDocumento & ", serie_documento), codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), idauditoria = @IdAuditoria WHERE codigo_banco = @Codigo_Banco AND cuenta_banco = @Cuenta_Banco",
                               Datos.DeBE(BE))
            GrabarDetalles(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub GrabarDetalles(ByVal l As Datos.Lote, ByVal BE As Cuenta_Banco_BE)
        If BE.Detalles Is Nothing Then Return
        l.Ejecutar("DELETE FROM cuenta_banco_detalle WHERE codigo_banco = @b AND cuenta_banco = @c", "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco)
        For Each d In BE.Detalles
            l.Ejecutar("INSERT INTO cuenta_banco_detalle (codigo_banco, cuenta_banco, idplancontable, cuenta, cuenta_me, codigo_estado, idauditoria) VALUES " &
                       "(@b, @c, @IdPlanContable, @Cuenta, @Cuenta_ME, COALESCE(@Codigo_Estado, '01'), @aud)", Datos.DeBE(d, "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco, "@aud", BE.IdAuditoria))
        Next
    End Sub

End Class
