' Dialog for editing and testing a connection string held in General.Conexion_Evlalin. On load it
' shows the current value. Accepting tests it through Varios_BL.ProbarConexion, and only a passing
' test stores it, sets OK and closes. Closing any other way ends the application.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Public Class Cadena_Conexion

    Private Sub Cadena_Conexion_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' End stops the whole process, so Aceptar must set OK before calling Close.
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then
            End
        End If

    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Aceptar()
    End Sub

    Private Sub Cadena_Conexion_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

#Region "Funciones"

    Sub Inicio()
        txtConexion.EditValue = General.Conexion_Evlalin
    End Sub

    Sub Aceptar()
        Try
            If txtConexion.EditValue <> "" Then
                If Varios_BL.ProbarConexion("", "", "", "", txtConexion.EditValue) = True Then
                    General.Conexion_Evlalin = txtConexion.EditValue
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "La cadena de conexion no es correcta", "Error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "Ingrese una cadena de conexion", "Error", My.Resources.problema)
            End If

        Catch ex As Exception
            ' The exception message goes into the alert's detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
