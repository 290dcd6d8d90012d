''' <summary>The customers' loyalty points; the module windows only hold an instance for their screens.</summary>
Public Class Puntos_BL
End Class
