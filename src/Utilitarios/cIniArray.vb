Imports System.IO

''' <summary>Reads the keys of the sections of an INI file ("[seccion]" lines, then "clave=valor").</summary>
Public Class cIniArray

    ''' <summary>The value of a key of a section (names in any case); the default when the file, section or key is absent.</summary>
    Public Function IniGet(archivo As String, seccion As String, clave As String, porDefecto As String) As String
        If String.IsNullOrEmpty(archivo) OrElse Not File.Exists(archivo) Then Return porDefecto
        Dim actual As String = Nothing
        For Each linea In File.ReadAllLines(archivo)
            Dim texto = linea.Trim()
            If texto.StartsWith("[") AndAlso texto.EndsWith("]") Then
                actual = texto.Substring(1, texto.Length - 2).Trim()
            ElseIf String.Equals(actual, seccion, StringComparison.OrdinalIgnoreCase) AndAlso texto.Contains("=") Then
                Dim partes = texto.Split({"="c}, 2)
                If String.Equals(partes(0).Trim(), clave, StringComparison.OrdinalIgnoreCase) Then Return partes(1).Trim()
            End If
        Next
        Return porDefecto
    End Function

End Class
