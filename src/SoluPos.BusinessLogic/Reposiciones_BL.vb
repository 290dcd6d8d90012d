Imports System.Data.Common

''' <summary>
''' The transfers of the replenishment that the POS sent to the message server: the local store
''' keeps each message (queue, IDORDER, group, txt, validado) until the central database
''' (colas_confirmadas) shows it arrived. The local store is an SQLite file (Mono.Data.Sqlite) at
''' the path the POS window names (read as the window's own file calls read it), where SQL Server
''' Compact is not to be had.
''' </summary>
Public Class Reposiciones_BL

    Private Shared ReadOnly AlmacenLocal As String = "C:\Torberio-Data\SQLCompact_Torberio.sdf"

    ''' <summary>The messages of the local store whose validado is the one given (validado writable).</summary>
    Public Shared Function TraerDataSqlCompact(validado As String) As DataTable
        Return Local("SELECT queue, IDORDER, ""group"", txt, validado FROM colas WHERE validado = @p0 ORDER BY IDORDER", validado)
    End Function

    ''' <summary>"OK" when the central database confirms the message "queue-IDORDER-group", else "NO".</summary>
    Public Shared Function VerificarCola(clave As String) As String
        Return If(Consultar("SELECT 1 FROM colas_confirmadas WHERE clave = @p0", clave).Rows.Count > 0, "OK", "NO")
    End Function

    ''' <summary>Marks the message as confirmed (validado 'OK') in the local store.</summary>
    Public Shared Sub ActualizaSqlCompact(queue As String, idorder As String, grupo As String)
        Local("UPDATE colas SET validado = 'OK' WHERE queue = @p0 AND IDORDER = @p1 AND ""group"" = @p2", queue, idorder, grupo)
    End Sub

    ''' <summary>Runs one statement on the local store (made with its folder and table when missing) with @p0.. values.</summary>
    Friend Shared Function Local(sql As String, ParamArray valores() As Object) As DataTable
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(AlmacenLocal)))
        Using cn = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            cn.ConnectionString = "Data Source=" & AlmacenLocal
            cn.Open()
            Using crear = cn.CreateCommand()
                crear.CommandText = "CREATE TABLE IF NOT EXISTS colas (queue TEXT, IDORDER TEXT, ""group"" TEXT, txt TEXT, validado TEXT DEFAULT 'NO')"
                crear.ExecuteNonQuery()
            End Using
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To valores.Length - 1
                    Dim parametro = cmd.CreateParameter()
                    parametro.ParameterName = "@p" & i
                    parametro.Value = valores(i)
                    cmd.Parameters.Add(parametro)
                Next
                Dim tabla As New DataTable
                Using lector = cmd.ExecuteReader()
                    tabla.Load(lector)
                End Using
                Return tabla
            End Using
        End Using
    End Function

End Class
