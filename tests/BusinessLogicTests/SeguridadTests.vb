''' <summary>The access check of every screen, for the settings' user (VENTAS, group VENTAS).</summary>
Public Class SeguridadTests

    Public Sub New()
        Entorno.Iniciar()
        General.TB_Acceso = Nothing
    End Sub

    <Fact>
    Public Sub EsAccesible_concede_lo_otorgado_al_grupo_y_niega_lo_demas()
        Assert.True(UsuarioBL.EsAccesible(General.ePrograma.Clientes, Definiciones.eTipoAcceso.Exportar))
        Assert.False(UsuarioBL.EsAccesible(General.ePrograma.Clientes, Definiciones.eTipoAcceso.Eliminar))
        Assert.False(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Exportar))
    End Sub

    <Fact>
    Public Sub EsAccesible_grupo_administrador_tiene_todo()
        ConfigurationManager.AppSettings.Set("usuario_id", "ADMIN")
        Try
            Assert.True(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Eliminar))
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "VENTAS")
            General.TB_Acceso = Nothing
        End Try
    End Sub

    ''' <summary>A new user saved with Activo unticked (Man_Usuario_Edit gives codigo_estado '02') is saved inactive: it was always saved '01'.</summary>
    <Fact>
    Public Sub Usuario_nuevo_guarda_su_estado()
        Usuario_BL.Nuevo(New Usuario_BE With {.Codigo_Usuario = "T_INACTIVO2", .Clave = "x", .Nombre = "T", .Codigo_Estado = "02"}, Nothing)
        Try
            Assert.Equal("02", Usuario_BL.Obtener("T_INACTIVO2").Codigo_Estado)
        Finally
            UsuarioBL.Eliminar("T_INACTIVO2")
        End Try
    End Sub

End Class
