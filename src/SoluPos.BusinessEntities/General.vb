Imports System.Configuration

''' <summary>
''' Session values and enums shared by every module: the credential that the identification
''' gives, the connection strings, and the program ids that the access tables store.
''' </summary>
Public Module General

    Public Enum eCredencial
        Publica
        Facturacion
        ERPCONFIG
        SP_EQUINOX
    End Enum

    ''' <summary>Values are the program ids stored in ERP_Programas.</summary>
    Public Enum ePrograma
        Estados = 1
        Erp_Grupo = 2
        Erp_Acceso = 3
        Man_Parametro = 4
    End Enum

    Public CredencialSistema As eCredencial

    Private cadenaGuardada As String

    ''' <summary>
    ''' The connection string of the database. Setting it saves it to the program's config file
    ''' (Mono does not reread a saved section, so the saved value is also kept here).
    ''' </summary>
    Public Property Conexion_Evlalin As String
        Get
            Return If(cadenaGuardada, ConfigurationManager.ConnectionStrings("Conexion_Evlalin")?.ConnectionString)
        End Get
        Set(value As String)
            Dim mapa As New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
            Dim config = ConfigurationManager.OpenMappedExeConfiguration(mapa, ConfigurationUserLevel.None)
            Dim cadenas = config.ConnectionStrings.ConnectionStrings
            If cadenas("Conexion_Evlalin") Is Nothing Then cadenas.Add(New ConnectionStringSettings("Conexion_Evlalin", value))
            cadenas("Conexion_Evlalin").ConnectionString = value
            config.Save(ConfigurationSaveMode.Modified)
            cadenaGuardada = value
        End Set
    End Property

    ''' <summary>The message server's address, from the ConexionMQ key of App.config.</summary>
    Public ReadOnly Property ConexionMQ As String
        Get
            Return ConfigurationManager.AppSettings("ConexionMQ")
        End Get
    End Property

End Module
