''' <summary>The sales campaigns (promocion_campania).</summary>
Public Class PromocionesCampanias_BL

    ''' <summary>The campaigns in force now, with every column.</summary>
    Public Shared Function traerCampanias() As DataTable
        Return Consultar("SELECT * FROM promocion_campania WHERE now() BETWEEN fecha_inicio AND fecha_fin ORDER BY idpromocion_campania")
    End Function

End Class
