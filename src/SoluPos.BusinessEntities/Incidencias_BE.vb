''' <summary>An incident: an unhandled error with its screenshot, machine and user.</summary>
Public Class Incidencias_BE
    ''' <summary>The screenshot (image file bytes).</summary>
    Public Property imagen As Byte()
    Public Property IP As String
    Public Property maquina As String
    Public Property message As String
    Public Property inner_exception As String
    Public Property target_site As String
    Public Property stack_trace As String
    Public Property Telefono_usuario As String
    Public Property Data As String
    Public Property Email As String
    Public Property Idmodulo As Integer
    Public Property codigo_usuario As String
End Class
