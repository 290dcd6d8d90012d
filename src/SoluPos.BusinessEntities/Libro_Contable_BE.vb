''' <summary>An accounting book; DetalleBE is its detail with the book's code.</summary>
Public Class Libro_Contable_BE

    Public Class DetalleBE
        Public Property Codigo_Libro As String
    End Class

End Class
