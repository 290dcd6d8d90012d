Imports Npgsql

Public Class Varios_BL

    ''' <summary>
    ''' True when a connection with the given string opens. The first four values are not read:
    ''' the string holds the server, database, user and password.
    ''' </summary>
    Public Shared Function ProbarConexion(servidor As String, baseDatos As String, usuario As String, clave As String, cadena As String) As Boolean
        Try
            Using cn As New NpgsqlConnection(cadena)
                cn.Open()
            End Using
            Return True
        Catch ex As Exception When TypeOf ex Is NpgsqlException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is Net.Sockets.SocketException OrElse TypeOf ex Is TimeoutException
            Return False
        End Try
    End Function

End Class
