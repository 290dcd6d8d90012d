''' <summary>A person (customer or supplier).</summary>
Public Class Persona_BE
End Class
