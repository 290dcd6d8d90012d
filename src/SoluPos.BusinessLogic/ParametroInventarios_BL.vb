Imports System.Configuration
Imports SoluPos.BusinessEntities

''' <summary>The inventory parameters of each company (inventarios_parametros).</summary>
Public Class ParametroInventarios_BL

    ''' <summary>The parameters of the session's company (idempresa), or Nothing when it has none.</summary>
    Public Shared Function Obtener() As ParametroInventarios_BE
        Return Registro(Of ParametroInventarios_BE)("SELECT * FROM inventarios_parametros WHERE idempresa = @p0", CInt(ConfigurationManager.AppSettings("idempresa")))
    End Function

End Class
