Imports System.Configuration

''' <summary>The company parameters (sys_parametros_comercial) and the IGV rates by month (m_tasa_igv).</summary>
Public Class Parametro_BL

    ''' <summary>The parameters of the session's company (idempresa) by column name; a null is left out.</summary>
    Public Shared Function parametrosPorEmpresa() As Hashtable
        Dim parametros As New Hashtable
        Dim tabla = Consultar("SELECT * FROM sys_parametros_comercial WHERE idempresa = @p0", CInt(ConfigurationManager.AppSettings("idempresa")))
        For Each fila As DataRow In tabla.Rows
            For Each columna As DataColumn In tabla.Columns
                If Not IsDBNull(fila(columna)) Then parametros(columna.ColumnName) = fila(columna)
            Next
        Next
        Return parametros
    End Function

    ''' <summary>The IGV rate of each month: anio, mes, tasa_igv.</summary>
    Public Shared Function Lista_CB_Tasa_IGV() As DataTable
        Return Consultar("SELECT anio, mes, tasa_igv FROM m_tasa_igv ORDER BY anio, mes")
    End Function

End Class
