' Stand-in for ClickOnce (System.Deployment.Application), which can't be had here. The program is
' never network-deployed: IsNetworkDeployed is False and CurrentDeployment throws, as ClickOnce does
' for a program it did not install.
Namespace System.Deployment.Application

    Public Class InvalidDeploymentException
        Inherits Exception

        Public Sub New()
            MyBase.New("Application identity is not set: the program is not network-deployed.")
        End Sub
    End Class

    Public NotInheritable Class ApplicationDeployment

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException()
            End Get
        End Property

        Public ReadOnly Property IsFirstRun As Boolean
            Get
                Return False
            End Get
        End Property

        Public Function CheckForUpdate() As Boolean
            Return False
        End Function

        Public Function Update() As Boolean
            Return False
        End Function

    End Class

End Namespace
