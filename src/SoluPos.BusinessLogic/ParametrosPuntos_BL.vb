Imports System.Configuration
Imports SoluPos.BusinessEntities

''' <summary>The loyalty-points parameters of each company (puntos_parametros) and its branches (puntos_sucursales).</summary>
Public Class ParametrosPuntos_BL

    ''' <summary>The points parameters of the session's company (idempresa), or an empty set when it has none.</summary>
    Public Shared Function traerParametros() As ParametrosPuntos_BE
        Return If(Registro(Of ParametrosPuntos_BE)("SELECT * FROM puntos_parametros WHERE idempresa = @p0", CInt(ConfigurationManager.AppSettings("idempresa"))), New ParametrosPuntos_BE)
    End Function

    ''' <summary>The branches of the session's company where points are used: idsucursal.</summary>
    Public Shared Function traerSucursales() As DataTable
        Return Consultar("SELECT * FROM puntos_sucursales WHERE idempresa = @p0 ORDER BY idsucursal", CInt(ConfigurationManager.AppSettings("idempresa")))
    End Function

End Class
