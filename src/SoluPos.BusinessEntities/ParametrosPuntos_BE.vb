''' <summary>The parameters of the loyalty points.</summary>
Public Class ParametrosPuntos_BE
    Public Property nombre_tarjeta As String
End Class
