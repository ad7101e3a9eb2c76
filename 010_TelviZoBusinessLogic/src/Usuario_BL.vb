''' <summary>The user screens that use this name (Man_Usuario_Edit ...): same table usuario as UsuarioBL.</summary>
Public Class Usuario_BL

    Public Shared Function Obtener(ByVal Codigo_Usuario As String) As Usuario_BE
        Return Datos.Obtener(Of Usuario_BE)("SELECT codigo_usuario, clave, nombre, cargo, codigo_estado, email, telefonos, idauditoria FROM usuario WHERE codigo_usuario = @u", "@u", Codigo_Usuario)
    End Function

    ''' <summary>Active users (codigo_usuario, nombre, cargo, email); Filtro is given SQL over alias a.</summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.codigo_usuario, a.nombre, a.cargo, a.email FROM usuario a WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.nombre")
    End Function

    Public Shared Function Nuevo(ByVal BE As Usuario_BE, ByVal Grupos As List(Of Erp_Grupo_BE)) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        Using l As New Datos.Lote
            l.Ejecutar("INSERT INTO usuario (codigo_usuario, clave, nombre, cargo, codigo_estado, email, telefonos, idauditoria) " &
                       "VALUES (@Codigo_Usuario, @Clave, @Nombre, @Cargo, '01', @Email, @Telefonos, @IdAuditoria)", Datos.DeBE(BE))
            GrabarGrupos(l, BE.Codigo_Usuario, Grupos)
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function Actualiza(ByVal BE As Usuario_BE, ByVal Grupos As List(Of Erp_Grupo_BE)) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Using l As New Datos.Lote
            If l.Ejecutar("UPDATE usuario SET clave = @Clave, nombre = @Nombre, cargo = @Cargo, email = @Email, telefonos = @Telefonos " &
                          "WHERE codigo_usuario = @Codigo_Usuario", Datos.DeBE(BE)) = 0 Then Return False
            GrabarGrupos(l, BE.Codigo_Usuario, Grupos)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub GrabarGrupos(ByVal l As Datos.Lote, ByVal Codigo_Usuario As String, ByVal Grupos As List(Of Erp_Grupo_BE))
        If Grupos Is Nothing Then Exit Sub
        l.Ejecutar("DELETE FROM erp_grupo_usuario WHERE codigo_usuario = @u", "@u", Codigo_Usuario)
        For Each g In Grupos
            l.Ejecutar("INSERT INTO erp_grupo_usuario (idgrupo, codigo_usuario) VALUES (@g, @u)", "@g", g.IdGrupo, "@u", Codigo_Usuario)
        Next
    End Sub

End Class
