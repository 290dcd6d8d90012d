Imports System.Configuration
Imports SoluPos.BusinessEntities

''' <summary>The sales-point parameters of each branch (comercial_parametros).</summary>
Public Class ParametroComercialVenta_BL

    ''' <summary>
    ''' The parameters of the session's branch (idsucursal), or an empty set when it has none. The
    ''' flag is not read.
    ''' </summary>
    Public Shared Function Obtener(flag As Boolean) As ParametroComercialVenta_BE
        Return If(Registro(Of ParametroComercialVenta_BE)("SELECT * FROM comercial_parametros WHERE idsucursal = @p0", CInt(ConfigurationManager.AppSettings("idsucursal"))), New ParametroComercialVenta_BE)
    End Function

End Class
