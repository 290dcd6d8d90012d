''' <summary>The cross promotions of each branch (promocion_cruzada).</summary>
Public Class PromocionesCruzadas_BL

    ''' <summary>Whether the branch has a cross promotion in force now.</summary>
    Public Shared Function FlagPromocionesCruzadasVigentes(idsucursal As Integer) As Boolean
        Return Consultar("SELECT 1 FROM promocion_cruzada WHERE idsucursal = @p0 AND now() BETWEEN fecha_inicio AND fecha_fin", idsucursal).Rows.Count > 0
    End Function

End Class
