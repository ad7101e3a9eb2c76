''' <summary>Cash registers (cuenta_banco_pos): a bank account of the point of sale with its printer, series and PC.</summary>
Public Class Cuenta_Banco_POS_BL

    Private Const Columnas As String = "SELECT 0 AS indice, a.codigo_banco, a.cuenta_banco, a.codigo_banco || '-' || a.cuenta_banco AS llave, a.descripcion, a.serie_impresora, COALESCE(a.serie_documento, '') AS serie_documento, " &
        "a.numero_actual, COALESCE(a.nombre_pc_caja, '') AS nombre_pc_caja, a.puerto_impresion, a.flag_touch_panel, a.flag_pos, a.codigo_moneda, a.idempresa, a.idsucursal, COALESCE(a.observacion_documentos, '') AS observacion_documentos, a.codigo_estado, " &
        "a.idauditoria FROM cuenta_banco_pos a"

    ''' <summary>The registers (all, or only the active ones); Filtro is given SQL over alias a.</summary>
    Public Shared Function Lista_CB(ByVal Todos As Boolean, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE (@t OR a.codigo_estado = '01')" & Datos.Filtro(Filtro) & " ORDER BY a.codigo_banco, a.cuenta_banco", "@t", Todos)
    End Function

    ''' <summary>The register by its account ("cuenta_banco", or "codigo_banco-cuenta_banco").</summary>
    Public Shared Function Obtener(ByVal Id As Object) As Cuenta_Banco_POS_BE
        Return If(Datos.Obtener(Of Cuenta_Banco_POS_BE)(Columnas & " WHERE a.cuenta_banco = @id OR a.codigo_banco || '-' || a.cuenta_banco = @id ORDER BY a.codigo_banco",
                                                        "@id", CStr(If(Id, ""))), New Cuenta_Banco_POS_BE)
    End Function

    ''' <summary>What a register holds, in cuenta_banco_pos and in its cash account (cuenta_banco).</summary>
    Private Const Registro As String = "codigo_banco, cuenta_banco, descripcion, serie_impresora, serie_documento, numero_actual, nombre_pc_caja, puerto_impresion, " &
        "flag_touch_panel, idempresa, idsucursal, codigo_estado, idauditoria"

    ''' <summary>A new register (the screen has no key fields): the bank of the setting codigo_banco and the next account number of that bank; the register is
    ''' also the point-of-sale cash account (cuenta_banco, flag_pos 'S', as the seeded 01/0001) that the closings (436, 435) list.</summary>
    Public Shared Function Nuevo(ByVal BE As Cuenta_Banco_POS_BE) As Boolean
        If String.IsNullOrEmpty(BE.Codigo_Banco) Then BE.Codigo_Banco = If(ConfigurationManager.AppSettings("codigo_banco"), "01")
        If String.IsNullOrEmpty(BE.Cuenta_Banco) Then
            Dim ultimo As Integer = 0
            For Each r As DataRow In Datos.Tabla("SELECT cuenta_banco FROM cuenta_banco_pos WHERE codigo_banco = @b", "@b", BE.Codigo_Banco).Rows
                ultimo = Math.Max(ultimo, CInt(Val(r(0))))
            Next
            BE.Cuenta_Banco = (ultimo + 1).ToString("0000")
        End If
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        Return Datos.Ejecutar("INSERT INTO cuenta_banco_pos (" & Registro & ") VALUES (@Codigo_Banco, @Cuenta_Banco, @Descripcion, @Serie_Impresora, @Serie_Documento, " &
                              "@Numero_Actual, @Nombre_PC_Caja, @Puerto_Impresion, COALESCE(@Flag_Touch_Panel, 'N'), @e, @s, COALESCE(@Codigo_Estado, '01'), @Idauditoria)",
                              Datos.DeBE(BE, "@e", Datos.IdEmpresa(), "@s", Datos.IdSucursal())) > 0 AndAlso
            Datos.Ejecutar("INSERT INTO cuenta_banco (" & Registro & ", flag_recibo, flag_pos) SELECT " & Registro & ", 'S', 'S' FROM cuenta_banco_pos WHERE codigo_banco = @b AND cuenta_banco = @c",
                           "@b", BE.Codigo_Banco, "@c", BE.Cuenta_Banco) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Cuenta_Banco_POS_BE) As Boolean
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE cuenta_banco_pos SET descripcion = @Descripcion, serie_impresora = @Serie_Impresora, serie_documento = @Serie_Documento, numero_actual = @Numero_Actual, " &
                              "nombre_pc_caja = @Nombre_PC_Caja, puerto_impresion = @Puerto_Impresion, flag_touch_panel = COALESCE(@Flag_Touch_Panel, flag_touch_panel), " &
                              "codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), idauditoria = @Idauditoria WHERE codigo_banco = @Codigo_Banco AND cuenta_banco = @Cuenta_Banco",
                              Datos.DeBE(BE)) > 0
    End Function

End Class
