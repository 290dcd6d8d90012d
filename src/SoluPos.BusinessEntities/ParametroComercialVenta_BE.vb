''' <summary>The sales parameters of the commercial module.</summary>
Public Class ParametroComercialVenta_BE
    Public Property Flag_Gift_Card As String
    Public Property Flag_Venta_Credito As String
    Public Property Flag_Fast_Food As String
    Public Property Flag_Restaurant As String
    ''' <summary>
    ''' Integer to match comercial_parametros.codigo_auxiliar, which that table's definition
    ''' declares as integer DEFAULT 0.
    ''' </summary>
    Public Property Codigo_Auxiliar As Integer
    Public Property Motivo_Anulacion As String
End Class
