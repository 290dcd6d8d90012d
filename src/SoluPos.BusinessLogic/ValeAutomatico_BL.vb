''' <summary>
''' The automatic vouchers of each branch (promocion_vale_automatico) and what they apply to: a
''' brand, a category or a season (promocion_vale_automatico_marca).
''' </summary>
Public Class ValeAutomatico_BL

    ''' <summary>The vouchers of the branch in force now, with every column.</summary>
    Public Shared Function ValesAutomaticosVigentes(idsucursal As Integer) As DataTable
        Return Consultar("SELECT * FROM promocion_vale_automatico WHERE idsucursal = @p0 AND now() BETWEEN fecha_inicio AND fecha_fin ORDER BY idpromocion_vale_automatico", idsucursal)
    End Function

    ''' <summary>The brands the branch's vouchers in force apply to: idpromocion_vale_automatico, codigo_marca.</summary>
    Public Shared Function ValesAutomaticosAplicacion(idsucursal As Integer) As DataTable
        Return Aplicacion(idsucursal, "codigo_marca")
    End Function

    ''' <summary>The categories they apply to: idpromocion_vale_automatico, codigo_categoria.</summary>
    Public Shared Function ValesAutomaticosAplicacionCategoria(idsucursal As Integer) As DataTable
        Return Aplicacion(idsucursal, "codigo_categoria")
    End Function

    ''' <summary>The seasons they apply to: idpromocion_vale_automatico, codigo_temporada.</summary>
    Public Shared Function ValesAutomaticosAplicacionTemporada(idsucursal As Integer) As DataTable
        Return Aplicacion(idsucursal, "codigo_temporada")
    End Function

    Private Shared Function Aplicacion(idsucursal As Integer, columna As String) As DataTable
        Return Consultar("SELECT v.idpromocion_vale_automatico, m." & columna & " FROM promocion_vale_automatico v JOIN promocion_vale_automatico_marca m ON m.idpromocion_vale_automatico = v.idpromocion_vale_automatico " &
                         "WHERE v.idsucursal = @p0 AND now() BETWEEN v.fecha_inicio AND v.fecha_fin AND m." & columna & " IS NOT NULL ORDER BY v.idpromocion_vale_automatico", idsucursal)
    End Function

End Class
