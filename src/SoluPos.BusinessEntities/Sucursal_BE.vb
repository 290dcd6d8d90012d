''' <summary>
''' Holds a branch's settings as three strings and one integer type.
''' </summary>
Public Class Sucursal_BE
    Public Property FLAG_DOC_ASINCRONO As String
    Public Property tipo_sucursal As Integer
    Public Property flag_factura_electronica As String
    Public Property flag_filtro_marca As String
End Class
