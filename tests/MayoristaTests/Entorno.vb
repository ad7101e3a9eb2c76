' The tests share the settings and the database rows they make: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What every test needs, as the program's start does: the settings writable (General.Conexion() writes idsucursal;
''' Mono's are read-only) and General.CredencialSistema taken from them. The runner applies this assembly's App.config.</summary>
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
