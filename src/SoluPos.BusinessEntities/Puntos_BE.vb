''' <summary>The loyalty points of a customer.</summary>
Public Class Puntos_BE
End Class
