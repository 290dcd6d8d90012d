''' <summary>
''' The first window after the start: one button per module window. A button opens its module
''' and hides this window; each module shows it again when it closes.
''' </summary>
Public Class Main_Inicio

    Private Sub Abrir(modulo As Form)
        modulo.Show()
        Hide()
    End Sub

    Private Sub btnAdministrador_Click(sender As Object, e As EventArgs) Handles btnAdministrador.Click
        Abrir(New Main_Administrador)
    End Sub

End Class
