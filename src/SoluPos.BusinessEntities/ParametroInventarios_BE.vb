''' <summary>The parameters of the inventory module.</summary>
Public Class ParametroInventarios_BE
    Public Property flag_bloquear_periodo As String
    Public Property fecha_bloqueo_periodo As Date
    Public Property Flag_bloquear_periodo_MesCurso As String
    ''' <summary>
    ''' Integer like dia_bloqueo_periodo_mescurso, which the inventarios_parametros definition
    ''' declares as an integer column.
    ''' </summary>
    Public Property Dia_bloqueo_periodo_MesCurso As Integer
    Public Property Flag_salidaSinStock As String
End Class
