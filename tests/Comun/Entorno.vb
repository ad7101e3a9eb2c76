' The tests share the settings and General's tables (some change usuario_id for a moment): one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What every test of the business layer needs, as the program's start does: the settings of the test's
''' App.config writable (General.Conexion() sets idsucursal; see AjustesEscribibles) and General.CredencialSistema taken
''' from them. Shared by the VB test projects.</summary>
Module Entorno

    Private ReadOnly Listo As Boolean = Preparar()

    Private Function Preparar() As Boolean
        AjustesEscribibles.Instalar()
        General.CredencialSistema = [Enum].Parse(GetType(General.eCredencial), ConfigurationManager.AppSettings("CredencialSistema"))
        Return True
    End Function

    Public Sub Iniciar()
        If Not Listo Then Throw New InvalidOperationException()
    End Sub

End Module
