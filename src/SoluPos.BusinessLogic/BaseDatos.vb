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

    ''' <summary>
    ''' The first row of the query as a new T: each writable property takes the value of the column
    ''' of its name (in any case), a null leaves it as it is. Nothing when there is no row.
    ''' </summary>
    Public Function Registro(Of T As New)(sql As String, ParamArray valores() As Object) As T
        Dim tabla = Consultar(sql, valores)
        If tabla.Rows.Count = 0 Then Return Nothing
        Dim objeto As New T
        For Each propiedad In GetType(T).GetProperties()
            If Not propiedad.CanWrite OrElse Not tabla.Columns.Contains(propiedad.Name) Then Continue For
            Dim valor = tabla.Rows(0)(propiedad.Name)
            Dim tipo = If(Nullable.GetUnderlyingType(propiedad.PropertyType), propiedad.PropertyType)
            If Not IsDBNull(valor) Then propiedad.SetValue(objeto, If(tipo.IsInstanceOfType(valor), valor, Convert.ChangeType(valor, tipo)))
        Next
        Return objeto
    End Function

End Module
