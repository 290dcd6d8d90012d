' Stand-in for the vendor's identification check. How the vendor issues and checks an
' identification is not in these files, so this refuses every code and every file: the licence
' stays in force, and no code, file, setting or date that this project could make passes it.
Public Class Credencial_BL

    ''' <summary>Checks an identification code or the path of an identification file.</summary>
    Public Shared Function CreaCredencial(identificacion As String) As Boolean
        Return False
    End Function

End Class
