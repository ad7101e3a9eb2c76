''' <summary>Companies (table empresa); the settings' idempresa names one of them.</summary>
Public Class Empresa_BL

    ''' <summary>
    ''' Column list used by Obtener. logo and certificado_pfx are left out here, and Obtener adds
    ''' them only when ConLogo is True.
    ''' </summary>
    Private Const Columnas As String = "idempresa, empresa, abreviado, ruc, direccion, telefono, cabecera_reporte, codigo_postal, codigo_estado, idauditoria, " &
        "flag_default, flag_agente_retencion, responsable_voucher_egresos, revisa_voucher_egresos, aprueba_voucher_egresos, idcolor, flag_agente_percepcion, " &
        "flag_gran_comprador, idsucursal_fiscal, idsucursal_cd, risunat, direccion_fiscal1, direccion_fiscal2, certificado_nombre, certificado_clave"

    ''' <summary>Active companies for combos (idempresa, empresa, abreviado, ruc); Filtro is given SQL.</summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        ' Only rows with codigo_estado '01' are listed. The caller's Filtro goes through
        ' Datos.Filtro and is appended after that condition. Besides the summary's columns, the
        ' result also carries flag_default and flag_agente_percepcion.
        Return Datos.Tabla("SELECT idempresa, empresa, abreviado, ruc, flag_default, flag_agente_percepcion FROM empresa WHERE codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY empresa")
    End Function

    Public Shared Function Listar_Todos() As DataTable
        ' Every company in any state, ordered by id rather than by name.
        Return Datos.Tabla("SELECT idempresa, empresa, abreviado, ruc, direccion, telefono, codigo_estado, idauditoria FROM empresa ORDER BY idempresa")
    End Function

    ''' <summary>The company filled; ConLogo also brings the logo and the certificate.</summary>
    Public Shared Function Obtener(ByVal IdEmpresa As Integer, ByVal ConLogo As Boolean) As Empresa_BE
        ' ConLogo changes only the column list. The WHERE on idempresa is the same either way.
        Return Datos.Obtener(Of Empresa_BE)("SELECT " & Columnas & If(ConLogo, ", logo, certificado_pfx", "") & " FROM empresa WHERE idempresa = @id", "@id", IdEmpresa)
    End Function

    Public Shared Function Nuevo(ByVal BE As Empresa_BE) As Boolean
        ' The id returned by Datos.Auditar for CREACION is stored on BE before the insert, so that
        ' Datos.DeBE(BE) binds it as @IdAuditoria.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' Parameters come from BE through Datos.DeBE. A null Codigo_Estado becomes '01' through
        ' COALESCE. The insert does not write idsucursal_fiscal, idsucursal_cd, risunat, the
        ' fiscal addresses or the certificate columns. The value Datos.Insertar returns becomes
        ' BE.IdEmpresa.
        BE.IdEmpresa = Datos.Insertar("INSERT INTO empresa (empresa, abreviado, ruc, direccion, telefono, cabecera_reporte, codigo_postal, codigo_estado, idauditoria, " &
            "flag_default, flag_agente_retencion, responsable_voucher_egresos, revisa_voucher_egresos, aprueba_voucher_egresos, idcolor, logo, flag_agente_percepcion, flag_gran_comprador) " &
            "VALUES (@Empresa, @Abreviado, @RUC, @Direccion, @Telefono, @Cabecera_Reporte, @Codigo_Postal, COALESCE(@Codigo_Estado, '01'), @IdAuditoria, @Flag_Default, " &
            "@Flag_Agente_Retencion, @Responsable_Voucher_Egresos, @Revisa_Voucher_Egresos, @Aprueba_Voucher_Egresos, @Idcolor, @Logo, @flag_agente_percepcion, @flag_gran_comprador)", Datos.DeBE(BE))
        ' Success is judged only by the id. A value of 0 or less from Datos.Insertar reports
        ' False.
        Return BE.IdEmpresa > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Empresa_BE) As Boolean
        ' The audit id is refreshed with MODIFICACION before the update, so @IdAuditoria carries
        ' the new value.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' Unlike Nuevo, codigo_estado is written exactly as given, with no '01' default. Columns
        ' outside the SET list, such as the fiscal branch ids, risunat and the certificate, keep
        ' their stored values. Returns True when at least one row matched @IdEmpresa.
        Return Datos.Ejecutar("UPDATE empresa SET empresa = @Empresa, abreviado = @Abreviado, ruc = @RUC, direccion = @Direccion, telefono = @Telefono, " &
            "cabecera_reporte = @Cabecera_Reporte, codigo_postal = @Codigo_Postal, codigo_estado = @Codigo_Estado, flag_default = @Flag_Default, " &
            "flag_agente_retencion = @Flag_Agente_Retencion, responsable_voucher_egresos = @Responsable_Voucher_Egresos, revisa_voucher_egresos = @Revisa_Voucher_Egresos, " &
            "aprueba_voucher_egresos = @Aprueba_Voucher_Egresos, idcolor = @Idcolor, logo = @Logo, flag_agente_percepcion = @flag_agente_percepcion, " &
            "flag_gran_comprador = @flag_gran_comprador, idauditoria = @IdAuditoria WHERE idempresa = @IdEmpresa", Datos.DeBE(BE)) > 0
    End Function

End Class
