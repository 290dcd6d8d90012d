Imports RabbitMQ.Client
Imports SoluPos.BusinessEntities

Public Class RabbitMQ_BL

    ''' <summary>Whether the message server named by General.ConexionMQ accepts a connection.</summary>
    Public Shared Function EstadoEjecucionColas() As Boolean
        Try
            ' The five-second limit bounds the connection attempt, so an unreachable server fails
            ' the check quickly.
            Dim fabrica As New ConnectionFactory With {.Uri = New Uri(General.ConexionMQ), .RequestedConnectionTimeout = TimeSpan.FromSeconds(5)}
            Using conexion = fabrica.CreateConnection()
                Return conexion.IsOpen
            End Using
        Catch ex As Exception When TypeOf ex Is Exceptions.BrokerUnreachableException OrElse TypeOf ex Is UriFormatException OrElse TypeOf ex Is ArgumentNullException
            ' Only an unreachable server, a malformed address or a missing one gives False; any
            ' other exception goes to the caller.
            Return False
        End Try
    End Function

End Class
