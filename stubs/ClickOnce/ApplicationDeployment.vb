' Stand-in for ClickOnce's System.Deployment.Application.ApplicationDeployment (assembly System.Deployment), which
' Mono lacks. Mono starts no ClickOnce deployment, so the program is never network-deployed here: it runs as a plain
' install, and CurrentDeployment fails as it does for an application that was not deployed by ClickOnce.
Namespace Global.System.Deployment.Application

    Public NotInheritable Class ApplicationDeployment

        Private Const NotDeployed As String = "This application was not deployed by ClickOnce."

        ' No instance is made: CurrentDeployment hands none out.
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property IsNetworkDeployed() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment() As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException(NotDeployed)
            End Get
        End Property

        ' The deployment's own data folder; there is no deployment here.
        Public ReadOnly Property DataDirectory() As String
            Get
                Throw New InvalidDeploymentException(NotDeployed)
            End Get
        End Property
    End Class

    Public Class InvalidDeploymentException
        Inherits System.SystemException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
