''' <summary>
''' The first window after the start: one button per module window. A button opens its module
''' and hides this window; each module shows it again when it closes.
''' </summary>
Public Class Main_Inicio

    ''' <summary>
    ''' Show opens the module window modelessly and returns at once, so Hide runs while the module
    ''' is already on screen, and this window stays alive, hidden, until the module brings it back.
    ''' Every handler below passes a newly constructed window, so pressing the same button again
    ''' later opens a new instance of that module, not the earlier one.
    ''' </summary>
    Private Sub Abrir(modulo As Form)
        modulo.Show()
        Hide()
    End Sub

    ''' <summary>
    ''' Each handler reaches its button only through its Handles clause, which names the control.
    ''' Renaming a button control therefore means renaming it in that clause too, or its clicks stop
    ''' reaching Abrir.
    ''' </summary>
    Private Sub btnAdministrador_Click(sender As Object, e As EventArgs) Handles btnAdministrador.Click
        Abrir(New Main_Administrador)
    End Sub

    Private Sub btnComercial_Click(sender As Object, e As EventArgs) Handles btnComercial.Click
        Abrir(New Main_Comercial)
    End Sub

    Private Sub btnInventarios_Click(sender As Object, e As EventArgs) Handles btnInventarios.Click
        Abrir(New Main_Inventarios)
    End Sub

    Private Sub btnInventarios_Externo_Click(sender As Object, e As EventArgs) Handles btnInventarios_Externo.Click
        Abrir(New Main_Inventarios_Externo)
    End Sub

    Private Sub btnInventarios_obras_Click(sender As Object, e As EventArgs) Handles btnInventarios_obras.Click
        Abrir(New Main_Inventarios_obras)
    End Sub

    Private Sub btnPos_Oline_Click(sender As Object, e As EventArgs) Handles btnPos_Oline.Click
        Abrir(New Main_Pos_Oline)
    End Sub

    Private Sub btnOperaciones_Click(sender As Object, e As EventArgs) Handles btnOperaciones.Click
        Abrir(New Main_Operaciones)
    End Sub

    Private Sub btnCompras_Click(sender As Object, e As EventArgs) Handles btnCompras.Click
        Abrir(New Main_Compras)
    End Sub

    Private Sub btnDistribucion_Click(sender As Object, e As EventArgs) Handles btnDistribucion.Click
        Abrir(New Main_Distribucion)
    End Sub

    Private Sub btnProduccion_Click(sender As Object, e As EventArgs) Handles btnProduccion.Click
        Abrir(New Main_Produccion)
    End Sub

    Private Sub btnFlota_Click(sender As Object, e As EventArgs) Handles btnFlota.Click
        Abrir(New Main_Flota)
    End Sub

    Private Sub btnAsistencia_Click(sender As Object, e As EventArgs) Handles btnAsistencia.Click
        Abrir(New Main_Asistencia)
    End Sub

    Private Sub btnDocumento_Click(sender As Object, e As EventArgs) Handles btnDocumento.Click
        Abrir(New Main_Documento)
    End Sub

    Private Sub btnBusinessIntelligence_Click(sender As Object, e As EventArgs) Handles btnBusinessIntelligence.Click
        Abrir(New Main_BusinessIntelligence)
    End Sub

    Private Sub btnGerencial_Ventas_Click(sender As Object, e As EventArgs) Handles btnGerencial_Ventas.Click
        Abrir(New Main_Gerencial_Ventas)
    End Sub

    ''' <summary>
    ''' Help_Desk is the last button. A new module button follows the same shape: a handler with its
    ''' own Handles clause that passes a new window of that module to Abrir.
    ''' </summary>
    Private Sub btnHelp_Desk_Click(sender As Object, e As EventArgs) Handles btnHelp_Desk.Click
        Abrir(New Main_Help_Desk)
    End Sub

End Class
