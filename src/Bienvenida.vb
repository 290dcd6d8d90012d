' Fills the splash form's labels on load from the assembly info, and the version label's existing
' text is used as the format pattern for Major and Minor.
Imports System.IO
Public NotInheritable Class Bienvenida

    Private Sub Bienvenida_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Establecer el titulo
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' With no title set, the assembly name without its extension is shown instead.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Dar formato a la versión
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Derechos de autor
        Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
