' Stand-in: makes ConfigurationManager.AppSettings one writable, in-memory collection under Mono,
' as .NET Framework keeps it. Mono hands out a new read-only copy on every call; the modules keep
' their session values there with AppSettings.Set. This wraps the running configuration system
' (the static field configSystem of ConfigurationManager) and returns one writable copy of appSettings.
Imports System.Collections.Specialized
Imports System.Configuration
Imports System.Configuration.Internal
Imports System.Reflection

Public Class AppSettingsEditables
    Implements IInternalConfigSystem

    Private ReadOnly original As IInternalConfigSystem
    Private appSettings As NameValueCollection

    Private Sub New(original As IInternalConfigSystem)
        Me.original = original
    End Sub

    ''' <summary>Installs the wrapper once; later calls leave the installed one in place.</summary>
    Public Shared Sub Instalar()
        Dim primeraLectura = ConfigurationManager.AppSettings ' sets the configuration system up
        Dim campo As FieldInfo = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.Static Or BindingFlags.NonPublic)
        If campo Is Nothing Then Exit Sub ' .NET Framework: AppSettings is writable already
        Dim actual = DirectCast(campo.GetValue(Nothing), IInternalConfigSystem)
        If TypeOf actual Is AppSettingsEditables Then Exit Sub
        campo.SetValue(Nothing, New AppSettingsEditables(actual))
    End Sub

    Public Function GetSection(configKey As String) As Object Implements IInternalConfigSystem.GetSection
        If configKey <> "appSettings" Then Return original.GetSection(configKey)
        If appSettings Is Nothing Then appSettings = New NameValueCollection(DirectCast(original.GetSection(configKey), NameValueCollection))
        Return appSettings
    End Function

    Public Sub RefreshConfig(sectionName As String) Implements IInternalConfigSystem.RefreshConfig
        original.RefreshConfig(sectionName)
    End Sub

    Public ReadOnly Property SupportsUserConfig As Boolean Implements IInternalConfigSystem.SupportsUserConfig
        Get
            Return original.SupportsUserConfig
        End Get
    End Property
End Class
