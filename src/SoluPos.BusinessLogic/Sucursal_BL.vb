Imports SoluPos.BusinessEntities

Public Class Sucursal_BL

    ''' <summary>The branch with this id, or Nothing when there is none.</summary>
    Public Shared Function traerSucursalPorID(idsucursal As Integer) As Sucursal_BE
        Dim filas = Consultar("SELECT flag_doc_asincrono FROM m_sucursales WHERE idsucursal = @p0", idsucursal).Rows
        If filas.Count = 0 Then Return Nothing
        Return New Sucursal_BE With {.FLAG_DOC_ASINCRONO = filas(0)("flag_doc_asincrono").ToString()}
    End Function

End Class
