Imports SoluPos.BusinessEntities

Public Class Empresa_BL

    ''' <summary>The companies whose name contains the filter (all with ""): idempresa, empresa, flag_default.</summary>
    Public Shared Function Lista_CB(filtro As String) As DataTable
        Return Consultar("SELECT idempresa, empresa, flag_default FROM empresas WHERE empresa ILIKE '%' || @p0 || '%' ORDER BY idempresa", filtro)
    End Function

    ''' <summary>
    ''' The company with this id with every field (e-invoice identity and certificate included), or
    ''' an empty one when there is none. The two flags are not read.
    ''' </summary>
    Public Shared Function Obtener(idempresa As String, completo As Boolean, Optional certificado As Boolean = False) As Empresa_BE
        Return If(Registro(Of Empresa_BE)("SELECT * FROM empresas WHERE idempresa = @p0", CInt(idempresa)), New Empresa_BE)
    End Function

End Class
