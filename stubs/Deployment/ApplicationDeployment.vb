' Stand-in for System.Deployment.Application.ApplicationDeployment (ClickOnce); no part of System.Deployment.
' This program is never network-deployed, so there is no current deployment to hand out.
Namespace System.Deployment.Application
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
                Throw New InvalidOperationException("Application identity is not set: the application is not network-deployed.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version
            Get
                Return Reflection.Assembly.GetEntryAssembly().GetName().Version
            End Get
        End Property
    End Class
End Namespace
