Public Class Sucursal_BE
    Public Property FLAG_DOC_ASINCRONO As String
End Class
