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

    ''' <summary>Stores the rate of the currency on that date (replacing the one stored for that day).</summary>
    Public Shared Sub Grabar(codigo_moneda As String, fecha As Date, tipo_cambio_comercial As Decimal, tc_venta As Decimal)
        Ejecutar("INSERT INTO tipo_cambio (codigo_moneda, fecha, tipo_cambio_comercial, tc_venta) VALUES (@p0, @p1::date, @p2, @p3) " &
                 "ON CONFLICT (codigo_moneda, fecha) DO UPDATE SET tipo_cambio_comercial = @p2, tc_venta = @p3", codigo_moneda, fecha, tipo_cambio_comercial, tc_venta)
    End Sub

End Class
