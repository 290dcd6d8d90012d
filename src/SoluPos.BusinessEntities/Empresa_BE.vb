Public Class Empresa_BE
    Public Property Direccion As String
    Public Property Telefono As String
    Public Property Cabecera_Reporte As String
    Public Property RUC As String
    ''' <summary>Packed ARGB colour of the company; 0 is none.</summary>
    Public Property Idcolor As Integer
End Class
