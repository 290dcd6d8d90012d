''' <summary>An auxiliary (customer, supplier or worker) of the accounts.</summary>
Public Class Auxiliar_BE
End Class
