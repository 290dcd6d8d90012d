''' <summary>The document types (documentos).</summary>
Public Class Documento_BL

    ''' <summary>The document types that the SQL filter selects, with every column.</summary>
    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Consultar("SELECT * FROM documentos WHERE " & filtro & " ORDER BY iddocumentos")
    End Function

    ''' <summary>The code of the first document type whose flag column is 'S', or "" when none is.</summary>
    Public Shared Function Obtener_Codigo_Documento(columna_flag As String) As String
        For Each fila As DataRow In Consultar("SELECT codigo_documento FROM documentos WHERE " & columna_flag & " = @p0 ORDER BY iddocumentos", "S").Rows
            Return fila("codigo_documento").ToString()
        Next
        Return ""
    End Function

End Class
