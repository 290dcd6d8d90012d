Imports RabbitMQ.Client

Namespace Global.RabbitMQ

    ''' <summary>Sends the texts of the local store's queue rows again to the message server.</summary>
    Public Class EnviarColaMQ

        ''' <summary>
        ''' Publishes the text to the named queue of the server that conexion names; the order and group
        ''' ("IDORDER,group") and the machine go along as message headers.
        ''' </summary>
        Public Sub sendQueueReenvioTransferencias(cola As String, texto As String, ordenGrupo As String, conexion As String, maquina As String)
            Dim fabrica As New ConnectionFactory With {.Uri = New Uri(conexion)}
            Using con = fabrica.CreateConnection(), canal = con.CreateModel()
                canal.QueueDeclare(cola, True, False, False, Nothing)
                Dim propiedades = canal.CreateBasicProperties()
                propiedades.Persistent = True
                propiedades.Headers = New Dictionary(Of String, Object) From {{"orden_grupo", ordenGrupo}, {"maquina", maquina}}
                canal.BasicPublish("", cola, propiedades, Text.Encoding.UTF8.GetBytes(texto))
            End Using
        End Sub

    End Class

End Namespace
