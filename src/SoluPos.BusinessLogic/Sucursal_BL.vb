Imports SoluPos.BusinessEntities

Public Class Sucursal_BL

    ''' <summary>The branch with this id, or Nothing when there is none.</summary>
    Public Shared Function traerSucursalPorID(idsucursal As Integer) As Sucursal_BE
        Return Registro(Of Sucursal_BE)("SELECT * FROM m_sucursales WHERE idsucursal = @p0", idsucursal)
    End Function

    ''' <summary>The brand code of the branch, 0 when it has none.</summary>
    Public Shared Function traerMarcaPorSucursal(idsucursal As Integer) As Integer
        For Each fila As DataRow In Consultar("SELECT codigo_marca FROM m_sucursales WHERE idsucursal = @p0 AND codigo_marca IS NOT NULL", idsucursal).Rows
            Return CInt(fila("codigo_marca"))
        Next
        Return 0
    End Function

End Class
