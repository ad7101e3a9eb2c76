Imports System.Collections.Specialized
Imports System.Configuration.Internal
Imports System.Reflection

' The tests share the settings and General's tables (one changes usuario_id for a moment): one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What every test needs: this assembly's App.config in force (xunit's -noappdomain keeps the runner's), its
''' appSettings writable and kept as on .NET Framework (General.Conexion() sets idsucursal; Mono hands out a new read-only
''' copy on each read) and General.CredencialSistema taken from it, as the program's start does.</summary>
Module Entorno

    Private ReadOnly Listo As Boolean = Preparar()

    Private Function Preparar() As Boolean
        Dim setup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
        setup.ConfigurationFile = GetType(Entorno).Assembly.Location & ".config"
        Dim manager = GetType(ConfigurationManager)
        Dim sistema = CType(Activator.CreateInstance(manager.Assembly.GetType("System.Configuration.ClientConfigurationSystem"), True), IInternalConfigSystem)
        manager.GetMethod("ChangeConfigurationSystem", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, {New AjustesEscribibles(sistema)})
        General.CredencialSistema = [Enum].Parse(GetType(General.eCredencial), ConfigurationManager.AppSettings("CredencialSistema"))
        Return True
    End Function

    Public Sub Iniciar()
        If Not Listo Then Throw New InvalidOperationException()
    End Sub

    ''' <summary>The configuration with one appSettings collection, writable, for the whole run.</summary>
    Private Class AjustesEscribibles
        Implements IInternalConfigSystem
        Private ReadOnly Base As IInternalConfigSystem
        Private Ajustes As NameValueCollection

        Public Sub New(ByVal Base As IInternalConfigSystem)
            Me.Base = Base
        End Sub

        Public Function GetSection(ByVal configKey As String) As Object Implements IInternalConfigSystem.GetSection
            If configKey <> "appSettings" Then Return Base.GetSection(configKey)
            If Ajustes Is Nothing Then
                Dim s = Base.GetSection(configKey)
                Ajustes = New NameValueCollection(If(TryCast(s, NameValueCollection), CType(CType(s, ConfigurationSection).GetType().GetMethod("GetRuntimeObject",
                                                  BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(s, Nothing), NameValueCollection)))
            End If
            Return Ajustes
        End Function

        Public Sub RefreshConfig(ByVal sectionName As String) Implements IInternalConfigSystem.RefreshConfig
            Base.RefreshConfig(sectionName)
        End Sub

        Public ReadOnly Property SupportsUserConfig As Boolean Implements IInternalConfigSystem.SupportsUserConfig
            Get
                Return Base.SupportsUserConfig
            End Get
        End Property
    End Class

End Module
