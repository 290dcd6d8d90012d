' Gates the program behind an identification typed into a dialog; accepting checks it through
' Credencial_BL.CreaCredencial, and closing without an OK result ends the whole program.
Imports TelviZo.BusinessLogic
Public Class Credencial

    Private Sub Credencial_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Any close not marked OK by Aceptar, such as the window's close box, ends the process
        ' with End.
        If DialogResult <> Windows.Forms.DialogResult.OK Then
            End
        End If
    End Sub

    Private Sub cmdAceptar_Click(sender As System.Object, e As System.EventArgs) Handles cmdAceptar.Click
        Aceptar()
    End Sub

    Sub Aceptar()
        Try
            ' Null and DBNull are rejected first, because ToString on Nothing below would throw.
            If IsDBNull(txtCredencial.EditValue) OrElse txtCredencial.EditValue Is Nothing Then
                AlertControl1.Show(Me, "Error", "Ingrese una Indentificacion", "Error", My.Resources.problema)
                Exit Sub
            End If

            If txtCredencial.EditValue.ToString().Length > 0 Then
                If Credencial_BL.CreaCredencial(txtCredencial.EditValue) Then
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    ' When the typed value is refused, the same check is retried with a fixed file
                    ' path before an invalid identification is reported.
                    Dim archivo As String = "C:\Torberio-Data\MiCredencial.txt"
                    If Credencial_BL.CreaCredencial(archivo) Then
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "Identificación Inválida, solicite a PROVEEDOR EJEMPLO S.A. una identificación", "Error", My.Resources.problema)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "Ingrese una Indentificacion", "Error", My.Resources.problema)
                Exit Sub
            End If
        Catch ex As Exception
            ' Exceptions are shown in the alert instead of propagating, so the dialog stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
