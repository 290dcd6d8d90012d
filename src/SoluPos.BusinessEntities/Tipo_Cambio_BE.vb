''' <summary>An exchange rate of a currency for a date.</summary>
Public Class Tipo_Cambio_BE
    Public Property Tipo_Cambio_Comercial As Decimal
    Public Property TC_Venta As Decimal
End Class
