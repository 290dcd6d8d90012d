''' <summary>The header of a price list.</summary>
Public Class ListaPrecio_BE
    Public Property Flag_Precio_Editable As String
    Public Property Flag_Descuento_Editable As String
    Public Property Codigo_Moneda As String
End Class
