' Stand-in for System.Deployment.Application (ClickOnce): a program run here is never a ClickOnce
' install, so IsNetworkDeployed is False and asking for the deployment fails as it does outside one.
Namespace System.Deployment.Application

    Public Class ApplicationDeployment

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("La aplicación no fue instalada con ClickOnce.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version

        Public Function CheckForDetailedUpdate() As UpdateCheckInfo
            Throw New InvalidOperationException("La aplicación no fue instalada con ClickOnce.")
        End Function

        Public Function Update() As Boolean
            Throw New InvalidOperationException("La aplicación no fue instalada con ClickOnce.")
        End Function

    End Class

    Public Class UpdateCheckInfo
        Public ReadOnly Property UpdateAvailable As Boolean
        Public ReadOnly Property IsUpdateRequired As Boolean
        Public ReadOnly Property MinimumRequiredVersion As Version
    End Class

    Public Class DeploymentException
        Inherits SystemException
        Public Sub New(mensaje As String)
            MyBase.New(mensaje)
        End Sub
    End Class

    Public Class InvalidDeploymentException
        Inherits DeploymentException
        Public Sub New(mensaje As String)
            MyBase.New(mensaje)
        End Sub
    End Class

    Public Class DeploymentDownloadException
        Inherits DeploymentException
        Public Sub New(mensaje As String)
            MyBase.New(mensaje)
        End Sub
    End Class

End Namespace
