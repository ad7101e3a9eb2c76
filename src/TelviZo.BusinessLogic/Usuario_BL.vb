''' <summary>The user screens that use this name (Man_Usuario_Edit ...): the users of UsuarioBL, which saves them.</summary>
Public Class Usuario_BL

    Public Shared Function Obtener(ByVal Codigo_Usuario As String) As Usuario_BE
        Return Datos.Obtener(Of Usuario_BE)("SELECT codigo_usuario, clave, nombre, cargo, codigo_estado, email, telefonos, idauditoria FROM usuario WHERE codigo_usuario = @u", "@u", Codigo_Usuario)
    End Function

    ''' <summary>Active users to pick (codigo_usuario, nombre, cargo, email, codigo_estado as the number 1); Filtro is given SQL over alias a.</summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.codigo_usuario, a.nombre, a.cargo, a.email, CAST(a.codigo_estado AS int) AS codigo_estado FROM usuario a WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.nombre")
    End Function

    ''' <summary>Every user for Usuarios (Man_Usuario), inactive ones too, a row per group it belongs to (idgrupo, 0 for none, which its
    ''' Editar and Eliminar open, and grupo), with idauditoria and codigo_estado as the number (1 active, 2 inactive) its Activo check and
    ''' row colours take.</summary>
    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT a.codigo_usuario, a.nombre, a.cargo, a.email, COALESCE(b.idgrupo, 0) AS idgrupo, g.grupo, a.idauditoria, CAST(a.codigo_estado AS int) AS codigo_estado FROM usuario a " &
                           "LEFT JOIN erp_grupo_usuario b ON b.codigo_usuario = a.codigo_usuario LEFT JOIN erp_grupo g ON g.idgrupo = b.idgrupo ORDER BY a.nombre, a.codigo_usuario, g.grupo")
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
