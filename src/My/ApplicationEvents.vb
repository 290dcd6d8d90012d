Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports TelviZo.BusinessLogic

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Before the main window: AppSettings made writable, the identification (Credencial unless
        ''' the stored identification file is accepted; closing it ends the program) and the
        ''' connection string (Cadena_Conexion when the database cannot be reached).
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Configuracion.AppSettingsEditables.Instalar()
            If Not Credencial_BL.CreaCredencial("C:\Torberio-Data\MiCredencial.txt") Then Credencial.ShowDialog()
            If Not Varios_BL.ProbarConexion("", "", "", "", General.Conexion_Evlalin) Then Cadena_Conexion.ShowDialog()
        End Sub

        ''' <summary>
        ''' The ClickOnce deployment, as on .NET Framework; Mono's Visual Basic runtime lacks this member.
        ''' </summary>
        Public Shadows ReadOnly Property Deployment As System.Deployment.Application.ApplicationDeployment
            Get
                Return System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            End Get
        End Property

    End Class

End Namespace
