Imports SoluPos.BusinessEntities

''' <summary>The users of the system (sys_usuarios).</summary>
Public Class Usuario_BL

    ''' <summary>The user with this id (Nombre, Usuario...), or an empty one when there is none.</summary>
    Public Shared Function Obtener(idusuario As String) As Usuario_BE
        Return If(Registro(Of Usuario_BE)("SELECT * FROM sys_usuarios WHERE idusuario = @p0", CInt(idusuario)), New Usuario_BE)
    End Function

End Class
