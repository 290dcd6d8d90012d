''' <summary>A user of the system.</summary>
Public Class Usuario_BE
    Public Property Nombre As String
End Class
