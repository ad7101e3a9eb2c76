''' <summary>The user screens that use this name (Man_Usuario_Edit ...): the users of UsuarioBL, which saves them.</summary>
Public Class Usuario_BL

    Public Shared Function Obtener(ByVal Codigo_Usuario As String) As Usuario_BE
        Return Datos.Obtener(Of Usuario_BE)("SELECT codigo_usuario, clave, nombre, cargo, codigo_estado, email, telefonos, idauditoria FROM usuario WHERE codigo_usuario = @u", "@u", Codigo_Usuario)
    End Function

    ''' <summary>Active users (codigo_usuario, nombre, cargo, email, and codigo_estado as the number 1 that Usuarios' Activo check takes for ticked);
    ''' Filtro is given SQL over alias a.</summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.codigo_usuario, a.nombre, a.cargo, a.email, CAST(a.codigo_estado AS int) AS codigo_estado FROM usuario a WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.nombre")
    End Function

    Public Shared Function Nuevo(ByVal BE As Usuario_BE, ByVal Grupos As List(Of Erp_Grupo_BE)) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        Return UsuarioBL.Escribir(True, BE, Grupos?.Select(Function(g) g.IdGrupo), Nothing, Nothing)
    End Function

    Public Shared Function Actualiza(ByVal BE As Usuario_BE, ByVal Grupos As List(Of Erp_Grupo_BE)) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return UsuarioBL.Escribir(False, BE, Grupos?.Select(Function(g) g.IdGrupo), Nothing, Nothing)
    End Function

End Class
