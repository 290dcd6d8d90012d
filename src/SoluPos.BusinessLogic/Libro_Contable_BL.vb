Imports SoluPos.BusinessEntities

''' <summary>The accounting books (libro_contable), looked up by their name.</summary>
Public Class Libro_Contable_BL

    ''' <summary>The book with this exact name (Codigo_Libro), or an empty one when there is none.</summary>
    Public Shared Function Obtener_Detalles(libro As String) As Libro_Contable_BE.DetalleBE
        Return If(Registro(Of Libro_Contable_BE.DetalleBE)("SELECT * FROM libro_contable WHERE libro = @p0", libro), New Libro_Contable_BE.DetalleBE)
    End Function

End Class
