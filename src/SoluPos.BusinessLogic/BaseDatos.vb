Imports Npgsql
Imports SoluPos.BusinessEntities

''' <summary>
''' Opens the database named by General.Conexion_Evlalin, runs one statement with its values as
''' parameters @p0, @p1, ... and closes it again.
''' </summary>
Public Module BaseDatos

    Private Function Comando(cn As NpgsqlConnection, sql As String, valores() As Object) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand(sql, cn)
        For i As Integer = 0 To valores.Length - 1
            cmd.Parameters.AddWithValue("p" & i, If(valores(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function Consultar(sql As String, ParamArray valores() As Object) As DataTable
        Using cn As New NpgsqlConnection(General.Conexion_Evlalin)
            cn.Open()
            Dim tabla As New DataTable
            Using lector = Comando(cn, sql, valores).ExecuteReader()
                tabla.Load(lector)
            End Using
            Return tabla
        End Using
    End Function

    Public Function Ejecutar(sql As String, ParamArray valores() As Object) As Integer
        Using cn As New NpgsqlConnection(General.Conexion_Evlalin)
            cn.Open()
            Return Comando(cn, sql, valores).ExecuteNonQuery()
        End Using
    End Function

End Module
