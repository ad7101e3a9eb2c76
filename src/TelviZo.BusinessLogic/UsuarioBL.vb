''' <summary>Users of the system (table usuario), their groups, companies and branches (projects), and the
''' access check every screen makes. Usuario_BL is the same thing for the screens that use that name.</summary>
Public Class UsuarioBL

    ''' <summary>True when the configured user (usuario_id) may use the program with the access type: a row of
    ''' General.TB_Acceso (filled on first use from the grants of the user and of the user's groups) for that program
    ''' or for every program (codigo 0), with that access type or every one (tipo_acceso 0).</summary>
    Public Shared Function EsAccesible(ByVal Programa As General.ePrograma, ByVal TipoAcceso As Definiciones.eTipoAcceso) As Boolean
        If General.TB_Acceso Is Nothing Then General.TB_Acceso = Listar_Accesos(Datos.Usuario())
        Dim tb = General.TB_Acceso
        If tb.PrimaryKey.Length = 0 Then tb.PrimaryKey = {tb.Columns("codigo"), tb.Columns("tipo_acceso")}
        For Each codigo In {CInt(Programa), 0}
            For Each tipo In {CInt(TipoAcceso), 0}
                If tb.Rows.Find(New Object() {codigo, tipo}) IsNot Nothing Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>Program and access type pairs granted to the user directly or through the user's groups
    ''' (columns codigo, tipo_acceso); what the start keeps in General.TB_Acceso.</summary>
    Public Shared Function Listar_Accesos(ByVal Codigo_Usuario As String) As DataTable
        Return Datos.Tabla("SELECT DISTINCT d.codigo, d.tipo_acceso FROM erp_acceso a " &
            "INNER JOIN erp_acceso_detalle d ON d.idacceso = a.idacceso " &
            "WHERE a.codigo_usuario = @u OR a.idgrupo IN (SELECT gu.idgrupo FROM erp_grupo_usuario gu " &
            "INNER JOIN erp_grupo g ON g.idgrupo = gu.idgrupo WHERE gu.codigo_usuario = @u AND g.idestado = 1)", "@u", Codigo_Usuario)
    End Function

    Public Shared Function Leer(ByVal Codigo_Usuario As String) As UsuarioBE
        Dim BE = Datos.Obtener(Of UsuarioBE)("SELECT codigo_usuario, clave, nombre, cargo, codigo_estado, email, flag_elige_proyecto, flag_elige_franquiciador FROM usuario WHERE codigo_usuario = @u", "@u", Codigo_Usuario)
        If BE Is Nothing Then Return Nothing
        BE.Grupos = New List(Of Integer)
        For Each r As DataRow In Datos.Tabla("SELECT idgrupo FROM erp_grupo_usuario WHERE codigo_usuario = @u", "@u", Codigo_Usuario).Rows
            BE.Grupos.Add(CInt(r(0)))
        Next
        BE.Empresas = New List(Of Integer)
        For Each r As DataRow In empresaPorUsuarios(Codigo_Usuario).Rows
            BE.Empresas.Add(CInt(r(0)))
        Next
        Return BE
    End Function

    Public Shared Function ExisteLogin(ByVal Codigo_Usuario As String, ByVal Login As String) As Boolean
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM usuario WHERE codigo_usuario = @login AND codigo_usuario <> @u",
                                  "@login", Login, "@u", If(Codigo_Usuario, ""))) > 0
    End Function

    Public Shared Function Nuevo(ByVal BE As UsuarioBE, Optional ByVal TBProyectos As DataTable = Nothing) As Boolean
        Return Escribir(True, BE, BE.Grupos, BE.Empresas, TBProyectos)
    End Function

    Public Shared Function Grabar(ByVal BE As UsuarioBE, Optional ByVal TBProyectos As DataTable = Nothing) As Boolean
        Return Escribir(False, BE, BE.Grupos, BE.Empresas, TBProyectos)
    End Function

    ''' <summary>Saves a user (UsuarioBE or Usuario_BE: the columns the entity lacks keep their value) and, when given,
    ''' its groups, companies and projects (rows of TBProyectos with marca True).</summary>
    Friend Shared Function Escribir(ByVal Nuevo As Boolean, ByVal BE As Object, ByVal Grupos As IEnumerable(Of Integer), ByVal Empresas As IEnumerable(Of Integer),
                                    ByVal TBProyectos As DataTable) As Boolean
        Dim p = Datos.DeBE(BE).Concat({"@Telefonos", Nothing, "@IdAuditoria", Nothing, "@Flag_Elige_Proyecto", Nothing, "@Flag_Elige_Franquiciador", Nothing}).ToArray()
        Dim u As String = BE.Codigo_Usuario
        Using l As New Datos.Lote
            If Nuevo Then
                l.Ejecutar("INSERT INTO usuario (codigo_usuario, clave, nombre, cargo, codigo_estado, email, telefonos, flag_elige_proyecto, flag_elige_franquiciador, idauditoria) " &
                           "VALUES (@Codigo_Usuario, @Clave, @Nombre, @Cargo, COALESCE(@Codigo_Estado, '01'), @Email, @Telefonos, COALESCE(@Flag_Elige_Proyecto, 'N'), " &
                           "COALESCE(@Flag_Elige_Franquiciador, 'N'), COALESCE(@IdAuditoria, 0))", p)
            ElseIf l.Ejecutar("UPDATE usuario SET clave = @Clave, nombre = @Nombre, cargo = @Cargo, email = @Email, telefonos = COALESCE(@Telefonos, telefonos), " &
                              "flag_elige_proyecto = COALESCE(@Flag_Elige_Proyecto, flag_elige_proyecto), flag_elige_franquiciador = COALESCE(@Flag_Elige_Franquiciador, " &
                              "flag_elige_franquiciador), idauditoria = COALESCE(@IdAuditoria, idauditoria) WHERE codigo_usuario = @Codigo_Usuario", p) = 0 Then
                Return False
            End If
            If Grupos IsNot Nothing Then
                l.Ejecutar("DELETE FROM erp_grupo_usuario WHERE codigo_usuario = @u", "@u", u)
                For Each g In Grupos
                    l.Ejecutar("INSERT INTO erp_grupo_usuario (idgrupo, codigo_usuario) VALUES (@g, @u)", "@g", g, "@u", u)
                Next
            End If
            If Empresas IsNot Nothing Then
                l.Ejecutar("DELETE FROM usuario_empresa WHERE codigo_usuario = @u", "@u", u)
                For Each e In Empresas
                    l.Ejecutar("INSERT INTO usuario_empresa (codigo_usuario, idempresa) VALUES (@u, @e)", "@e", e, "@u", u)
                Next
            End If
            If TBProyectos IsNot Nothing AndAlso TBProyectos.Columns.Contains("idsucursal") Then
                l.Ejecutar("DELETE FROM usuario_proyecto WHERE codigo_usuario = @u", "@u", u)
                For Each r As DataRow In TBProyectos.Rows
                    If Not IsDBNull(r("marca")) AndAlso CBool(r("marca")) Then
                        l.Ejecutar("INSERT INTO usuario_proyecto (codigo_usuario, idproyecto) VALUES (@u, @s)", "@s", r("idsucursal"), "@u", u)
                    End If
                Next
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function Eliminar(ByVal Codigo_Usuario As String) As Boolean
        Using l As New Datos.Lote
            For Each t In {"erp_grupo_usuario", "usuario_empresa", "usuario_proyecto", "usuario"}
                l.Ejecutar("DELETE FROM " & t & " WHERE codigo_usuario = @u", "@u", Codigo_Usuario)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function Bloquear(ByVal Codigo_Usuario As String) As Boolean
        Return Datos.Ejecutar("UPDATE usuario SET codigo_estado = '02' WHERE codigo_usuario = @u", "@u", Codigo_Usuario) > 0
    End Function

    Public Shared Function DesBloquear(ByVal Codigo_Usuario As String) As Boolean
        Return Datos.Ejecutar("UPDATE usuario SET codigo_estado = '01' WHERE codigo_usuario = @u", "@u", Codigo_Usuario) > 0
    End Function

    ''' <summary>Every group (idgrupo, grupo, idauditoria) with marca True for those the user belongs to.</summary>
    Public Shared Function GruposUsuario(ByVal Codigo_Usuario As String) As DataTable
        Return Datos.Booleano(Datos.Tabla("SELECT g.idgrupo, g.grupo, g.idauditoria, CASE WHEN gu.idgrupo IS NULL THEN 0 ELSE 1 END AS marca FROM erp_grupo g " &
                           "LEFT JOIN erp_grupo_usuario gu ON gu.idgrupo = g.idgrupo AND gu.codigo_usuario = @u ORDER BY g.grupo", "@u", If(Codigo_Usuario, "")), "marca")
    End Function

    Public Shared Function empresaPorUsuarios(ByVal Codigo_Usuario As Object) As DataTable
        Return Datos.Tabla("SELECT ue.idempresa, e.empresa FROM usuario_empresa ue INNER JOIN empresa e ON e.idempresa = ue.idempresa WHERE ue.codigo_usuario = @u",
                           "@u", CStr(If(Codigo_Usuario, "")))
    End Function

    ''' <summary>Projects the user may work on (table proyecto; the screen's column idsucursal holds idproyecto), with marca.</summary>
    Public Shared Function ListaProyectos(ByVal Codigo_Usuario As String) As DataTable
        Return Datos.Booleano(Datos.Tabla("SELECT p.idproyecto AS idsucursal, p.proyecto, CASE WHEN up.idproyecto IS NULL THEN 0 ELSE 1 END AS marca FROM proyecto p " &
                           "LEFT JOIN usuario_proyecto up ON up.idproyecto = p.idproyecto AND up.codigo_usuario = @u WHERE p.codigo_estado = '01' ORDER BY p.proyecto",
                           "@u", If(Codigo_Usuario, "")), "marca")
    End Function

    Public Shared Function ListaCB() As DataTable
        Return Usuario_BL.Lista_CB("")
    End Function

End Class
