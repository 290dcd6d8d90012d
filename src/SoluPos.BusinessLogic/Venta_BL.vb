''' <summary>The sales of the branches; here only the program version each branch runs (m_sucursales.version_sistema).</summary>
Public Class Venta_BL

    ''' <summary>Stores the version the branch runs; True when the branch exists.</summary>
    Public Shared Function Grabar_Version(idsucursal As String, version As String) As Boolean
        Return Ejecutar("UPDATE m_sucursales SET version_sistema = @p1 WHERE idsucursal = @p0", CInt(idsucursal), version) > 0
    End Function

End Class
