Imports SoluPos.BusinessEntities

Public Class Empresa_BL

    ''' <summary>The companies whose name contains the filter (all with ""): idempresa, empresa, flag_default.</summary>
    Public Shared Function Lista_CB(filtro As String) As DataTable
        Return Consultar("SELECT idempresa, empresa, flag_default FROM empresas WHERE empresa ILIKE '%' || @p0 || '%' ORDER BY idempresa", filtro)
    End Function

    ''' <summary>The company with this id, or an empty one when there is none.</summary>
    Public Shared Function Obtener(idempresa As String, completo As Boolean) As Empresa_BE
        Dim empresa As New Empresa_BE
        For Each fila As DataRow In Consultar("SELECT direccion, telefono, cabecera_reporte, ruc, idcolor FROM empresas WHERE idempresa = @p0", CInt(idempresa)).Rows
            empresa.Direccion = fila("direccion").ToString()
            empresa.Telefono = fila("telefono").ToString()
            empresa.Cabecera_Reporte = fila("cabecera_reporte").ToString()
            empresa.RUC = fila("ruc").ToString()
            empresa.Idcolor = If(IsDBNull(fila("idcolor")), 0, CInt(fila("idcolor")))
        Next
        Return empresa
    End Function

End Class
