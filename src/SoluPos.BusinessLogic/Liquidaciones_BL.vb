''' <summary>The clearance sales (promocion_liquidaciones) and the brands they cover (promocion_liquidaciones_marca).</summary>
Public Class Liquidaciones_BL

    ''' <summary>The clearances in force now for the brand of the branch: the clearance's columns and codigo_marca.</summary>
    Public Shared Function traerLiquidacionesAbiertasPorMarca(idsucursal As Integer) As DataTable
        Return Consultar("SELECT l.*, m.codigo_marca FROM promocion_liquidaciones l JOIN promocion_liquidaciones_marca m ON m.idpromocion_liquidaciones = l.idpromocion_liquidaciones " &
                         "JOIN m_sucursales s ON s.codigo_marca = m.codigo_marca WHERE s.idsucursal = @p0 AND now() BETWEEN l.fecha_inicio AND l.fecha_fin ORDER BY l.idpromocion_liquidaciones", idsucursal)
    End Function

End Class
