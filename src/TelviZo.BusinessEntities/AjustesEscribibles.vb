Imports System.Collections.Specialized
Imports System.Configuration.Internal
Imports System.Reflection

''' <summary>
''' Keeps one writable appSettings collection for the whole run, as .NET Framework does: General.Conexion()
''' writes idsucursal into it with AppSettings.Set, and Mono hands out a new read-only copy on each read.
''' Instalar is called once at the start, before the first connection; elsewhere than Mono it does nothing.
''' </summary>
Public Class AjustesEscribibles
    Implements IInternalConfigSystem
    Private ReadOnly Base As IInternalConfigSystem
    Private Ajustes As NameValueCollection

    Private Sub New(ByVal Base As IInternalConfigSystem)
        Me.Base = Base
    End Sub

    Public Shared Sub Instalar()
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        Dim manager = GetType(ConfigurationManager)
        Dim sistema = CType(Activator.CreateInstance(manager.Assembly.GetType("System.Configuration.ClientConfigurationSystem"), True), IInternalConfigSystem)
        manager.GetMethod("ChangeConfigurationSystem", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, {New AjustesEscribibles(sistema)})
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
