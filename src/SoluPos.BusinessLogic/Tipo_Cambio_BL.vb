Imports SoluPos.BusinessEntities

''' <summary>The exchange rates of each currency by date (tipo_cambio).</summary>
Public Class Tipo_Cambio_BL

    ''' <summary>The rate of the currency on that date; one with zero rates when none is stored.</summary>
    Public Shared Function Obtener(codigo_moneda As String, fecha As Date) As Tipo_Cambio_BE
        Return If(Registro(Of Tipo_Cambio_BE)("SELECT * FROM tipo_cambio WHERE codigo_moneda = @p0 AND fecha = @p1::date", codigo_moneda, fecha), New Tipo_Cambio_BE)
    End Function

    ''' <summary>The rates of that year, oldest first: codigo_moneda, fecha, tipo_cambio_comercial, tc_venta.</summary>
    Public Shared Function Listar_Ultimo_TC(anio As Integer) As DataTable
        Return Consultar("SELECT codigo_moneda, fecha, tipo_cambio_comercial, tc_venta FROM tipo_cambio WHERE extract(year FROM fecha) = @p0 ORDER BY fecha, codigo_moneda", anio)
    End Function

End Class
